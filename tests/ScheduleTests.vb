Imports Xunit

''' <summary>
''' Each phase runs in its own context, so the edit and the checks work on rows read back from
''' storage rather than on entities still held in memory.
''' </summary>
Public Class ScheduleTests
    <Fact>
    Public Sub SchedulesKeepTheirTimesWhenAddedEditedAndDeleted()
        ' The ids are kept outside the first context so later contexts can find the same two rows.
        Dim keptId, goneId As Integer
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Dim kept = data.Schedules.AddNew()
            kept.subject = "Miha session"
            kept.startTime = New Date(2024, 6, 3, 9, 30, 0)
            kept.endTime = New Date(2024, 6, 3, 10, 0, 0)
            Dim gone = data.Schedules.AddNew()
            gone.subject = "Evaluation"
            gone.startTime = New Date(2024, 6, 4, 17, 0, 0)
            gone.endTime = New Date(2024, 6, 4, 17, 45, 0)
            gone.allDay = False
            data.SaveChanges()
            ' Both ids are read only after SaveChanges has stored the rows.
            keptId = kept.Id : goneId = gone.Id
        End Using
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Dim kept = data.Schedules.Single(Function(s) s.Id = keptId)
            kept.endTime = New Date(2024, 6, 3, 10, 20, 0)
            kept.recurrence = True
            kept.recurrenceRule = "FREQ=WEEKLY;BYDAY=MO"
            ' The edit and the delete go out together in one SaveChanges call.
            data.Schedules.Single(Function(s) s.Id = goneId).Delete()
            data.SaveChanges()
        End Using
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Assert.False(data.Schedules.Any(Function(s) s.Id = goneId))
            Dim kept = data.Schedules.Single(Function(s) s.Id = keptId)
            Assert.Equal("Miha session", kept.subject)
            ' The start time keeps its time of day (9:30) although only the end time was moved,
            ' from 10:00 to 10:20.
            Assert.Equal(New Date(2024, 6, 3, 9, 30, 0), kept.startTime)
            Assert.Equal(New Date(2024, 6, 3, 10, 20, 0), kept.endTime)
            Assert.True(kept.recurrence)
            Assert.Equal("FREQ=WEEKLY;BYDAY=MO", kept.recurrenceRule)
        End Using
    End Sub
End Class
