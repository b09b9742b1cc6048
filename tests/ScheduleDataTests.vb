' Tests the ScheduleData source against a separate ScheduleService process. xUnit creates
' ScheduleServiceFixture once for the class. The fixture picks a free loopback port, starts the
' service under mono on that port, waits for its first output line, and rewrites the ScheduleData
' connection string to the service root; Dispose kills the process. Each test saves schedules
' through AddSchedule and reads them back in fresh contexts. The deletion test also calls the
' service URL directly.
Imports System.Configuration
Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports Xunit

''' <summary>Starts the ScheduleService on a free loopback port and points the ScheduleData connection string at it.</summary>
Public NotInheritable Class ScheduleServiceFixture
    Implements IDisposable

    Public ReadOnly Root As String
    Private ReadOnly _service As Process

    Public Sub New()
        ' Port 0 lets the system choose a free port, and the listener is stopped at once so that
        ' the service can bind the same number.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Root = "http://127.0.0.1:" & port & "/ApplicationData.svc/"
        _service = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ScheduleService.exe") & """ " & port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Blocks until the service prints its first line, so no request is sent before that point;
        ' standard output must be redirected for this read to work.
        _service.StandardOutput.ReadLine()
        ' The settings are read-only once loaded: lift that flag to point ScheduleData at this service.
        Dim setting = ConfigurationManager.ConnectionStrings("ScheduleData")
        ' Picks the first non-public Boolean instance field of ConfigurationElement whose name
        ' contains readonly; First throws if there is no such field, which fails the fixture.
        Dim readOnlyFlag = GetType(ConfigurationElement).GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).First(Function(f) f.FieldType Is GetType(Boolean) AndAlso f.Name.ToLowerInvariant().Contains("readonly"))
        readOnlyFlag.SetValue(setting, False)
        ' The root ends with a slash so that entity paths such as Schedules(id) can be appended,
        ' as the deletion test does.
        setting.ConnectionString = "Data Source=" & Root
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _service.Kill()
    End Sub
End Class

Public Class ScheduleDataTests
    Implements IClassFixture(Of ScheduleServiceFixture)

    Private ReadOnly _service As ScheduleServiceFixture

    Public Sub New(service As ScheduleServiceFixture)
        ' xUnit passes in the shared fixture, and only the deletion test uses its Root.
        _service = service
    End Sub

    ''' <summary>
    ''' Every schedule gets a 45-minute span, a weekly recurrence and allDay set to False, so tests
    ''' vary only the subject and the start; for example, a start at 18:15 ends at 19:00.
    ''' </summary>
    Private Shared Function AddSchedule(data As ScheduleData, subject As String, start As Date) As Schedule1
        Dim schedule = data.Schedules.AddNew()
        schedule.subject = subject
        schedule.startTime = start
        schedule.endTime = start.AddMinutes(45)
        schedule.allDay = False
        schedule.recurrence = True
        schedule.recurrenceRule = "FREQ=WEEKLY"
        Return schedule
    End Function

    <Fact>
    Public Sub AddedSchedulesTakeTheServiceValuesAndAreListed()
        Dim first, second As Schedule1
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ScheduleData
            first = AddSchedule(data, "Pilates", New Date(2026, 3, 2, 9, 30, 0))
            second = AddSchedule(data, "Spinning", New Date(2026, 3, 2, 18, 15, 0))
            data.SaveChanges()
            ' AddSchedule sets none of Id, RowVersion, Created or CreatedBy, yet all must be
            ' filled after the save, and CreatedBy must equal the process user name.
            Assert.NotEqual(0, first.Id)
            Assert.NotEqual(first.Id, second.Id)
            Assert.NotNull(first.RowVersion)
            Assert.NotNull(second.Created)
            Assert.Equal(Environment.UserName, second.CreatedBy)
        End Using
        Using context = TestHost.NewContext()
            ' Only the two new Ids are listed because the service can hold schedules from other
            ' tests; ordering by Id fixes the positions that the assertions index.
            Dim listed = context.DataWorkspace.ScheduleData.Schedules.Where(Function(s) s.Id = first.Id OrElse s.Id = second.Id).OrderBy(Function(s) s.Id).ToList()
            Assert.Equal({"Pilates", "Spinning"}, listed.Select(Function(s) s.subject))
            Assert.Equal(New Date(2026, 3, 2, 18, 15, 0), listed(1).startTime)
            Assert.Equal(New Date(2026, 3, 2, 19, 0, 0), listed(1).endTime)
            Assert.Equal(True, listed(0).recurrence)
            Assert.Equal("FREQ=WEEKLY", listed(0).recurrenceRule)
        End Using
    End Sub

    <Fact>
    Public Sub EditedSubjectIsStoredWithANewRowVersion()
        Dim id As Integer, version As Byte()
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ScheduleData
            Dim schedule = AddSchedule(data, "Yoga", New Date(2026, 4, 6, 7, 0, 0))
            data.SaveChanges()
            id = schedule.Id
            version = schedule.RowVersion
        End Using
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ScheduleData
            data.Schedules_Single(id).subject = "Power Yoga"
            data.SaveChanges()
        End Using
        Using context = TestHost.NewContext()
            Dim schedule = context.DataWorkspace.ScheduleData.Schedules_Single(id)
            Assert.Equal("Power Yoga", schedule.subject)
            ' RowVersion is a byte array, so NotEqual compares its contents, and the edit must
            ' have changed it.
            Assert.NotEqual(version, schedule.RowVersion)
        End Using
    End Sub

    <Fact>
    Public Sub DeletedScheduleIsGoneFromTheSetAndTheService()
        Dim kept, deleted As Integer
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ScheduleData
            Dim keep = AddSchedule(data, "Boxing", New Date(2026, 5, 4, 20, 0, 0))
            Dim drop = AddSchedule(data, "Zumba", New Date(2026, 5, 5, 20, 0, 0))
            data.SaveChanges()
            kept = keep.Id
            deleted = drop.Id
        End Using
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ScheduleData
            data.Schedules_Single(deleted).Delete()
            data.SaveChanges()
        End Using
        Using context = TestHost.NewContext()
            Dim ids = context.DataWorkspace.ScheduleData.Schedules.Select(Function(s) s.Id).ToList()
            Assert.Contains(kept, ids)
            Assert.DoesNotContain(deleted, ids)
        End Using
        ' The service is queried directly by URL. A 404 response makes GetResponse throw
        ' WebException, whose Response carries the status checked next.
        Dim missing = Assert.Throws(Of WebException)(Sub() WebRequest.Create(_service.Root & "Schedules(" & deleted & ")").GetResponse())
        Assert.Equal(HttpStatusCode.NotFound, CType(missing.Response, HttpWebResponse).StatusCode)
    End Sub

    <Fact>
    Public Sub LookUpsFindTheScheduleOfAnIdOrNothing()
        Dim id As Integer
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ScheduleData
            Dim schedule = AddSchedule(data, "Stretching", New Date(2026, 6, 1, 12, 0, 0))
            data.SaveChanges()
            id = schedule.Id
        End Using
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ScheduleData
            Assert.Equal("Stretching", data.Schedules_Single(id).subject)
            Assert.Equal("Stretching", data.Schedules_SingleOrDefault(id).subject)
            ' id + 1000 is expected to match no schedule, and both lookups must then give Nothing
            ' rather than throw.
            Assert.Null(data.Schedules_Single(id + 1000))
            Assert.Null(data.Schedules_SingleOrDefault(id + 1000))
            Assert.Null(data.Schedules_SingleOrDefault(Nothing))
        End Using
    End Sub
    <Fact>
    Public Sub ServiceRefusesAStaleEditAndAMissingSubject()
        Dim id As Integer
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ScheduleData
            Dim schedule = AddSchedule(data, "Aerobics", New Date(2026, 7, 1, 10, 0, 0))
            data.SaveChanges()
            id = schedule.Id
        End Using
        Using stale = TestHost.NewContext()
            Dim staleSchedule = stale.DataWorkspace.ScheduleData.Schedules_Single(id)
            Using fresh = TestHost.NewContext()
                fresh.DataWorkspace.ScheduleData.Schedules_Single(id).subject = "Aerobics (fresh)"
                fresh.DataWorkspace.ScheduleData.SaveChanges()
            End Using
            staleSchedule.subject = "Aerobics (stale)"
            ' The stale context still holds the version it read before the fresh save, so the
            ' service refuses the update, and the error text must contain HTTP status 412,
            ' Precondition Failed.
            Assert.Contains("412", Assert.ThrowsAny(Of Exception)(Sub() stale.DataWorkspace.ScheduleData.SaveChanges()).Message)
        End Using
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ScheduleData
            Assert.Equal("Aerobics (fresh)", data.Schedules_Single(id).subject)
            AddSchedule(data, Nothing, New Date(2026, 7, 2, 10, 0, 0))
            ' After the earlier row is confirmed unchanged, a schedule without a subject must be
            ' refused, with HTTP status 400, Bad Request, in the error text.
            Assert.Contains("400", Assert.ThrowsAny(Of Exception)(Sub() data.SaveChanges()).Message)
        End Using
    End Sub
End Class
