''' <summary>
''' Checks the followed-posts tab of principal. Follow fills in a post address and a title and
''' presses the add button, and Tree flattens the TreeView into one string, so a whole tree can be
''' compared at once. The constructor replaces the comment data file named by FORO_DATA with three
''' comments on two topics. Dispose writes the saved content back and deletes the three list files
''' beside the program, so every test starts from the same comments with no followed posts. Between
''' clicks, tests append lines to the data file to add new comments or malformed XML.
''' </summary>
Public Class FollowedPostsTests
    Implements IDisposable

    ' The forum stand-in reads its comments from this file on each request.
    Private ReadOnly data As String = Environment.GetEnvironmentVariable("FORO_DATA")
    ''' <summary>
    ''' This is read in the field initializer, which runs before the constructor overwrites the
    ''' file, so Dispose can restore what was there.
    ''' </summary>
    Private ReadOnly saved As String = IO.File.ReadAllText(data)

    Public Sub New()
        ' Each line is an id, a tab and a comment. The ids match the rule in the add handler:
        ' "topic=987" ends in "=987", which becomes 0987, and "1234" stays 1234.
        IO.File.WriteAllText(data, "0987" & vbTab & "Buen aporte" & vbLf & "0987" & vbTab & "Gracias" & vbLf & "1234" & vbTab & "Muy bueno" & vbLf)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.WriteAllText(data, saved)
        ' These files hold the followed posts that a new principal loads at start, so leaving them
        ' would make the next test begin with posts already in the tree.
        For Each file In {"linkrss.txt", "titulo.txt", "link.txt"}
            IO.File.Delete(IO.Path.Combine(Application.StartupPath, file))
        Next
    End Sub

    Private Shared Sub Follow(ByVal form As principal, ByVal post As String, ByVal title As String)
        ' Button.PerformClick does nothing unless the button can be selected, and that needs its
        ' tab page to be the one shown.
        form.TabControl1.SelectedTab = form.TabPage4
        form.postagregar.Text = post
        form.tituloagregar.Text = title
        form.Button9.PerformClick()
    End Sub

    ' The tree as "title: comment, comment | title: ...".
    Private Shared Function Tree(ByVal form As principal) As String
        ' For example, two followed posts give "Primero: Buen aporte, Gracias | Segundo: Muy
        ' bueno", and a title with no comments gives "Primero: " with nothing after the colon.
        Return String.Join(" | ", form.TreeView1.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text & ": " & String.Join(", ", n.Nodes.Cast(Of TreeNode).Select(Function(c) c.Text))))
    End Function

    <Fact>
    Public Sub FollowedPostsShowTheirComments()
        Using form As New principal()
            form.Show()
            ' An empty title is refused, so the tree stays empty and the timer stays off until a
            ' feed loads.
            Follow(form, "http://foro.example/index.php?topic=987", "")
            Assert.Equal(0, form.TreeView1.Nodes.Count)
            Assert.False(form.Timer1.Enabled)
            Follow(form, "http://foro.example/index.php?topic=987", "Primero")
            Follow(form, "http://foro.example/index.php?topic=1234", "Segundo")
            Assert.Equal("Primero: Buen aporte, Gracias | Segundo: Muy bueno", Tree(form))
            Assert.True(form.Timer1.Enabled And form.PictureBox35.Enabled)
            ' A feed with malformed XML (a control character) adds nothing and keeps the fields.
            IO.File.AppendAllText(data, "4321" & vbTab & "Roto" & ChrW(1) & vbLf)
            Follow(form, "http://foro.example/index.php?topic=4321", "Tercero")
            Assert.Equal("Primero: Buen aporte, Gracias | Segundo: Muy bueno", Tree(form))
            ' The title is still there because the failed load leaves the handler before the
            ' fields are cleared.
            Assert.Equal("Tercero", form.tituloagregar.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PictureAndTimerReloadTheFeeds()
        Using form As New principal()
            form.Show()
            Follow(form, "http://foro.example/index.php?topic=1234", "Post")
            IO.File.AppendAllText(data, "1234" & vbTab & "Nuevo" & vbLf)
            ' The picture reloads every followed feed from the data file, so the comment appended
            ' above now appears under the same title.
            ClickOn(form.PictureBox35)
            Assert.Equal("Post: Muy bueno, Nuevo", Tree(form))
            IO.File.AppendAllText(data, "1234" & vbTab & "Otro" & vbLf)
            ' Timer has no public way to raise Tick, so its protected OnTick is called by
            ' reflection; this runs the same handler as a real tick without waiting for the
            ' interval.
            GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form.Timer1, {EventArgs.Empty})
            Assert.Equal("Post: Muy bueno, Nuevo, Otro", Tree(form))
        End Using
    End Sub

    <Fact>
    Public Sub FollowedPostsComeBackAtTheNextStart()
        Using form As New principal()
            form.Show()
            Follow(form, "http://foro.example/index.php?topic=987", "Primero")
            Follow(form, "http://foro.example/index.php?topic=1234", "Segundo")
            ' The first form is closed, and the second principal has to rebuild both titles and
            ' their comments from what was kept.
            form.Close()
        End Using
        Using form As New principal()
            form.Show()
            Assert.Equal("Primero: Buen aporte, Gracias | Segundo: Muy bueno", Tree(form))
            Assert.True(form.Timer1.Enabled And form.PictureBox35.Enabled)
        End Using
        ' A stored feed with malformed XML keeps its title alone; the others still load.
        IO.File.AppendAllText(data, "0987" & vbTab & "Roto" & ChrW(1) & vbLf)
        Using form As New principal()
            form.Show()
            ' The malformed line under 0987 makes that feed fail to parse at start, so "Primero"
            ' gets no children; "Segundo" still loads, and the timer and picture are enabled
            ' anyway.
            Assert.Equal("Primero:  | Segundo: Muy bueno", Tree(form))
            Assert.True(form.Timer1.Enabled And form.PictureBox35.Enabled)
        End Using
    End Sub

End Class
