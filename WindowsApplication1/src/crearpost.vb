Partial Public Class crearpost
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is needed for any Handles clause that names one of these fields. Removing it
    ''' breaks the handler binding at compile time.
    ''' </summary>
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' PictureBox29 above, this field and the other numbered picture boxes in this block make
    ''' twenty-two in all, and every one of them is listed in the Handles clause of
    ''' PictureBox7_Click. A new smiley needs both a field here and its name added to that clause,
    ''' or clicking it does nothing.
    ''' </summary>
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox57 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox56 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox55 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox54 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripButton16 As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NuevoToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents AbrirToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GuardarToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CortarToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CopiarToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PegarToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The Guardar and Abrir handlers show SaveFileDialog1 and OpenFileDialog1 modally. Each acts
    ''' only on an OK result and takes the chosen path from FileName, so the dialogs hold no state
    ''' that the rest of the form reads.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureBox60 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox58 As System.Windows.Forms.PictureBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' RichTextBox1_TextChanged rewrites caracteres on every change to the editor, which keeps the
    ''' status bar in step with the text.
    ''' </summary>
    Friend WithEvents caracteres As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripButton17 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox61 As System.Windows.Forms.PictureBox

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Assigning SelectedText replaces the selection, or inserts at the caret when nothing is
        ' selected. An empty selection therefore yields an empty pair "[b][/b]" for the user to
        ' type into. The other plain wrap handlers behave the same way.
        RichTextBox1.SelectedText = "[b]" & RichTextBox1.SelectedText & "[/b]"
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' After the SelectedText assignment, the caret sits just past the inserted closing tag
        ' with nothing selected. Pressing a second wrap button straight away therefore inserts an
        ' empty pair at the caret rather than nesting around the earlier text.
        RichTextBox1.SelectedText = "[i]" & RichTextBox1.SelectedText & "[/i]"
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        RichTextBox1.SelectedText = "[u]" & RichTextBox1.SelectedText & "[/u]"
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' The editor shows the inserted tags only as text, so the alignment buttons do not change
        ' how the box itself lays out the line.
        RichTextBox1.SelectedText = "[left]" & RichTextBox1.SelectedText & "[/left]"
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        RichTextBox1.SelectedText = "[center]" & RichTextBox1.SelectedText & "[/center]"
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        RichTextBox1.SelectedText = "[right]" & RichTextBox1.SelectedText & "[/right]"
    End Sub
    'Boton Imagenes y videos
    Private Sub ToolStripButton7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        Dim IMG As String
        IMG = InputBox("Ingrese la URL de la imagen", "Imagen", "http://")
        ' Both of those replies are rejected with a system exclamation sound and nothing is
        ' inserted. Any other reply is inserted exactly as typed, with no further checks on its
        ' form.
        If IMG = "" Or IMG = "http://" Then
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Exclamation)
        Else
            ' Any selected text is replaced by the tag rather than kept inside it. For example,
            ' with "foo" selected and the reply "x.png", the result is "[img]x.png[/img]" and
            ' "foo" is gone.
            RichTextBox1.SelectedText = "[img]" & IMG & "[/img]"
        End If
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        Dim URL As String
        Dim URL2 As String
        ' The selection length decides between the two link forms. Length is never negative, so
        ' the two branches below cover every case.
        Dim selectlength As Integer = RichTextBox1.SelectedText.Length
        ' With no selection, the URL itself is the link text and goes between the tags.
        If selectlength = "0" Then
            ' In the test above, the literal "0" is converted to a number for the comparison, so
            ' this branch runs exactly when nothing is selected. The ">= "1"" test converts the
            ' same way.
            URL = InputBox("Ingrese la URL que desea postear", "Link", "http://")
            If URL = "" Or URL = "http://" Then
                My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Exclamation)
            Else
                ' With no selection, the reply "dest" produces "[url]dest[/url]" at the caret.
                RichTextBox1.SelectedText = "[url]" & URL & "[/url]"
            End If
        ElseIf selectlength >= "1" Then
            ' With a selection, the URL goes into the opening tag and the selected text stays as
            ' the visible label.
            URL2 = InputBox("Ingrese la URL que desea postear", "Link", "http://")
            ' A rejected reply in this branch leaves the selection and the text unchanged. An
            ' accepted one turns a selected "aquí" with the reply "dest" into
            ' "[url=dest]aquí[/url]".
            If URL2 = "" Or URL2 = "http://" Then
                My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Exclamation)
            Else
                ' SelectedText is read again here, after the modal prompt closes. The text that
                ' gets wrapped is whatever is selected at this point.
                RichTextBox1.SelectedText = "[url=" & URL2 & "]" & RichTextBox1.SelectedText & "[/url]"
            End If
        End If
    End Sub

    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        Dim SWF As String
        ' This follows the same prompt and rejection pattern as the image button, but writes swf
        ' tags.
        SWF = InputBox("Ingrese la URL del archivo swf", "SWF", "http://")
        If SWF = "" Or SWF = "http://" Then
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Exclamation)
        Else
            ' As with images, any selection is overwritten rather than wrapped.
            RichTextBox1.SelectedText = "[swf]" & SWF & "[/swf]"
        End If
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        Dim YTB As String
        ' The full reply goes between the tags unchanged. No part of the URL is extracted or
        ' checked here.
        YTB = InputBox("Ingrese la URL del video de YouTube.com", "YouTube", "http://")
        If YTB = "" Or YTB = "http://" Then
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Exclamation)
        Else
            RichTextBox1.SelectedText = "[youtube]" & YTB & "[/youtube]"
        End If
    End Sub

    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        Dim GOG As String
        GOG = InputBox("Ingrese la URL del video de Google", "Google", "http://")
        ' This uses the same rejection rule as the other URL prompts: "", a cancel, or the
        ' untouched default makes the sound and inserts nothing.
        If GOG = "" Or GOG = "http://" Then
            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Exclamation)
        Else
            ' The embed size is always 425,350. The user is never asked for dimensions.
            RichTextBox1.SelectedText = "[googlevid=425,350]" & GOG & "[/googlevid]"
        End If
    End Sub

    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        Dim CIT As String
        ' This is the same empty-or-not split as the link handler. The quoted text comes either
        ' from the prompt or from the selection, never from both.
        Dim selectlength As Integer = RichTextBox1.SelectedText.Length
        If selectlength = "0" Then
            ' No default text is given here, so only an empty reply counts as no input. A
            ' cancelled prompt also returns "" and inserts nothing.
            CIT = InputBox("Ingrese el texto a citar", "Citar")
            If CIT = "" Then
                My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Exclamation)
            Else
                ' A reply of "hola" inserts "[quote]hola[/quote]" at the caret.
                RichTextBox1.SelectedText = "[quote]" & CIT & "[/quote]"
            End If
        ElseIf selectlength >= 1 Then
            ' Selected text is quoted directly without opening a prompt.
            RichTextBox1.SelectedText = "[quote]" & RichTextBox1.SelectedText & "[/quote]"
        End If
    End Sub

    Private Sub MiniaturaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiniaturaToolStripMenuItem.Click
        ' The menu sizes rise in order: 7, 9, 12, 18 and 24, from Miniatura to Gigante. Each one
        ' replaces the selection the same way as the bold handler.
        RichTextBox1.SelectedText = "[size=7]" & RichTextBox1.SelectedText & "[/size]"
    End Sub

    Private Sub PequeñoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PequeñoToolStripMenuItem.Click
        RichTextBox1.SelectedText = "[size=9]" & RichTextBox1.SelectedText & "[/size]"
    End Sub

    Private Sub NormalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NormalToolStripMenuItem.Click
        ' Although it is labelled Normal, size 12 is still written as an explicit size tag around
        ' the selection.
        RichTextBox1.SelectedText = "[size=12]" & RichTextBox1.SelectedText & "[/size]"
    End Sub

    Private Sub GrandeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GrandeToolStripMenuItem.Click
        RichTextBox1.SelectedText = "[size=18]" & RichTextBox1.SelectedText & "[/size]"
    End Sub

    Private Sub GiganteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiganteToolStripMenuItem.Click
        RichTextBox1.SelectedText = "[size=24]" & RichTextBox1.SelectedText & "[/size]"
    End Sub

    Private Sub ToolStripButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click
        ' MousePosition is in screen coordinates, taken when the click is handled. tamaño appears
        ' at the pointer rather than next to the button.
        tamaño.Show(MousePosition.X, MousePosition.Y)
    End Sub

    Private Sub ToolStripButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton16.Click
        ' The color menu opens at the pointer in the same way as tamaño.
        color.Show(MousePosition.X, MousePosition.Y)
    End Sub

    Private Sub ToolStripButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton17.Click
        ' The letra menu also opens at the pointer's screen position rather than under its button.
        letra.Show(MousePosition.X, MousePosition.Y)
    End Sub

    Private Sub RojoOscuroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RojoOscuroToolStripMenuItem.Click
        ' The value written into the tag is an English color name, not a numeric code. For
        ' example, Rojo Oscuro writes "[color=darkred]".
        RichTextBox1.SelectedText = "[color=darkred]" & RichTextBox1.SelectedText & "[/color]"
    End Sub

    Private Sub RojoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RojoToolStripMenuItem.Click
        RichTextBox1.SelectedText = "[color=red]" & RichTextBox1.SelectedText & "[/color]"
    End Sub

    Private Sub NaranjaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NaranjaToolStripMenuItem.Click
        RichTextBox1.SelectedText = "[color=orange]" & RichTextBox1.SelectedText & "[/color]"
    End Sub

    Private Sub MarronToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarronToolStripMenuItem.Click
        RichTextBox1.SelectedText = "[color=brown]" & RichTextBox1.SelectedText & "[/color]"
    End Sub

    Private Sub AmarilloToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmarilloToolStripMenuItem.Click
        RichTextBox1.SelectedText = "[color=yellow]" & RichTextBox1.SelectedText & "[/color]"
    End Sub

    Private Sub VerdeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerdeToolStripMenuItem.Click
        RichTextBox1.SelectedText = "[color=green]" & RichTextBox1.SelectedText & "[/color]"
    End Sub

    Private Sub OlivaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OlivaToolStripMenuItem.Click
        RichTextBox1.SelectedText = "[color=olive]" & RichTextBox1.SelectedText & "[/color]"
    End Sub

    Private Sub CyanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CyanToolStripMenuItem.Click
        RichTextBox1.SelectedText = "[color=cyan]" & RichTextBox1.SelectedText & "[/color]"
    End Sub

    Private Sub AzulToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AzulToolStripMenuItem.Click
        RichTextBox1.SelectedText = "[color=blue]" & RichTextBox1.SelectedText & "[/color]"
    End Sub

    Private Sub AzulOscuroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AzulOscuroToolStripMenuItem.Click
        RichTextBox1.SelectedText = "[color=darkblue]" & RichTextBox1.SelectedText & "[/color]"
    End Sub

    Private Sub IndigoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndigoToolStripMenuItem.Click
        RichTextBox1.SelectedText = "[color=indigo]" & RichTextBox1.SelectedText & "[/color]"
    End Sub

    Private Sub VioletaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VioletaToolStripMenuItem.Click
        RichTextBox1.SelectedText = "[color=violet]" & RichTextBox1.SelectedText & "[/color]"
    End Sub

    Private Sub NegroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NegroToolStripMenuItem.Click
        RichTextBox1.SelectedText = "[color=black]" & RichTextBox1.SelectedText & "[/color]"
    End Sub

    Private Sub ArialToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArialToolStripMenuItem.Click
        ' Font names go into the tag unquoted, spaces included, as in "[font=Courier
        ' New]texto[/font]". Any name added here must be written exactly as the tag is meant to
        ' carry it.
        RichTextBox1.SelectedText = "[font=Arial]" & RichTextBox1.SelectedText & "[/font]"
    End Sub

    Private Sub CourierNewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CourierNewToolStripMenuItem.Click
        RichTextBox1.SelectedText = "[font=Courier New]" & RichTextBox1.SelectedText & "[/font]"
    End Sub

    Private Sub GeorgiaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeorgiaToolStripMenuItem.Click
        RichTextBox1.SelectedText = "[font=Georgia]" & RichTextBox1.SelectedText & "[/font]"
    End Sub

    Private Sub TimesNewRomanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimesNewRomanToolStripMenuItem.Click
        RichTextBox1.SelectedText = "[font=Times New Roman]" & RichTextBox1.SelectedText & "[/font]"
    End Sub

    Private Sub VerdanaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerdanaToolStripMenuItem.Click
        RichTextBox1.SelectedText = "[font=Verdana]" & RichTextBox1.SelectedText & "[/font]"
    End Sub

    Private Sub TrebuchetMSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrebuchetMSToolStripMenuItem.Click
        RichTextBox1.SelectedText = "[font=Trebuchet MS]" & RichTextBox1.SelectedText & "[/font]"
    End Sub

    Private Sub LucidaSansToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LucidaSansToolStripMenuItem.Click
        RichTextBox1.SelectedText = "[font=Lucida Sans]" & RichTextBox1.SelectedText & "[/font]"
    End Sub

    Private Sub ComicSansToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComicSansToolStripMenuItem.Click
        ' This entry writes the full name "Comic Sans MS", with the MS suffix that its handler
        ' name leaves out.
        RichTextBox1.SelectedText = "[font=Comic Sans MS]" & RichTextBox1.SelectedText & "[/font]"
    End Sub

    ''' <summary>
    ''' sender is typed as Object, so sender.Tag is resolved by late binding at run time. This
    ''' handler depends on each listed sender exposing a Tag. A Tag of "risa", for example, inserts
    ''' ":risa:" at the caret and replaces any selected text.
    ''' </summary>
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click, PictureBox12.Click, PictureBox29.Click, PictureBox43.Click, PictureBox44.Click, PictureBox45.Click, PictureBox46.Click, PictureBox47.Click, PictureBox48.Click, PictureBox49.Click, PictureBox50.Click, PictureBox51.Click, PictureBox52.Click, PictureBox53.Click, PictureBox54.Click, PictureBox55.Click, PictureBox56.Click, PictureBox57.Click, PictureBox58.Click, PictureBox59.Click, PictureBox60.Click, PictureBox61.Click
        ' Tag holds the name of the smiley's image in My.Resources.
        RichTextBox1.SelectedText = ":" & sender.Tag & ":"
    End Sub

    Private Sub NuevoToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NuevoToolStripButton.Click
        ' When the box held text, clearing it raises TextChanged, so the character counter drops
        ' to 0.
        RichTextBox1.Clear()
    End Sub

    Private Sub AbrirToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbrirToolStripButton.Click
        ' Cancelling or closing the dialog leaves the editor untouched.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The file's whole contents replace whatever is in the editor, which raises
            ' TextChanged and refreshes the counter. A read error is not caught in this handler,
            ' so it propagates out of the click.
            RichTextBox1.Text = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Passing False for append overwrites an existing file instead of adding to it. Text
            ' is the plain string, so the BBCode tags are saved exactly as they appear.
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, RichTextBox1.Text, False)
        End If
    End Sub

    Private Sub CortarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CortarToolStripButton.Click
        ' Cut and Copy act only on the current selection. With nothing selected, they leave both
        ' the text and the clipboard as they were.
        RichTextBox1.Cut()
    End Sub

    Private Sub CopiarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiarToolStripButton.Click
        RichTextBox1.Copy()
    End Sub

    Private Sub PegarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PegarToolStripButton.Click
        ' A post is plain BBCode text, so only the clipboard's text is pasted, not its formatting.
        RichTextBox1.Paste(DataFormats.GetFormat(DataFormats.Text))
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged
        ' TextLength counts every character in the box, tags included. For example, an empty
        ' editor shows "Caracteres: 7" after one bold click with no selection, because "[b][/b]"
        ' is seven characters.
        caracteres.Text = "Caracteres: " & RichTextBox1.TextLength
    End Sub

End Class
