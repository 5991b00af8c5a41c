' The forms keep their lists in files beside the program, so the tests take turns.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ResourcesTests

    <Fact>
    Public Sub EveryResourceTheProgramReadsLoads()
        Dim resources = GetType(WindowsApplication1.My.Resources.Resources).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic)
        For Each p In resources.Where(Function(r) r.PropertyType IsNot GetType(Globalization.CultureInfo) AndAlso r.PropertyType IsNot GetType(Resources.ResourceManager))
            Assert.NotNull(p.GetValue(Nothing))
        Next
        Assert.Equal(89, resources.Length)
    End Sub

End Class
