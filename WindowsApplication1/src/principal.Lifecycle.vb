' Keeps a user list and a set of followed RSS feeds in text files next to the executable, shows
' each feed's headlines in a tree, and hides the form to a tray icon when it is minimized. On load
' the users are read into ListBox1, then leerrss fills three parallel lists (feed URL, link,
' title) and builds the tree through cargarrss. On close the users and the three lists are written
' back. The lists are matched by index, so entry i of listadorss, listadolink and listadotitulo
' must all describe the same feed, and the lists must stay the same length.
Imports System.IO

Partial Public Class principal
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents tituloagregar As System.Windows.Forms.TextBox
    Friend WithEvents postagregar As System.Windows.Forms.TextBox

    ' Guardar y leer RSS

    Private Function guardarrss()

        ' The three files are written together, so the existence of linkrss.txt is taken to mean
        ' the other two exist as well. They are deleted first because the writers below open in
        ' append mode, and without the delete every save would add the list again after the old
        ' lines.
        If Dir(Application.StartupPath & "\linkrss.txt", FileAttribute.Normal) <> vbNullString Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\linkrss.txt")
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\link.txt")
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\titulo.txt")
        End If

        If listadorss.Count <> vbNullString Then
            ' Each pass opens all three files, appends one line to each and closes them, so line n
            ' of every file belongs to the same feed. For example, two feeds give two lines in
            ' each file.
            For i As Integer = 0 To listadorss.Count - 1
                Dim rutarss As String = Application.StartupPath & "\linkrss.txt"
                Dim rutatitulo As String = Application.StartupPath & "\titulo.txt"
                Dim rutalink As String = Application.StartupPath & "\link.txt"
                Dim sw As New StreamWriter(rutarss, True)
                Dim swt As New StreamWriter(rutatitulo, True)
                Dim swlink As New StreamWriter(rutalink, True)
                sw.WriteLine(listadorss.Item(i))
                swt.WriteLine(listadotitulo.Item(i))
                swlink.WriteLine(listadolink.Item(i))
                sw.Close()
                swt.Close()
                swlink.Close()
            Next
        End If
    End Function

    Private Function leerrss()
        ' The loop runs until linkrss.txt ends, and the link and title files are read in step with
        ' it. If either of those files has fewer lines, ReadLine returns Nothing and Nothing is
        ' added to that list.
        If Dir(Application.StartupPath & "\linkrss.txt", FileAttribute.Normal) <> vbNullString Then
            Dim sr As New StreamReader(Application.StartupPath & "\linkrss.txt")
            Dim srlink As New StreamReader(Application.StartupPath & "\link.txt")
            Dim srtitulo As New StreamReader(Application.StartupPath & "\titulo.txt")
            While sr.EndOfStream <> True
                listadorss.Add(sr.ReadLine())
                listadolink.Add(srlink.ReadLine())
                listadotitulo.Add(srtitulo.ReadLine())
            End While
            sr.Close()
            srlink.Close()
            srtitulo.Close()

            ' The tree is built straight away instead of waiting for the first tick. The timer and
            ' the refresh picture are only enabled when a saved feed list was found.
            cargarrss()


            Timer1.Enabled = True
            PictureBox35.Enabled = True

        End If
    End Function


    ' Timer1 and PictureBox35 reload every followed feed, so the tree is rebuilt, not appended to.
    Private Sub cargarrss() Handles Timer1.Tick, PictureBox35.Click
        TreeView1.Nodes.Clear()
        For i As Integer = 0 To listadorss.Count - 1
            ' The shared fields are overwritten on every pass, so after the loop they hold the
            ' values of the last feed.
            linkrss = listadorss(i)
            link = listadolink(i)
            mRssUrl = linkrss
            titulo = listadotitulo(i)
            Dim doc As New Xml.XmlDocument
            Dim xpn As Xml.XPath.XPathNavigator
            Dim xpni As Xml.XPath.XPathNodeIterator

            Dim settings As New Xml.XmlReaderSettings
            ' Ignoring the DTD lets a feed that declares a DOCTYPE load instead of being rejected
            ' at the declaration.
            settings.DtdProcessing = Xml.DtdProcessing.Ignore
            Try
                ' Given a URL string, XmlReader.Create fetches the feed over the network, so each
                ' reload downloads every feed in order.
                Using reader As Xml.XmlReader = Xml.XmlReader.Create(mRssUrl, settings)
                    doc.Load(reader)
                End Using
            Catch ex As Exception When TypeOf ex Is Net.WebException OrElse TypeOf ex Is Xml.XmlException
                ' An unreachable feed or one with malformed XML keeps its title with no headlines
                ' until the next reload, and the other feeds still load.
                TreeView1.Nodes.Add(titulo)
                Continue For
            End Try
            xpn = doc.CreateNavigator
            ' Only RSS 2.0 documents with an rss root match this path. A feed with any other root
            ' still gets its title node, but no headlines.
            xpni = xpn.Select("/rss/channel/item/title")

            TreeView1.Nodes.Add(titulo)
            While xpni.MoveNext
                Dim xpn1 As Xml.XPath.XPathNavigator
                Dim strT As String
                xpn1 = xpni.Current
                strT = xpn1.Value
                ' The root node added just above is always the last one, so each headline goes
                ' under its own feed's title.
                TreeView1.Nodes.Item(TreeView1.Nodes.Count - 1).Nodes.Add(strT)
            End While
        Next
    End Sub


    Private Sub principal_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Clearing mRssUrl here is not read again in this method; saving the users and the feeds
        ' follows.
        mRssUrl = String.Empty
        'guardar usuarios
        Dim rutausuarios As String = Application.StartupPath & "\users.txt"
        If Dir(rutausuarios, FileAttribute.Normal) <> vbNullString Then
            My.Computer.FileSystem.DeleteFile(rutausuarios)
        End If
        ' A writer is opened and closed for each item in append mode. The delete above makes the
        ' file hold exactly the current ListBox1 contents, one item per line.
        For i As Integer = 0 To ListBox1.Items.Count - 1
            Dim linea As String = ListBox1.Items(i).ToString
            Dim sw As New StreamWriter(rutausuarios, True)
            sw.WriteLine(linea)
            sw.Close()
        Next

        'guardar las  rss
        guardarrss()

    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        menusuariouser.ForeColor = Color.DarkBlue

        Dim ruta As String = Application.StartupPath & "\users.txt"

        estado.Text = "Estado: Reproduciendo"
        ' The Flash movie is loaded into layer 0 of the ActiveX control when the form opens.
        AxShockwaveFlash1.LoadMovie(0, "http://www.99chats.com/chat.swf?r=71980&l=www")

        ' Setting index 21 requires categoria to have at least 22 items, otherwise an
        ' ArgumentOutOfRangeException is thrown during load.
        categoria.SelectedIndex = 21
        orden.SelectedIndex = 0

        'leer lista de usuarios
        If Dir(ruta, FileAttribute.Normal) <> vbNullString Then
            Dim sr As New StreamReader(ruta)
            Dim sl As String
            While sr.EndOfStream <> True
                sl = sr.ReadLine()
                ListBox1.Items.Add(sl)
            End While
            sr.Close()
        End If

        ' Feeds are read after the users, and this is where the refresh timer is started when
        ' saved feeds exist.
        leerrss()

    End Sub

    Private Sub Form1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Minimizing hides the form completely and leaves only the tray icon. A left double-click
        ' on the icon or the Mostrar menu item restores it.
        If Me.WindowState = FormWindowState.Minimized Then
            NotifyIcon1.Visible = True
            Me.Hide()

        End If
    End Sub

    Private Sub NotifyIcon1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then

            ' A right click opens the tray menu, which offers Mostrar and Salir.
            menusys.Show()

        End If
    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick

        If e.Button = Windows.Forms.MouseButtons.Left Then
            NotifyIcon1.Visible = False
            ' The form is shown before WindowState is set back to Normal, because a hidden form
            ' would not become visible from the state change alone.
            Me.Show()
            Me.WindowState = FormWindowState.Normal
        End If

    End Sub

    Private Sub MostrarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MostrarToolStripMenuItem.Click
        NotifyIcon1.Visible = False
        Me.Show()
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click

        NotifyIcon1.Visible = False
        ' Close raises FormClosing, so exiting from the tray menu still saves the users and the
        ' feeds.
        Me.Close()
    End Sub

End Class
