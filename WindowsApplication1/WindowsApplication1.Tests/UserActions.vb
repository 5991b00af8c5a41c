' What a user does that the tests do the same way in every form.
Module UserActions

    ' Clicks a control that has no PerformClick, such as a PictureBox.
    Sub ClickOn(c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ' Answers the next modal window (an InputBox or a file dialog): types text into its TextBox,
    ' if it has one, and accepts it; with Nothing it closes the window instead.
    Sub Answer(text As String)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(w) w.Modal)
                               If box Is Nothing Then Return
                               t.Dispose()
                               If text Is Nothing Then box.Close() : Return
                               For Each c In box.Controls.OfType(Of TextBox)()
                                   c.Text = text
                               Next
                               box.AcceptButton.PerformClick()
                           End Sub
        t.Start()
    End Sub

End Module
