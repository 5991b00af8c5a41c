Imports System.IO

''' <summary>
''' Each test builds its own editor through Editor and disposes it with Using, so the text and
''' selection never carry over from one test to the next; the clipboard and the temp folder are
''' shared.
''' </summary>
Public Class CrearpostTests

    ' The editor as the program opens it, holding text with the given part selected.
    Private Shared Function Editor(text As String, Optional start As Integer = 0, Optional length As Integer = 0) As WindowsApplication1.crearpost
        Dim f As New WindowsApplication1.crearpost()
        ' Show comes before the text is set, so the form and its controls already have their
        ' handles and the buttons are clicked on a live, visible window.
        f.Show()
        f.RichTextBox1.Text = text
        ' With the default arguments 0 and 0 the caret sits at the start with nothing selected,
        ' which is what the prompt and smiley tests expect when they select nothing.
        f.RichTextBox1.Select(start, length)
        Return f
    End Function

    Private Shared Function TempFile() As String
        ' A new GUID gives a fresh name on each call, so the save test and the cancel test never
        ' see each other's file; Path.Combine only builds the path and creates no file.
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
    End Function

    <Theory>
    <InlineData("ToolStripButton1", "b")>
    <InlineData("ToolStripButton2", "i")>
    <InlineData("ToolStripButton3", "u")>
    <InlineData("ToolStripButton4", "left")>
    <InlineData("ToolStripButton5", "center")>
    <InlineData("ToolStripButton6", "right")>
    <InlineData("ToolStripButton12", "quote")>
    Public Sub TagButtonsWrapTheSelection(button As String, tag As String)
        Using f = Editor("hola", 0, 4)
            f.ToolStrip1.Items(button).PerformClick()
            Assert.Equal("[" & tag & "]hola[/" & tag & "]", f.RichTextBox1.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("ToolStripButton13", "size", "7|9|12|18|24")>
    <InlineData("ToolStripButton16", "color", "darkred|red|orange|brown|yellow|green|olive|cyan|blue|darkblue|indigo|violet|black")>
    <InlineData("ToolStripButton17", "font", "Arial|Courier New|Georgia|Times New Roman|Verdana|Trebuchet MS|Lucida Sans|Comic Sans MS")>
    Public Sub MenuButtonsShowAMenuWhoseItemsWrapTheSelection(button As String, tag As String, values As String)
        Using f = Editor("")
            f.ToolStrip1.Items(button).PerformClick()
            ' Exactly one of the three menus must be visible after the click; Single throws if
            ' none or more than one is open.
            Dim menu = {f.tamaño, f.color, f.letra}.Single(Function(m) m.Visible)
            ' Closing the menu does not take away its items, and the loop below clicks them while
            ' it is closed.
            menu.Close()
            Dim expected = values.Split("|"c)
            Assert.Equal(expected.Length, menu.Items.Count)
            For i = 0 To expected.Length - 1
                ' Text and selection are reset before each item, because every click rewrites the
                ' whole text.
                f.RichTextBox1.Text = "hola"
                f.RichTextBox1.SelectAll()
                menu.Items(i).PerformClick()
                Assert.Equal("[" & tag & "=" & expected(i) & "]hola[/" & tag & "]", f.RichTextBox1.Text)
            Next
        End Using
    End Sub

    <Theory>
    <InlineData("ToolStripButton7", "", "http://a.b/c", "[img]http://a.b/c[/img]")>
    <InlineData("ToolStripButton8", "", "http://a.b/c", "[url]http://a.b/c[/url]")>
    <InlineData("ToolStripButton8", "hola", "http://a.b/c", "[url=http://a.b/c]hola[/url]")>
    <InlineData("ToolStripButton9", "", "http://a.b/c", "[swf]http://a.b/c[/swf]")>
    <InlineData("ToolStripButton10", "", "http://a.b/c", "[youtube]http://a.b/c[/youtube]")>
    <InlineData("ToolStripButton11", "", "http://a.b/c", "[googlevid=425,350]http://a.b/c[/googlevid]")>
    <InlineData("ToolStripButton12", "", "hola", "[quote]hola[/quote]")>
    <InlineData("ToolStripButton7", "", "", "")>
    <InlineData("ToolStripButton7", "", "http://", "")>
    <InlineData("ToolStripButton8", "", "", "")>
    <InlineData("ToolStripButton8", "", "http://", "")>
    <InlineData("ToolStripButton8", "hola", "", "hola")>
    <InlineData("ToolStripButton8", "hola", "http://", "hola")>
    <InlineData("ToolStripButton9", "", "", "")>
    <InlineData("ToolStripButton9", "", "http://", "")>
    <InlineData("ToolStripButton10", "", "", "")>
    <InlineData("ToolStripButton10", "", "http://", "")>
    <InlineData("ToolStripButton11", "", "", "")>
    <InlineData("ToolStripButton11", "", "http://", "")>
    <InlineData("ToolStripButton12", "", "", "")>
    Public Sub PromptButtonsTagTheAnswerButInsertNothingForAnEmptyOrBareOne(button As String, selected As String, reply As String, expected As String)
        Using f = Editor(selected, 0, selected.Length)
            ' The click opens a modal prompt and blocks until it closes, so the answering timer
            ' has to be started before the click; it then fills in the prompt from inside the
            ' modal loop.
            Answer(reply)
            f.ToolStrip1.Items(button).PerformClick()
            Assert.Equal(expected, f.RichTextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EverySmileyPutsItsCodeAtTheCaretReplacingTheSelection()
        Using f = Editor("")
            Dim smileys = f.Controls.OfType(Of PictureBox)().ToList()
            ' The smileys are every PictureBox placed directly on the form, and there must be 22
            ' distinct Tag values, so two pictures sharing a tag fail here.
            Assert.Equal(22, smileys.Select(Function(p) p.Tag).Distinct().Count())
            For Each p In smileys
                ' The tag is also the name of the picture's resource, so each tag must be found in
                ' the resource manager under that exact name.
                Assert.NotNull(WindowsApplication1.My.Resources.ResourceManager.GetObject(p.Tag))
                f.RichTextBox1.Text = "hola mundo"
                ' Select(5, 5) covers "mundo". The click replaces it, so "hola mundo" becomes
                ' "hola :tag:".
                f.RichTextBox1.Select(5, 5)
                ClickOn(p)
                Assert.Equal("hola :" & p.Tag & ":", f.RichTextBox1.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub NuevoClearsThePost()
        Using f = Editor("hola")
            f.NuevoToolStripButton.PerformClick()
            Assert.Equal("", f.RichTextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ASavedPostOpensAgainUnchanged()
        Dim name = TempFile()
        ' The post mixes non-ASCII letters and a line feed, so the round trip checks that both the
        ' encoding and the line ending survive a save and an open.
        Dim post = "[b]Año[/b]" & vbLf & "línea dos"
        Using f = Editor(post)
            f.SaveFileDialog1.FileName = name
            ' The dialog is accepted rather than closed, so the FileName set above is where the
            ' post is written.
            Answer("")
            f.GuardarToolStripButton.PerformClick()
        End Using
        ' A second, fresh editor opens the file, so the text compared here comes from disk and not
        ' from the first form.
        Using f = Editor("")
            f.OpenFileDialog1.FileName = name
            Answer("")
            f.AbrirToolStripButton.PerformClick()
            Assert.Equal(post, f.RichTextBox1.Text)
        End Using
        File.Delete(name)
    End Sub

    <Fact>
    Public Sub CancelledFileDialogsDoNothing()
        Dim name = TempFile()
        Using f = Editor("hola")
            f.SaveFileDialog1.FileName = name
            ' Nothing closes the save dialog without accepting it, so no file may appear at the
            ' chosen path.
            Answer(Nothing)
            f.GuardarToolStripButton.PerformClick()
            Assert.False(File.Exists(name))
            ' The test writes the file itself, so an open that ignored the cancel would visibly
            ' replace "hola" with "otro".
            File.WriteAllText(name, "otro")
            f.OpenFileDialog1.FileName = name
            Answer(Nothing)
            f.AbrirToolStripButton.PerformClick()
            Assert.Equal("hola", f.RichTextBox1.Text)
        End Using
        File.Delete(name)
    End Sub

    <Fact>
    Public Sub CortarCopiarYPegarGoThroughTheClipboard()
        ' Copy leaves the text as it is. Cut removes characters 5 to 9, leaving "hola ". Pasting
        ' at 0 with an empty selection inserts before the existing text, giving "mundohola ".
        Using f = Editor("hola mundo", 0, 4)
            f.CopiarToolStripButton.PerformClick()
            Assert.Equal("hola", Clipboard.GetText())
            f.RichTextBox1.Select(5, 5)
            f.CortarToolStripButton.PerformClick()
            Assert.Equal("hola ", f.RichTextBox1.Text)
            Assert.Equal("mundo", Clipboard.GetText())
            f.RichTextBox1.Select(0, 0)
            f.PegarToolStripButton.PerformClick()
            Assert.Equal("mundohola ", f.RichTextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CaracteresFollowsTheText()
        Using f = Editor("hola")
            ' The counter is already correct right after Editor sets Text, so it follows
            ' programmatic changes and not only typing; appending " mundo" adds 6 characters to
            ' make 10.
            Assert.Equal("Caracteres: 4", f.caracteres.Text)
            f.RichTextBox1.AppendText(" mundo")
            Assert.Equal("Caracteres: 10", f.caracteres.Text)
        End Using
    End Sub

End Class
