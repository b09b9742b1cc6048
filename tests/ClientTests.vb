Imports Xunit

Public Class ClientTests
    <Fact>
    Public Sub ClientIsStoredAndReadBackWithItsChannel()
        Dim id As Integer
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Dim channel = data.tbMediaChannels.AddNew()
            channel.MediaChannel = "Radio"
            Dim client = TestHost.AddClient(data, channel, "Ana Silva")
            data.SaveChanges()
            id = client.Id
        End Using
        Using context = TestHost.NewContext()
            Dim client = context.DataWorkspace.ApplicationData.tbClient_SingleOrDefault(id)
            Assert.Equal("Ana Silva", client.Name)
            Assert.Equal("F", client.Sex)
            Assert.Equal(New Date(1990, 5, 17), client.BirthDate)
            Assert.Equal(CShort(165), client.Height)
            Assert.Equal("ana@example.org", client.EmailAddress)
            Assert.Equal("Radio", client.tbMediaChannel.MediaChannel)
            Assert.NotEqual(0, client.Id)
            Assert.NotNull(client.Created)
            Assert.Equal(Environment.UserName, client.CreatedBy)
        End Using
    End Sub
End Class
