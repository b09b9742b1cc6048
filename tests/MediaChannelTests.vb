' Saves two channels and a client on one of them. A second context renames the kept channel and
' deletes the other. A third checks the deletion and the new name, and checks that the kept
' channel lists its client.
Imports Xunit

Public Class MediaChannelTests
    <Fact>
    Public Sub ChannelsAreAddedRenamedDeletedAndListTheirClients()
        Dim keptId, goneId, clientId As Integer
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Dim kept = TestHost.AddChannel(data, "Flyer")
            Dim gone = TestHost.AddChannel(data, "Billboard")
            Dim client = TestHost.AddClient(data, kept, "Rita Flyer")
            data.SaveChanges()
            keptId = kept.Id : goneId = gone.Id : clientId = client.Id
        End Using
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            data.tbMediaChannels.Single(Function(c) c.Id = keptId).MediaChannel = "Flyer 2024"
            data.tbMediaChannels.Single(Function(c) c.Id = goneId).Delete()
            data.SaveChanges()
        End Using
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Assert.False(data.tbMediaChannels.Any(Function(c) c.Id = goneId))
            Dim kept = data.tbMediaChannels.Single(Function(c) c.Id = keptId)
            Assert.Equal("Flyer 2024", kept.MediaChannel)
            ' The clients are checked through both tbClient and tbClientQuery, and each must give
            ' exactly the one client saved against this channel.
            Assert.Equal({clientId}, kept.tbClient.Select(Function(c) c.Id))
            Assert.Equal({"Rita Flyer"}, kept.tbClientQuery.Select(Function(c) c.Name))
        End Using
    End Sub
End Class
