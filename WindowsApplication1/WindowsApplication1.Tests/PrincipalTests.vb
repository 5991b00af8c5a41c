Imports System.IO

' The main window as the program builds it. Opened addresses are read from the file that the
' browser stand-in (stubs/run) appends them to.
Public Class PrincipalTests
    Implements IDisposable

    ''' <summary>
    ''' GetTempFileName creates a new empty file for each test instance, so the addresses opened by
    ''' one test never show up in another's record.
    ''' </summary>
    Private ReadOnly record As String = Path.GetTempFileName()
    ''' <summary>
    ''' The friends list is kept in users.txt beside the program. It is deleted both before and
    ''' after each test, so every test starts with an empty list.
    ''' </summary>
    Private ReadOnly users As String = Path.Combine(Application.StartupPath, "users.txt")
    ''' <summary>
    ''' The form is built but not shown; each test calls Show itself. Some tests close it or exit
    ''' it, which is why Dispose checks IsDisposed first.
    ''' </summary>
    Private ReadOnly form As New principal()

    Public Sub New()
        ' Setting this on the test process means the processes that the form starts afterwards
        ' inherit the variable.
        Environment.SetEnvironmentVariable("XDG_OPEN_RECORD", record)
        File.Delete(users)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not form.IsDisposed Then form.Close()
        ' ToArray copies the forms first, because closing a form removes it from OpenForms while
        ' the loop would still be walking that collection.
        For Each f In Application.OpenForms.OfType(Of crearpost)().ToArray()
            f.Close()
        Next
        File.Delete(users)
        File.Delete(record)
    End Sub

    ' Runs the clicks and returns the addresses opened, waiting for the first one.
    Private Function Opened(click As Action) As String()
        ' The record is emptied first, so only the addresses opened by this click are returned.
        File.WriteAllText(record, "")
        click()
        ' Polls up to 50 times at 100 ms, about five seconds, for the first address. If none
        ' arrives the loop just ends, and the empty file gives an empty array.
        For i = 1 To 50
            If File.ReadAllText(record) <> "" Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' The extra 300 ms lets any later addresses from the same clicks be written too, so a
        ' click that opened two addresses would show both.
        Threading.Thread.Sleep(300)
        Return File.ReadAllLines(record)
    End Function

    <Fact>
    Public Sub StartShowsTheWindowWithTheSavedFriends()
        ' The names written before Show are loaded into ListBox1 at start, in file order.
        File.WriteAllLines(users, {"ana", "beto"})
        form.Show()
        Assert.True(form.Visible)
        Assert.Equal({"ana", "beto"}, form.ListBox1.Items.Cast(Of String)())
        Assert.Equal("Estado: Reproduciendo", form.estado.Text)
        Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, form.AxWindowsMediaPlayer1.playState)
        Assert.Equal("Todas", form.categoria.Text)
        Assert.Equal("Ingresar", form.menusuariouser.Text)
        Assert.False(form.PerfilToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub SearchOpensTheAddressBuiltFromTheFields()
        form.Show()
        form.TabControl1.SelectedTab = form.TabPage2
        form.usuario.Text = "ana"
        ' In Button7_Click, order index 2 maps to 1qasc and category index 0 maps to 107. The
        ' first click has empty search text and must open nothing, so exactly one address is
        ' expected, with the space turned into "+".
        form.orden.SelectedIndex = 2
        form.categoria.SelectedIndex = 0
        Assert.Equal({"http://foro.example/index.php?action=search2&search=hola+mundo&autor=ana&sort=1qasc&categoria=107"},
                     Opened(Sub()
                                form.Button7.PerformClick()
                                form.buscar.Text = "hola mundo"
                                form.Button7.PerformClick()
                            End Sub))
    End Sub

    <Fact>
    Public Sub GridPicturesOpenTheirMembersPages()
        form.Show()
        form.TabControl1.SelectedTab = form.TabPage3
        Assert.Equal("miembro_tres", form.Label5.Text)
        ' Each picture in the grid opens its own fixed address; the pm and profile pictures use a
        ' numeric id, and the gallery picture uses the name shown in Label5.
        Assert.Equal({"http://foro.example/index.php?action=pm;sa=send;u=2"}, Opened(Sub() ClickOn(form.PictureBox1)))
        Assert.Equal({"http://foro.example/index.php?action=imagenes&usuario=miembro_tres"}, Opened(Sub() ClickOn(form.PictureBox2)))
        Assert.Equal({"http://foro.example/index.php?action=profile;u=30;sa=post"}, Opened(Sub() ClickOn(form.PictureBox28)))
    End Sub

    <Fact>
    Public Sub FriendsListIsEditedOpenedAndSavedOnClosing()
        form.Show()
        form.TabControl1.SelectedTab = form.TabPage3
        ' This first click has the name field empty and adds nothing; the loop then adds three
        ' names in order.
        form.Button8.PerformClick()
        For Each name In {"ana", "beto", "carla"}
            form.usuarioagregar.Text = name
            form.Button8.PerformClick()
        Next
        form.ListBox1.SelectedItem = "beto"
        ' Removing the selected "beto" leaves ana and carla, and that is what must be written to
        ' users.txt when the form closes.
        ClickOn(form.PictureBox34)
        Assert.Equal({"http://foro.example/index.php?action=pm;sa=send;to=ana"},
                     Opened(Sub()
                                ' This click comes right after the removal, when nothing is
                                ' selected, and must open nothing; only the click with "ana"
                                ' selected opens a message page.
                                ClickOn(form.PictureBox33)
                                form.ListBox1.SelectedItem = "ana"
                                ClickOn(form.PictureBox33)
                            End Sub))
        Assert.Equal({"http://foro.example/index.php?action=imagenes&usuario=ana"}, Opened(Sub() ClickOn(form.PictureBox32)))
        Assert.Equal({"http://foro.example/index.php?action=profile;user=ana;sa=post"}, Opened(Sub() ClickOn(form.PictureBox31)))
        form.Close()
        Assert.Equal({"ana", "carla"}, File.ReadAllLines(users))
        ' A new principal has to read the same two names back from the file written on closing.
        Using again As New principal()
            again.Show()
            Assert.Equal({"ana", "carla"}, again.ListBox1.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub UserPanelLogsInOpensItsPagesAndLogsOut()
        form.Show()
        ' The InputBox blocks, so the answer is set up before the click. "pepe" is stored
        ' upper-cased, which is why the links below carry PEPE.
        Answer("pepe")
        form.menusuariouser.PerformClick()
        Assert.Equal("PEPE", form.menusuariouser.Text)
        Assert.True(form.MiCuentaToolStripMenuItem.Enabled)
        Assert.Equal({"http://foro.example/index.php?action=profile;user=PEPE"}, Opened(Sub() form.PerfilToolStripMenuItem.PerformClick()))
        Assert.Equal({"http://foro.example/index.php?action=imagenes&usuario=PEPE"}, Opened(Sub() form.MiGaleriaDeImagenesToolStripMenuItem.PerformClick()))
        Assert.Equal({"http://foro.example/index.php?action=pm;sa=send"}, Opened(Sub() form.NuevoToolStripMenuItem.PerformClick()))
        ' The logout confirmation is answered through the same helper, which presses its accept
        ' button, so the panel goes back to "Ingresar".
        Answer("")
        form.menusuariouser.PerformClick()
        Assert.Equal("Ingresar", form.menusuariouser.Text)
        Assert.False(form.MiCuentaToolStripMenuItem.Enabled)
    End Sub

    <Fact>
    Public Sub RadioStationsAndPauseToggle()
        form.Show()
        form.ArgentumToolStripMenuItem.PerformClick()
        Assert.Equal("http://203.0.113.10:8030", form.AxWindowsMediaPlayer1.URL)
        ' The form starts playing, so the first toggle pauses and switches the tooltip and both
        ' captions. The menu item then resumes, because both handlers decide from playState alone.
        form.ToolStripButton1.PerformClick()
        Assert.Equal({"Estado: Pausado", "Reproducir", "Reproducir"}, {form.estado.Text, form.ToolStripButton1.ToolTipText, form.PauseToolStripMenuItem.Text})
        form.PauseToolStripMenuItem.PerformClick()
        Assert.Equal({"Estado: Reproduciendo", "Pausar"}, {form.estado.Text, form.PauseToolStripMenuItem.Text})
        ' Switching station only replaces the URL; the status text is left as it was.
        form.CaminanteNocturnoRadioToolStripMenuItem.PerformClick()
        Assert.Equal("http://radio.example:8000", form.AxWindowsMediaPlayer1.URL)
    End Sub

    <Fact>
    Public Sub ChatItemsLoadTheirMovieOnTheChatTab()
        form.Show()
        ' TabPage2 is selected first, so the check below shows that the chat items themselves
        ' switch to TabPage1.
        form.TabControl1.SelectedTab = form.TabPage2
        form.ChatBelvovikToolStripMenuItem.PerformClick()
        Assert.Equal("http://www.xatech.com/web_gear/chat/chat.swf?id=XAT_CHAT_ID", form.AxShockwaveFlash1.Movie)
        Assert.Same(form.TabPage1, form.TabControl1.SelectedTab)
        form.ChatBelvovikSuiteToolStripMenuItem.PerformClick()
        Assert.Equal("http://www.99chats.com/chat.swf?r=CHAT_ROOM_ID&l=www", form.AxShockwaveFlash1.Movie)
    End Sub

    ' Minimizes the window as a window manager would (Xvfb has none): marks it hidden, then drops
    ' the mark once the program has withdrawn the window.
    Private Sub Minimize()
        form.WindowState = FormWindowState.Minimized
        For Each change In {"-set _NET_WM_STATE _NET_WM_STATE_HIDDEN", "-remove _NET_WM_STATE"}
            ' xprop finds the window by its title, so this depends on the main window being titled
            ' Foro.
            Process.Start("xprop", "-name Foro -f _NET_WM_STATE 32a " & change).WaitForExit()
            ' Messages are pumped for about a second (20 times 50 ms) after each change, so the
            ' form reacts before the next step.
            For i = 1 To 20
                Application.DoEvents()
                Threading.Thread.Sleep(50)
            Next
        Next
    End Sub

    <Fact>
    Public Sub TrayHidesRestoresAndExits()
        form.Show()
        Minimize()
        ' Minimizing has to hide the form and show the tray icon in its place.
        Assert.Equal({False, True}, {form.Visible, form.NotifyIcon1.Visible})
        ' NotifyIcon has no public way to raise a double-click, so its protected
        ' OnMouseDoubleClick is invoked with a left-button event with two clicks.
        GetType(NotifyIcon).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form.NotifyIcon1, {New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)})
        Assert.Equal({True, False}, {form.Visible, form.NotifyIcon1.Visible})
        Minimize()
        form.MostrarToolStripMenuItem.PerformClick()
        Assert.Equal({True, False}, {form.Visible, form.NotifyIcon1.Visible})
        ' A name added just before exiting from the tray must still reach users.txt, so leaving
        ' through the tray menu saves the list the same way as closing the window.
        form.ListBox1.Items.Add("ana")
        Minimize()
        form.SalirToolStripMenuItem.PerformClick()
        Assert.Equal({True, False}, {form.IsDisposed, form.NotifyIcon1.Visible})
        Assert.Equal({"ana"}, File.ReadAllLines(users))
    End Sub

    <Fact>
    Public Sub MemberLookupOpensTheChosenPageForTheName()
        form.Show()
        form.TabControl1.SelectedTab = form.TabPage4
        ' Index 0 is the profile page. The first click has an empty name and must open nothing.
        form.ComboBox1.SelectedIndex = 0
        Assert.Equal({"http://foro.example/index.php?action=profile;user=ana;sa=post"},
                     Opened(Sub()
                                form.Button10.PerformClick()
                                form.TextBox1.Text = "ana"
                                form.Button10.PerformClick()
                            End Sub))
        form.ComboBox1.SelectedIndex = 1
        Assert.Equal({"http://foro.example/index.php?action=imagenes&usuario=ana"}, Opened(Sub() form.Button10.PerformClick()))
        form.ComboBox1.SelectedIndex = 2
        Assert.Equal({"http://foro.example/index.php?action=pm;sa=send;to=ana"}, Opened(Sub() form.Button10.PerformClick()))
    End Sub

    <Fact>
    Public Sub CrearPostButtonAndTrayItemOpenTheEditor()
        form.Show()
        form.Button2.PerformClick()
        ' Button2 and the tray item both show the default crearpost instance. After that instance
        ' is closed, the tray item must again bring up exactly one visible editor, and Dispose
        ' closes any editor left open.
        Dim editor = Application.OpenForms.OfType(Of crearpost)().Single()
        Assert.True(editor.Visible)
        editor.Close()
        form.CrearPostToolStripMenuItem.PerformClick()
        Assert.True(Application.OpenForms.OfType(Of crearpost)().Single().Visible)
    End Sub

End Class
