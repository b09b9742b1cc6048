' Covers what SaveChanges refuses and what later contexts see. The first test checks that a client
' without a Name or without a media channel is rejected with a message that names the field. It
' also checks that nothing from the failed saves is stored, and that deleting a channel still
' referenced by a client fails. The second shows that two contexts loaded before another context's
' save both hit OptimisticConcurrencyException, one by editing and one by deleting. The third
' shows that pending edits and additions in one context are invisible to another context until
' saved.
Imports System.Data.Entity.Core
Imports Xunit

''' <summary>The rules every save rests on: required fields, concurrency, and what a new context sees.</summary>
Public Class SaveRuleTests
    <Fact>
    Public Sub SaveThatLeavesARequiredFieldEmptyIsRefusedAndStoresNothing()
        ' A fresh GUID gives names that are unlikely to clash with rows from other tests or runs,
        ' so the Any checks below see only this test's rows.
        Dim unique = Guid.NewGuid().ToString()
        Dim channelId, clientId As Integer
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            TestHost.AddClient(data, TestHost.AddChannel(data, unique), Nothing)
            ' The channel added along with the nameless client must not be stored either, because
            ' the failed save keeps nothing. The Any check in the third context confirms this.
            Assert.Contains("Name", Assert.ThrowsAny(Of Exception)(Sub() data.SaveChanges()).Message)
        End Using
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            TestHost.AddClient(data, Nothing, unique)
            Assert.Contains("tbMediaChannel", Assert.ThrowsAny(Of Exception)(Sub() data.SaveChanges()).Message)
        End Using
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Assert.False(data.tbMediaChannels.Any(Function(c) c.MediaChannel = unique))
            Assert.False(data.tbClient.Any(Function(c) c.Name = unique))
            Dim client = TestHost.AddClient(data, TestHost.AddChannel(data, "Still required"), "Rui Required")
            data.SaveChanges()
            channelId = client.tbMediaChannel.Id : clientId = client.Id
        End Using
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            ' The client saved above still references this channel, so the delete must fail and
            ' leave the link intact, which the next context checks.
            data.tbMediaChannels_Single(channelId).Delete()
            Assert.Contains("tbMediaChannel", Assert.ThrowsAny(Of Exception)(Sub() data.SaveChanges()).Message)
        End Using
        Using context = TestHost.NewContext()
            Assert.Equal(channelId, context.DataWorkspace.ApplicationData.tbClient_Single(clientId).tbMediaChannel.Id)
        End Using
    End Sub

    <Fact>
    Public Sub SaveOverAStaleRowVersionIsRefused()
        Dim id As Integer
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Dim channel = TestHost.AddChannel(data, "Leaflet")
            data.SaveChanges()
            id = channel.Id
        End Using
        ' Both contexts load the row before the fresh context saves, so each holds the older row
        ' version.
        Using stale = TestHost.NewContext(), staleToDelete = TestHost.NewContext()
            Dim staleChannel = stale.DataWorkspace.ApplicationData.tbMediaChannels_Single(id)
            Dim channelToDelete = staleToDelete.DataWorkspace.ApplicationData.tbMediaChannels_Single(id)
            Using fresh = TestHost.NewContext()
                fresh.DataWorkspace.ApplicationData.tbMediaChannels_Single(id).MediaChannel = "Leaflet (fresh)"
                fresh.DataWorkspace.ApplicationData.SaveChanges()
            End Using
            staleChannel.MediaChannel = "Leaflet (stale)"
            Assert.ThrowsAny(Of OptimisticConcurrencyException)(Sub() stale.DataWorkspace.ApplicationData.SaveChanges())
            ' A delete is checked against the stored version just as an edit is.
            channelToDelete.Delete()
            Assert.ThrowsAny(Of OptimisticConcurrencyException)(Sub() staleToDelete.DataWorkspace.ApplicationData.SaveChanges())
        End Using
        Using context = TestHost.NewContext()
            Assert.Equal("Leaflet (fresh)", context.DataWorkspace.ApplicationData.tbMediaChannels_Single(id).MediaChannel)
        End Using
    End Sub

    <Fact>
    Public Sub OnlySavedChangesAreSeenByANewContext()
        Dim id As Integer
        Dim addedName = "Unsaved " & Guid.NewGuid().ToString()
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Dim channel = TestHost.AddChannel(data, "Podcast")
            data.SaveChanges()
            id = channel.Id
        End Using
        Using writer = TestHost.NewContext()
            Dim data = writer.DataWorkspace.ApplicationData
            ' Neither the rename nor the added channel is saved until after the reader has looked.
            data.tbMediaChannels_Single(id).MediaChannel = "Podcast (renamed)"
            TestHost.AddChannel(data, addedName)
            Using reader = TestHost.NewContext()
                Dim seen = reader.DataWorkspace.ApplicationData
                Assert.Equal("Podcast", seen.tbMediaChannels_Single(id).MediaChannel)
                Assert.False(seen.tbMediaChannels.Any(Function(c) c.MediaChannel = addedName))
            End Using
            data.SaveChanges()
        End Using
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Assert.Equal("Podcast (renamed)", data.tbMediaChannels_Single(id).MediaChannel)
            Assert.True(data.tbMediaChannels.Any(Function(c) c.MediaChannel = addedName))
        End Using
    End Sub
End Class
