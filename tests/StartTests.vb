Imports System.ComponentModel.Composition.Hosting
Imports Microsoft.LightSwitch
Imports Xunit

Public Class StartTests
    <Fact>
    Public Sub StartsFromItsOwnExports()
        ' This container is separate from the one TestHost builds, but reads the same assembly.
        Dim container As New CompositionContainer(New AssemblyCatalog(GetType(Application).Assembly))
        ' Reading Factory makes sure TestHost has created the application before
        ' Application.Current is checked.
        Dim app = TestHost.Factory
        Dim moduleFactory = container.GetExportedValue(Of IModuleFactory)()
        Assert.NotNull(Application.Current)
        Assert.Same(Application.Current, moduleFactory.GetModule(Nothing))
        Using context = TestHost.NewContext()
            ' Opening a context makes it the current server context.
            Assert.Same(context, ServerApplicationContext.Current)
            Assert.IsType(Of DataWorkspace)(context.DataWorkspace)
        End Using
    End Sub
End Class
