<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The plug-in as the host opens it: each test starts with no recorded matches.
''' </summary>
Public Class PluginTests
    Implements IDisposable

    Public Sub New()
        IO.File.Delete(PluginSettingFile)
        Errors.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToArray
            form.Close()
        Next
        Assert.Empty(Errors)
    End Sub

    <Fact>
    Public Sub OpensTitledWithPluginName()
        Dim form As frmPlugin = Open()
        Assert.Equal(New Plugin().Name, form.Text)
    End Sub

End Class
