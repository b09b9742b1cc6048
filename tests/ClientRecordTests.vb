' Each test saves a client and its related rows in one context, then reads the client back by id
' in a new context. The rows are checked through the client's navigation collection and, in the
' first and last tests, also through its matching Query property. Channels are added alongside
' clients, and each test uses a channel and client name of its own.
Imports Xunit

''' <summary>What is recorded about a client: objectives, Miha levels and fitness evaluations.</summary>
Public Class ClientRecordTests
    <Fact>
    Public Sub ObjectivesAreListedByTheirClient()
        Dim clientId As Integer
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Dim client = TestHost.AddClient(data, TestHost.AddChannel(data, "Gym door"), "Olga Goals")
            For Each goal In {"Lose 5 kg", "Run 10 km"}
                Dim objective = data.tbClientObjectives.AddNew()
                objective.Objective = goal
                objective.tbClientItem = client
            Next
            data.SaveChanges()
            clientId = client.Id
        End Using
        Using context = TestHost.NewContext()
            Dim client = context.DataWorkspace.ApplicationData.tbClient.Single(Function(c) c.Id = clientId)
            ' Both the collection and its Query form must yield the same two objectives. Sorting
            ' first means the assert does not depend on the order the rows come back in.
            Assert.Equal({"Lose 5 kg", "Run 10 km"}, client.tbClientObjectivesCollection.Select(Function(o) o.Objective).OrderBy(Function(o) o))
            Assert.Equal({"Lose 5 kg", "Run 10 km"}, client.tbClientObjectivesCollectionQuery.Select(Function(o) o.Objective).OrderBy(Function(o) o))
        End Using
    End Sub

    <Fact>
    Public Sub MihaLevelIsListedByItsClientWithItsValues()
        Dim clientId As Integer
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Dim client = TestHost.AddClient(data, TestHost.AddChannel(data, "Magazine"), "Mia Levels")
            Dim level = data.tbClientMihaLevels.AddNew()
            level.tbClientItem = client
            level.Legs = 1 : level.Glutes = 2 : level.LowBack = 3 : level.Trapezium = 4
            level.Dorsal = 5 : level.Abdominal = 6 : level.Chest = 7 : level.Arms = 8
            ' Channel10 is set while Channel9 is left alone, so the read-back can tell an unset
            ' nullable Short, checked as Nothing below, from one that was stored.
            level.Channel10 = 10
            data.SaveChanges()
            clientId = client.Id
        End Using
        Using context = TestHost.NewContext()
            Dim client = context.DataWorkspace.ApplicationData.tbClient.Single(Function(c) c.Id = clientId)
            Dim level = Assert.Single(client.tbClientMihaLevelsCollection)
            ' The Of Short type argument makes the Integer literals compare as Short values
            ' against the eight stored levels, in the order they were set.
            Assert.Equal(Of Short)({1, 2, 3, 4, 5, 6, 7, 8}, {level.Legs, level.Glutes, level.LowBack, level.Trapezium, level.Dorsal, level.Abdominal, level.Chest, level.Arms})
            Assert.Null(level.Channel9)
            Assert.Equal(CShort(10), level.Channel10)
        End Using
    End Sub

    <Fact>
    Public Sub FitnessEvaluationKeepsItsTimeAndIsListedByItsClient()
        Dim clientId As Integer
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Dim client = TestHost.AddClient(data, TestHost.AddChannel(data, "Newspaper"), "Fabio Fit")
            Dim evaluation = data.tbFitnessEvaluations.AddNew()
            evaluation.tbClientItem = client
            ' The time is built with Kind Local. The asserts below expect the same wall-clock
            ' value, 18:45 on 5 March 2024, read back with Kind Unspecified, so the kind is not
            ' kept on the round trip.
            evaluation.EvaluationDate = New Date(2024, 3, 5, 18, 45, 0, DateTimeKind.Local)
            evaluation.Weight = 72
            evaluation.Waist = 81
            data.SaveChanges()
            clientId = client.Id
        End Using
        Using context = TestHost.NewContext()
            Dim client = context.DataWorkspace.ApplicationData.tbClient.Single(Function(c) c.Id = clientId)
            Dim evaluation = Assert.Single(client.tbFitnessEvaluations)
            ' Date equality compares ticks and ignores Kind, so this line alone would also pass
            ' for a Local value. The next line is what checks the kind.
            Assert.Equal(New Date(2024, 3, 5, 18, 45, 0), evaluation.EvaluationDate)
            Assert.Equal(DateTimeKind.Unspecified, evaluation.EvaluationDate.Kind)
            Assert.Equal(CShort(72), evaluation.Weight)
            Assert.Equal(CShort(81), evaluation.Waist)
            ' Chest and FatMassPercentage were never set, so they must read back as Nothing rather
            ' than zero.
            Assert.Null(evaluation.Chest)
            Assert.Null(evaluation.FatMassPercentage)
            ' The Query form must return exactly one evaluation, and it must be the same row the
            ' collection returned.
            Assert.Equal(evaluation.Id, Assert.Single(client.tbFitnessEvaluationsQuery).Id)
        End Using
    End Sub
End Class
