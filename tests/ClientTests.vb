' Round-trips one client through four contexts. The first creates it with two sale services and a
' media channel and fills the optional fields. The second reads every field back and changes City
' and PreferredService. The third confirms the edit and deletes the client, and the fourth
' confirms that no row with its Id remains. Each stage opens a fresh context, so values come from
' storage rather than from an entity already in memory, and Ids pass between stages in local
' variables.
Imports Xunit

Public Class ClientTests
    <Fact>
    Public Sub ClientIsStoredWithEveryFieldEditedAndDeleted()
        Dim id, firstServiceId, secondServiceId As Integer
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Dim firstService = TestHost.AddSaleService(data, "Monthly")
            Dim secondService = TestHost.AddSaleService(data, "Quarterly")
            Dim client = TestHost.AddClient(data, TestHost.AddChannel(data, "Radio"), "Ana Silva")
            client.PhoneNumber2 = "221234567"
            client.Address = "Rua das Flores 10"
            client.BINumber = "12345678"
            client.TaxNumber = "234567890"
            client.ElectrodeGluteoSize = "L"
            client.ElectrodeLegsSize = "M"
            client.ElectrodeArmsSize = "S"
            client.Observations = "Knee injury in 2019"
            client.PreferredService = firstService
            data.SaveChanges()
            ' Ids are read after SaveChanges so that the stored values are the ones carried into
            ' the later contexts.
            id = client.Id : firstServiceId = firstService.Id : secondServiceId = secondService.Id
        End Using
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Dim client = data.tbClient.Single(Function(c) c.Id = id)
            ' The expected values mix those that AddClient sets, such as sex, city and both
            ' clothing sizes, with those set above, so one assertion covers every string column.
            Assert.Equal({"Ana Silva", "F", "ana@example.org", "912345678", "221234567", "Nurse", "Rua das Flores 10", "Porto", "12345678", "234567890", "Yes", "M", "M", "L", "M", "S", "Knee injury in 2019"},
                         {client.Name, client.Sex, client.EmailAddress, client.PhoneNumber1, client.PhoneNumber2, client.JobOrPosition, client.Address, client.City, client.BINumber, client.TaxNumber, client.HasSubscribed, client.UnderwareSize, client.VestSize, client.ElectrodeGluteoSize, client.ElectrodeLegsSize, client.ElectrodeArmsSize, client.Observations})
            Assert.Equal(CShort(165), client.Height)
            ' AddClient sets a time of day on both dates, so expecting midnight checks that only
            ' the date part is stored.
            Assert.Equal(New Date(1990, 5, 17), client.BirthDate)
            Assert.Equal(New Date(2024, 1, 8), client.ExperienceDate)
            Assert.Equal("Radio", client.tbMediaChannel.MediaChannel)
            Assert.Equal(firstServiceId, client.PreferredService.Id)
            client.City = "Braga"
            client.PreferredService = data.tbSaleServices.Single(Function(s) s.Id = secondServiceId)
            data.SaveChanges()
        End Using
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Dim client = data.tbClient.Single(Function(c) c.Id = id)
            Assert.Equal("Braga", client.City)
            Assert.Equal(secondServiceId, client.PreferredService.Id)
            client.Delete()
            data.SaveChanges()
        End Using
        Using context = TestHost.NewContext()
            Assert.False(context.DataWorkspace.ApplicationData.tbClient.Any(Function(c) c.Id = id))
        End Using
    End Sub
End Class
