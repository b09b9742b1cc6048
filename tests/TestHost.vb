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

    ''' <summary>Adds a media channel.</summary>
    Public Function AddChannel(data As ApplicationData, name As String) As tbMediaChannel
        Dim channel = data.tbMediaChannels.AddNew()
        channel.MediaChannel = name
        Return channel
    End Function

    ''' <summary>Adds an active sale service with every required field and no Cost.</summary>
    Public Function AddSaleService(data As ApplicationData, name As String) As tbSaleService
        Dim service = data.tbSaleServices.AddNew()
        service.Name = name
        service.Type = "Pack"
        service.PVP = 30D
        service.ValidationPeriod = 30
        service.SessionsNumber = 4D
        service.IsActive = True
        Return service
    End Function

    ''' <summary>Adds a payment of 49.90 by a client for a sale service, dated in March 2024 at times of day (to be dropped).</summary>
    Public Function AddPayment(data As ApplicationData, client As tbClientItem, service As tbSaleService) As tbClientPayment
        Dim payment = data.tbClientPayments.AddNew()
        payment.tbClientItem = client
        payment.tbSaleService = service
        payment.PaymentDate = New Date(2024, 3, 1, 10, 15, 0)
        payment.StartBillingDate = New Date(2024, 3, 2, 8, 0, 0)
        payment.ExpireDate = New Date(2024, 4, 1, 23, 59, 59)
        payment.PaymentValue = 49.9D
        payment.PaymentType = "Card"
        Return payment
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
