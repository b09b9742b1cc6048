' Checks the audit stamps on a client across three contexts that share only the locals declared
' above them. The first context saves a new client and keeps its id and row version. The second
' reads the client back, checks the created stamps, then edits City and saves. The third checks
' that Created held, Modified moved forward, the modified stamps name the process user and the row
' version changed.
Imports Xunit

Public Class AuditTests
    <Fact>
    Public Sub InsertAndUpdateStampTheUserTimeAndRowVersion()
        Dim id As Integer
        Dim created As DateTimeOffset?
        Dim modified As DateTimeOffset?
        Dim rowVersion As Byte()
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Dim client = TestHost.AddClient(data, TestHost.AddChannel(data, "Poster"), "Alda Audit")
            data.SaveChanges()
            ' The context is disposed at End Using, so the id and row version are copied out here
            ' for the later contexts to compare against.
            id = client.Id : rowVersion = client.RowVersion
            Assert.NotNull(rowVersion)
        End Using
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Dim client = data.tbClient.Single(Function(c) c.Id = id)
            Assert.NotNull(client.Created)
            Assert.Equal(Environment.UserName, client.CreatedBy)
            Assert.Equal(Environment.UserName, client.CreatedByInfo.Id)
            Assert.Equal(rowVersion, client.RowVersion)
            created = client.Created : modified = client.Modified
            client.City = "Aveiro"
            data.SaveChanges()
        End Using
        Using context = TestHost.NewContext()
            Dim client = context.DataWorkspace.ApplicationData.tbClient.Single(Function(c) c.Id = id)
            Assert.Equal(created, client.Created)
            ' This strict comparison only holds if the clock has advanced between the first save
            ' and the update.
            Assert.True(client.Modified > modified)
            Assert.Equal(Environment.UserName, client.ModifiedBy)
            Assert.Equal(Environment.UserName, client.ModifiedByInfo.Id)
            Assert.NotEqual(rowVersion, client.RowVersion)
        End Using
    End Sub
End Class
