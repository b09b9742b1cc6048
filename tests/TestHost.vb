Imports System.ComponentModel.Composition.Hosting
Imports Microsoft.LightSwitch.Model
Imports Microsoft.LightSwitch.Server

''' <summary>Starts the application once, as the host does, and opens contexts on it.</summary>
Public Module TestHost
    Private ReadOnly Started As New Lazy(Of IServerApplicationFactory)(
        Function()
            Dim container As New CompositionContainer(New AssemblyCatalog(GetType(Application).Assembly))
            Dim factory = container.GetExportedValue(Of IServerApplicationFactory)()
            factory.CreateApplication(New ServiceApplicationDefinition(container), Nothing)
            Return factory
        End Function)

    Public ReadOnly Property Factory As IServerApplicationFactory
        Get
            Return Started.Value
        End Get
    End Property

    Public Function NewContext() As ServerApplicationContext
        Return DirectCast(Factory.CreateContext(), ServerApplicationContext)
    End Function
End Module
