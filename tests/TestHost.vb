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

    ''' <summary>Adds a client with every required field, born 1990-05-17 at 14:30 (the time is to be dropped).</summary>
    Public Function AddClient(data As ApplicationData, channel As tbMediaChannel, name As String) As tbClientItem
        Dim client = data.tbClient.AddNew()
        client.Name = name
        client.Sex = "F"
        client.BirthDate = New Date(1990, 5, 17, 14, 30, 0)
        client.Height = 165
        client.EmailAddress = "ana@example.org"
        client.PhoneNumber1 = "912345678"
        client.JobOrPosition = "Nurse"
        client.City = "Porto"
        client.ExperienceDate = New Date(2024, 1, 8, 9, 0, 0)
        client.HasSubscribed = "Yes"
        client.UnderwareSize = "M"
        client.VestSize = "M"
        client.tbMediaChannel = channel
        Return client
    End Function
End Module
