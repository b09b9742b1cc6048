' Checks the by-Id lookups of eight entity sets in ApplicationData. One context creates a row in
' each set, links the payment, objective, level and evaluation to one client, saves once, and
' records each Id under a name. A second context then passes each set's _Single and
' _SingleOrDefault lookups to Check. Check compares the Id of the returned row with the saved one
' and probes a missing key and a Nothing key.
Imports Xunit

Public Class LookupTests
    <Fact>
    Public Sub EverySetLooksUpOneRowById()
        Dim ids As New Dictionary(Of String, Integer)
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Dim channel = TestHost.AddChannel(data, "Lookup channel")
            Dim service = TestHost.AddSaleService(data, "Lookup service")
            Dim client = TestHost.AddClient(data, channel, "Luis Lookup")
            Dim payment = TestHost.AddPayment(data, client, service)
            ' The objective, level and evaluation rows are attached to the same client before the
            ' single save.
            Dim objective = data.tbClientObjectives.AddNew()
            objective.Objective = "Posture"
            objective.tbClientItem = client
            Dim level = data.tbClientMihaLevels.AddNew()
            level.tbClientItem = client
            Dim evaluation = data.tbFitnessEvaluations.AddNew()
            evaluation.EvaluationDate = New Date(2024, 2, 1, 12, 0, 0)
            evaluation.tbClientItem = client
            Dim schedule = data.Schedules.AddNew()
            schedule.subject = "Lookup"
            schedule.startTime = New Date(2024, 2, 1, 12, 0, 0)
            schedule.endTime = New Date(2024, 2, 1, 13, 0, 0)
            data.SaveChanges()
            ' The keys written here must match the ones read in the second context, or the
            ' dictionary indexer throws KeyNotFoundException.
            ids = New Dictionary(Of String, Integer) From {
                {"channel", channel.Id}, {"service", service.Id}, {"client", client.Id}, {"payment", payment.Id},
                {"objective", objective.Id}, {"level", level.Id}, {"evaluation", evaluation.Id}, {"schedule", schedule.Id}}
        End Using
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            ' AddressOf binds each lookup to this context's data, and Function(e) e.Id lets Check
            ' read the Id without knowing the entity type.
            Check(AddressOf data.tbMediaChannels_Single, AddressOf data.tbMediaChannels_SingleOrDefault, ids("channel"), Function(e) e.Id)
            Check(AddressOf data.tbSaleServices_Single, AddressOf data.tbSaleServices_SingleOrDefault, ids("service"), Function(e) e.Id)
            Check(AddressOf data.tbClient_Single, AddressOf data.tbClient_SingleOrDefault, ids("client"), Function(e) e.Id)
            Check(AddressOf data.tbClientPayments_Single, AddressOf data.tbClientPayments_SingleOrDefault, ids("payment"), Function(e) e.Id)
            Check(AddressOf data.tbClientObjectives_Single, AddressOf data.tbClientObjectives_SingleOrDefault, ids("objective"), Function(e) e.Id)
            Check(AddressOf data.tbClientMihaLevels_Single, AddressOf data.tbClientMihaLevels_SingleOrDefault, ids("level"), Function(e) e.Id)
            Check(AddressOf data.tbFitnessEvaluations_Single, AddressOf data.tbFitnessEvaluations_SingleOrDefault, ids("evaluation"), Function(e) e.Id)
            Check(AddressOf data.Schedules_Single, AddressOf data.Schedules_SingleOrDefault, ids("schedule"), Function(e) e.Id)
        End Using
    End Sub

    ''' <summary>_Single gives the row and fails for a missing Id; _SingleOrDefault gives the row, or Nothing for a missing Id or Nothing.</summary>
    Private Shared Sub Check(Of T As Class)(first As Func(Of Integer?, T), firstOrNothing As Func(Of Integer?, T), id As Integer, idOf As Func(Of T, Integer))
        ' Check runs five probes. It finds the row through _Single, and passes -1 to _Single,
        ' which must raise InvalidOperationException or a subclass. It then finds the row through
        ' _SingleOrDefault and passes -1 and Nothing to it, which must both give Nothing.
        Assert.Equal(id, idOf(first(id)))
        Assert.ThrowsAny(Of InvalidOperationException)(Function() first(-1))
        Assert.Equal(id, idOf(firstOrNothing(id)))
        Assert.Null(firstOrNothing(-1))
        ' Nothing can be passed because both lookups take Integer?, and only _SingleOrDefault is
        ' probed with it.
        Assert.Null(firstOrNothing(Nothing))
    End Sub
End Class
