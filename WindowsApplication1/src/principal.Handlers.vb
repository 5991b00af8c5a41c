' Event handlers for the main form: most turn a click into a forum web address and launch it with
' Process.Start, while others drive the embedded media player, the embedded movie control, a
' friends list and a tree of followed posts. Shared state is small: menuser records whether the
' user panel is logged out, the name entered there is reused in the gallery and profile addresses,
' and the RSS fields plus three lists record each post added through Button9. The pause menu item
' and ToolStripButton1 run the same play/pause toggle and set the same label, image and caption,
' so either can be used without the other going stale. In this file Timer1 and PictureBox35 are
' switched on only after a post has been added successfully.
Imports System.Xml, System.Xml.XPath
Partial Public Class principal
    Inherits System.Windows.Forms.Form

    'paneles de usuario
    Dim menuser As Boolean = True
    ''' <summary>
    ''' Feed address of the post most recently added by Button9, set just before the feed is loaded.
    ''' </summary>
    Dim mRssUrl As String
    ''' <summary>
    ''' Three lists appended together at the end of Button9_Click, one entry each per added post, so
    ''' the same index in listadorss, listadotitulo and listadolink describes the same post.
    ''' </summary>
    Dim listadorss As New List(Of String)
    Dim listadotitulo As New List(Of String)
    Dim listadolink As New List(Of String)
    ''' <summary>
    ''' Scratch values for the post being added; they keep the last post's values until the next add
    ''' overwrites them.
    ''' </summary>
    Dim linkrss, link, titulo As String

    ''' <summary>
    ''' Chooses the branch from the player's current playState, so a click flips paused to playing
    ''' or playing to paused; any other state, such as stopped or buffering, matches neither branch
    ''' and nothing changes. Each branch sets the status label, the toolbar image and this item's
    ''' caption together, matching what ToolStripButton1_Click sets.
    ''' </summary>
    Private Sub PauseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauseToolStripMenuItem.Click
        If AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsPaused Then
            AxWindowsMediaPlayer1.Ctlcontrols.play()
            estado.Text = "Estado: Reproduciendo"
            ToolStripButton1.Image = My.Resources.control_pause
            PauseToolStripMenuItem.Text = "Pausar"
        ElseIf AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsPlaying Then
            AxWindowsMediaPlayer1.Ctlcontrols.pause()
            estado.Text = "Estado: Pausado"
            ToolStripButton1.Image = My.Resources.play
            PauseToolStripMenuItem.Text = "Reproducir"
        End If
    End Sub

    ''' <summary>
    ''' Shows crearpost non-modally, so this form stays usable; CrearPostToolStripMenuItem does the
    ''' same.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        crearpost.Show()
    End Sub

    Private Sub CrearPostToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrearPostToolStripMenuItem.Click
        crearpost.Show()
    End Sub

    ''' <summary>
    ''' Builds a forum search address from the search text, the author box, the sort choice and the
    ''' category choice, and opens it only when the search text is not empty.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim cat As String
        Dim buscados As String
        Dim buscados2 As String
        Dim orders As String
        cat = ""
        orders = ""
        Dim whatsearch As New Process
        Dim usuariosearch As String
        usuariosearch = usuario.Text

        buscados = buscar.Text
        ' Only spaces are rewritten: "hola mundo" becomes "hola+mundo"; every other character, and
        ' the author text, goes into the address exactly as typed.
        buscados2 = Replace(buscados, " ", "+")

        ' Maps the sort list position to a sort token: 0 gives "0qdesc", 1 gives "1qdesc", 2 gives
        ' "1qasc". With nothing selected the index is -1, no case matches, and orders stays empty.
        Dim num As Integer = orden.SelectedIndex
        ' The Case labels are strings while num is an Integer; VB converts each label to a number
        ' for the comparison, so Case "2" matches index 2.
        Select Case num
            Case "0"
                orders = "0qdesc"
            Case "1"
                orders = "1qdesc"
            Case "2"
                orders = "1qasc"
        End Select
        ' Maps each of the 22 category positions to a fixed code; for example position 1 gives
        ' "14" and the last position, 21, gives "0". With no selection cat stays empty, and the
        ' case order must follow the order of the categoria items.
        Dim num1 As Integer = categoria.SelectedIndex
        Select Case num1


            Case "0"
                cat = "107"
            Case "1"
                cat = "14"
            Case "2"
                cat = "76"
            Case "3"
                cat = "48"
            Case "4"
                cat = "25"
            Case "5"
                cat = "66"
            Case "6"
                cat = "94"
            Case "7"
                cat = "46"
            Case "8"
                cat = "109"
            Case "9"
                cat = "11"
            Case "10"
                cat = "108"
            Case "11"
                cat = "23"
            Case "12"
                cat = "4"
            Case "13"
                cat = "34"
            Case "14"
                cat = "49"
            Case "15"
                cat = "45"
            Case "16"
                cat = "96"
            Case "17"
                cat = "58"
            Case "18"
                cat = "74"
            Case "19"
                cat = "95"
            Case "20"
                cat = "22"
            Case "21"
                cat = "0"
        End Select

        ' Only the search text is required; an empty author, sort or category still produces an
        ' address with that parameter left blank.
        If (buscar.Text <> "") Then
            With whatsearch
                ' Every operand is a String, so + concatenates here just as & would.
                .StartInfo.FileName = "http://foro.example/index.php?action=search2&search=" + buscados2 + "&autor=" + usuariosearch + "&sort=" + orders + "&categoria=" + cat
                .Start()

            End With
        End If

    End Sub

    ''' <summary>
    ''' Each member shown on the form has three pictures: one opens a private message, one the image
    ''' gallery by user name, and one the profile's posts. In this group PictureBox9 and PictureBox7
    ''' both use u=4, so the message and profile links must change together.
    ''' </summary>
    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        ' A web address given as FileName is handed to the shell, which opens it with the program
        ' registered for such links; the Process object is not kept after Start.
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=pm;sa=send;u=4"
            .Start()
        End With
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=imagenes&usuario=miembro_uno"
            .Start()
        End With
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=profile;u=4;sa=post"
            .Start()
        End With
    End Sub

    ''' <summary>
    ''' Second group, PictureBox6, 5 and 4, built the same way with u=5 in the message and profile
    ''' addresses.
    ''' </summary>
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=pm;sa=send;u=5"
            .Start()
        End With
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=imagenes&usuario=miembro_dos"
            .Start()
        End With
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=profile;u=5;sa=post"
            .Start()
        End With
    End Sub

    ''' <summary>
    ''' In this group the numbering runs the other way: PictureBox1 sends the message and
    ''' PictureBox3 opens the profile, both with u=2, while PictureBox2 opens the gallery.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=pm;sa=send;u=2"
            .Start()
        End With
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=imagenes&usuario=miembro_tres"
            .Start()
        End With
    End Sub
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=profile;u=2;sa=post"
            .Start()
        End With
    End Sub
    ''' <summary>
    ''' PictureBox12, 11 and 10 follow the descending pattern again, with u=7 for message and
    ''' profile.
    ''' </summary>
    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=pm;sa=send;u=7"
            .Start()
        End With
    End Sub
    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=imagenes&usuario=miembro_cuatro"
            .Start()
        End With
    End Sub
    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=profile;u=7;sa=post"
            .Start()
        End With
    End Sub
    ''' <summary>
    ''' PictureBox15, 14 and 13 use u=6.
    ''' </summary>
    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=pm;sa=send;u=6"
            .Start()
        End With
    End Sub
    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=imagenes&usuario=miembro_cinco"
            .Start()
        End With
    End Sub
    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=profile;u=6;sa=post"
            .Start()
        End With
    End Sub
    ''' <summary>
    ''' PictureBox18, 17 and 16 use u=8.
    ''' </summary>
    Private Sub PictureBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=pm;sa=send;u=8"
            .Start()
        End With
    End Sub
    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=imagenes&usuario=miembro_seis"
            .Start()
        End With
    End Sub
    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=profile;u=8;sa=post"
            .Start()
        End With
    End Sub
    ''' <summary>
    ''' PictureBox21, 20 and 19 use u=33.
    ''' </summary>
    Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=pm;sa=send;u=33"
            .Start()
        End With
    End Sub
    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=imagenes&usuario=miembro_siete"
            .Start()
        End With
    End Sub
    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=profile;u=33;sa=post"
            .Start()
        End With
    End Sub
    ''' <summary>
    ''' PictureBox24, 23 and 22 use u=89.
    ''' </summary>
    Private Sub PictureBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox24.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=pm;sa=send;u=89"
            .Start()
        End With
    End Sub
    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=imagenes&usuario=miembro_ocho"
            .Start()
        End With
    End Sub
    Private Sub PictureBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=profile;u=89;sa=post"
            .Start()
        End With
    End Sub
    ''' <summary>
    ''' PictureBox27, 26 and 25 use u=9.
    ''' </summary>
    Private Sub PictureBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=pm;sa=send;u=9"
            .Start()
        End With
    End Sub
    Private Sub PictureBox26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox26.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=imagenes&usuario=miembro_nueve"
            .Start()
        End With
    End Sub
    Private Sub PictureBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox25.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=profile;u=9;sa=post"
            .Start()
        End With
    End Sub
    ''' <summary>
    ''' Last fixed group, PictureBox30, 29 and 28, using u=30.
    ''' </summary>
    Private Sub PictureBox30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox30.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=pm;sa=send;u=30"
            .Start()
        End With
    End Sub
    Private Sub PictureBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox29.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=imagenes&usuario=miembro_diez"
            .Start()
        End With
    End Sub
    Private Sub PictureBox28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox28.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=profile;u=30;sa=post"
            .Start()
        End With
    End Sub

    ''' <summary>
    ''' Adds the typed name to the friends list and clears the box. Only an empty box is refused, so
    ''' repeated names or names made only of spaces are still added.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If usuarioagregar.Text <> "" Then
            ListBox1.Items.Add(usuarioagregar.Text)
            usuarioagregar.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Unlike the fixed pictures, the friends-list pictures address the member by name (to= and
    ''' user=) instead of by number, so whatever text sits in the list goes straight into the
    ''' address.
    ''' </summary>
    Private Sub PictureBox33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox33.Click
        ' With no selection SelectedItem is Nothing, which VB compares equal to an empty string,
        ' so the handler does nothing.
        If Not ListBox1.SelectedItem = "" Then
            Dim mp As New Process
            With mp
                .StartInfo.FileName = "http://foro.example/index.php?action=pm;sa=send;to=" & ListBox1.SelectedItem
                .Start()


            End With
        End If
    End Sub

    ''' <summary>
    ''' Same guard as PictureBox33; opens the gallery of the selected friend by name.
    ''' </summary>
    Private Sub PictureBox32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox32.Click
        If Not ListBox1.SelectedItem = "" Then
            Dim mp As New Process
            With mp
                .StartInfo.FileName = "http://foro.example/index.php?action=imagenes&usuario=" & ListBox1.SelectedItem
                .Start()


            End With
        End If


    End Sub

    ''' <summary>
    ''' Same guard; opens the selected friend's posts, with the name placed between user= and
    ''' ;sa=post.
    ''' </summary>
    Private Sub PictureBox31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox31.Click
        If Not ListBox1.SelectedItem = "" Then
            Dim mp As New Process
            With mp
                .StartInfo.FileName = "http://foro.example/index.php?action=profile;user=" & ListBox1.SelectedItem & ";sa=post"
                .Start()
            End With
        End If


    End Sub

    ''' <summary>
    ''' Setting URL replaces whatever the player had loaded with this stream; the play/pause
    ''' handlers then act on it.
    ''' </summary>
    Private Sub CaminanteNocturnoRadioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaminanteNocturnoRadioToolStripMenuItem.Click

        Me.AxWindowsMediaPlayer1.URL = "http://radio.example:8000"


    End Sub

    ''' <summary>
    ''' Same as above, for the second stream.
    ''' </summary>
    Private Sub ArgentumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArgentumToolStripMenuItem.Click
        Me.AxWindowsMediaPlayer1.URL = "http://203.0.113.10:8030"


    End Sub

    ''' <summary>
    ''' Removes the selected friend; ListBox removes the first entry equal to it, so with duplicate
    ''' names the first copy goes.
    ''' </summary>
    Private Sub PictureBox34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox34.Click
        ListBox1.Items.Remove(ListBox1.SelectedItem)
    End Sub

    ''' <summary>
    ''' LoadMovie into level 0 replaces the chat currently shown in the movie control, and the tab
    ''' switch then brings TabPage1 to the front.
    ''' </summary>
    Private Sub ChatBelvovikSuiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChatBelvovikSuiteToolStripMenuItem.Click
        AxShockwaveFlash1.LoadMovie(0, "http://www.99chats.com/chat.swf?r=CHAT_ROOM_ID&l=www")
        TabControl1.SelectedTab = TabPage1
    End Sub

    ''' <summary>
    ''' Same pattern as the other chat item, loading a different chat into level 0.
    ''' </summary>
    Private Sub ChatBelvovikToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChatBelvovikToolStripMenuItem.Click
        AxShockwaveFlash1.LoadMovie(0, "http://www.xatech.com/web_gear/chat/chat.swf?id=XAT_CHAT_ID")
        TabControl1.SelectedTab = TabPage1
    End Sub

    ''' <summary>
    ''' menuser True means logged out: a click asks for a name and logs in; when False, a click asks
    ''' for confirmation and logs out. Both paths switch the same seven menu items, so those items
    ''' are enabled exactly while a name is shown.
    ''' </summary>
    Private Sub menusuariouser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menusuariouser.Click
        If menuser = True Then
            Dim ingresar As String
            ' Cancel or an empty entry gives "", which stays "" after ToUpper and is refused
            ' below. Any accepted name is stored upper-cased, and that form is what the gallery
            ' and profile items later put into their addresses.
            ingresar = InputBox("Ingrese su usuario", "Panel de Usuario").ToUpper
            If ingresar <> "" Then
                ' The menu caption is the only place the name is kept; MiGaleriaDeImagenes and
                ' Perfil read it back from here.
                menusuariouser.Text = ingresar
                menusuariouser.ForeColor = Color.Black
                menuser = False
                HistorialDeModeracionToolStripMenuItem.Enabled = True
                MonitorDeUsuarioToolStripMenuItem.Enabled = True
                FavoritosToolStripMenuItem.Enabled = True
                MensajesPrivadosToolStripMenuItem.Enabled = True
                MiGaleriaDeImagenesToolStripMenuItem.Enabled = True
                MiCuentaToolStripMenuItem.Enabled = True
                PerfilToolStripMenuItem.Enabled = True
            End If
        Else
            Dim salir As String
            ' MsgBox returns a MsgBoxResult that is stored as text. Only OK logs out.
            salir = MsgBox("¿Realmente deseas salir?", MsgBoxStyle.OkCancel, "Panel de Usuario")
            If salir = MsgBoxResult.Ok Then
                ' Restores the logged-out caption and colour and sets menuser back to True so the
                ' next click asks for a name again.
                menusuariouser.Text = "Ingresar"
                menusuariouser.ForeColor = Color.DarkBlue
                menuser = True
                HistorialDeModeracionToolStripMenuItem.Enabled = False
                MonitorDeUsuarioToolStripMenuItem.Enabled = False
                FavoritosToolStripMenuItem.Enabled = False
                MensajesPrivadosToolStripMenuItem.Enabled = False
                MiGaleriaDeImagenesToolStripMenuItem.Enabled = False
                MiCuentaToolStripMenuItem.Enabled = False
                PerfilToolStripMenuItem.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' The user-panel items from here on each open a fixed forum page; they need no name because
    ''' the page itself decides which account to show.
    ''' </summary>
    Private Sub HistorialDeModeracionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistorialDeModeracionToolStripMenuItem.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=hist-mod"
            .Start()
        End With
    End Sub

    Private Sub MonitorDeUsuarioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonitorDeUsuarioToolStripMenuItem.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=monitor"
            .Start()
        End With
    End Sub

    Private Sub FavoritosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FavoritosToolStripMenuItem.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=favoritos"
            .Start()
        End With
    End Sub

    ''' <summary>
    ''' MensajesPrivados and Recibidos open the same inbox address.
    ''' </summary>
    Private Sub MensajesPrivadosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MensajesPrivadosToolStripMenuItem.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=pm"
            .Start()
        End With
    End Sub

    ''' <summary>
    ''' Opens a blank new-message page; the per-member pictures use the same action with a u= or to=
    ''' recipient added.
    ''' </summary>
    Private Sub NuevoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NuevoToolStripMenuItem.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=pm;sa=send"
            .Start()
        End With
    End Sub

    Private Sub RecibidosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecibidosToolStripMenuItem.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=pm"
            .Start()
        End With
    End Sub

    ''' <summary>
    ''' f=outbox selects the sent folder of the same message page.
    ''' </summary>
    Private Sub EnviadosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnviadosToolStripMenuItem.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=pm;f=outbox"
            .Start()
        End With
    End Sub

    ''' <summary>
    ''' Appends the menu caption, which after login holds the upper-cased name; the item is disabled
    ''' while logged out, when the caption reads "Ingresar".
    ''' </summary>
    Private Sub MiGaleriaDeImagenesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiGaleriaDeImagenesToolStripMenuItem.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=imagenes&usuario=" & menusuariouser.Text
            .Start()
        End With
    End Sub

    ''' <summary>
    ''' The profile items below differ only in the sa value that picks the profile section.
    ''' </summary>
    Private Sub EditarPerfilToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditarPerfilToolStripMenuItem.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=profile;sa=perfil"
            .Start()
        End With
    End Sub

    Private Sub EditarCuentaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditarCuentaToolStripMenuItem.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=profile;sa=cuenta"
            .Start()
        End With
    End Sub

    Private Sub ComoSoyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComoSoyToolStripMenuItem.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=profile;sa=apariencia"
            .Start()
        End With
    End Sub

    Private Sub InteresesYPreferenciasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InteresesYPreferenciasToolStripMenuItem.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=profile;sa=interes"
            .Start()
        End With
    End Sub

    ''' <summary>
    ''' Uses a semicolon before sa here, while the gallery addresses above pass usuario after an
    ''' ampersand.
    ''' </summary>
    Private Sub AgregarImagenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AgregarImagenToolStripMenuItem.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=imagenes;sa=agregar"
            .Start()
        End With
    End Sub

    Private Sub ModificarAvatarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModificarAvatarToolStripMenuItem.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=profile;sa=avatar"
            .Start()
        End With
    End Sub

    Private Sub CambiarEstadoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CambiarEstadoToolStripMenuItem.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=profile;sa=estado"
            .Start()
        End With
    End Sub

    ''' <summary>
    ''' Opens the profile of the logged-in name, read from the menu caption as in the gallery item.
    ''' </summary>
    Private Sub PerfilToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PerfilToolStripMenuItem.Click
        Dim mp As New Process
        With mp
            .StartInfo.FileName = "http://foro.example/index.php?action=profile;user=" & menusuariouser.Text
            .Start()
        End With
    End Sub

    ''' <summary>
    ''' Same toggle as PauseToolStripMenuItem_Click, and it also keeps the button's tooltip naming
    ''' the action the next click will perform.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        If AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsPaused Then
            AxWindowsMediaPlayer1.Ctlcontrols.play()
            estado.Text = "Estado: Reproduciendo"
            ToolStripButton1.Image = My.Resources.control_pause
            PauseToolStripMenuItem.Text = "Pausar"
            ToolStripButton1.ToolTipText = "Pausar"
        ElseIf AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsPlaying Then
            AxWindowsMediaPlayer1.Ctlcontrols.pause()
            estado.Text = "Estado: Pausado"
            ToolStripButton1.Image = My.Resources.play
            PauseToolStripMenuItem.Text = "Reproducir"
            ToolStripButton1.ToolTipText = "Reproducir"
        End If
    End Sub


    ''' <summary>
    ''' Adds a followed post: checks both fields, derives the post's comment feed address from its
    ''' link, loads the feed, lists its item titles under a new tree node, then records the post in
    ''' the three lists.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' An empty link or title only sounds the exclamation and leaves both fields as they are.
        If postagregar.Text = "" Then
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            Exit Sub
        End If
        If tituloagregar.Text = "" Then
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            Exit Sub
        End If
        If postagregar.Text.Contains("http://") = True Then

            ' The feed id is the last four characters of the link, with any "=" turned into "0": a
            ' link ending in "id=123" gives "=123", which becomes "0123"; one ending in "4567"
            ' gives "4567". Ids longer than four characters are cut to their last four.
            linkrss = "http://foro.example/index.php?type=rss;action=.xml;sa=comentarios;id=" + Strings.Right(postagregar.Text, 4).Replace("=", "0")
            link = postagregar.Text
            mRssUrl = linkrss
            titulo = tituloagregar.Text

            Dim xmldoc As New XmlDocument
            Dim settings As New XmlReaderSettings
            ' Ignore makes the reader skip a DOCTYPE instead of throwing, which the default reader
            ' settings would do.
            settings.DtdProcessing = DtdProcessing.Ignore
            ' Loading the feed is a synchronous network read on the UI thread. If it fails or the
            ' XML is malformed, the exclamation sound plays and this handler stops before the tree,
            ' the timer or the lists are touched, so a failed add leaves no partial entry and both
            ' fields keep their text.
            Try
                Using reader As XmlReader = XmlReader.Create(mRssUrl, settings)
                    xmldoc.Load(reader)
                End Using
            Catch ex As Exception When TypeOf ex Is Net.WebException OrElse TypeOf ex Is XmlException
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
                Exit Sub
            End Try
            Dim xmlnav As XPathNavigator
            Dim xmlitr As XPathNodeIterator
            xmlnav = xmldoc.CreateNavigator()
            ' The absolute path only finds titles under rss/channel/item; a feed with another
            ' layout loads without error but adds a node with no children.
            xmlitr = xmlnav.Select("/rss/channel/item/title")
            Dim content As String
            ' The post's node is added before the loop, so Nodes.Count - 1 in the loop always
            ' points to it and each title becomes its child, in feed order.
            Me.TreeView1.Nodes.Add(titulo)
            While xmlitr.MoveNext
                Dim nav2 As XPathNavigator = xmlitr.Current
                content = nav2.Value
                Me.TreeView1.Nodes(TreeView1.Nodes.Count - 1).Nodes.Add(content)
            End While
            ' Timer1 and PictureBox35 are switched on only once at least one post has been loaded
            ' successfully.
            Timer1.Enabled = True
            Me.PictureBox35.Enabled = True
            postagregar.Text = ""
            tituloagregar.Text = ""
            ' Appended last and together, so a failed load above leaves all three lists at the
            ' same length.
            listadorss.Add(linkrss)
            listadolink.Add(link)
            listadotitulo.Add(titulo)
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Opens the page chosen in ComboBox1 for the name in TextBox1, with the addresses of the
        ' friends-list pictures (PictureBox31, 32 and 33). An empty name or no choice opens nothing.
        If TextBox1.Text <> "" Then
            Dim mp As New Process
            With mp
                ' The case numbers must follow the order of ComboBox1's items: 0 the profile
                ' posts, 1 the gallery, 2 a new message; names are put into the address exactly as
                ' typed.
                Select Case ComboBox1.SelectedIndex
                    Case 0
                        .StartInfo.FileName = "http://foro.example/index.php?action=profile;user=" & TextBox1.Text & ";sa=post"
                    Case 1
                        .StartInfo.FileName = "http://foro.example/index.php?action=imagenes&usuario=" & TextBox1.Text
                    Case 2
                        .StartInfo.FileName = "http://foro.example/index.php?action=pm;sa=send;to=" & TextBox1.Text
                    Case Else
                        Exit Sub
                End Select
                ' Reached only for cases 0 to 2, since Case Else leaves the handler before Start.
                .Start()
            End With
        End If
    End Sub

End Class
