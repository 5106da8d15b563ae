<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class SmokeTests
    <Fact>
    Public Sub ModuleLoads()
        Assert.Equal("root", Global.CalteLor.mod01.GSroot)
    End Sub
End Class
