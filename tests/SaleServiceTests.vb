' Saves a service with a Cost, a service without one, a client that prefers the first, and a
' payment for it. The next context checks Cost, edits PVP and IsActive, and deletes the second
' service. The last context confirms these changes and checks that the first service lists the
' payment and the client in both collection and query forms.
Imports Xunit

Public Class SaleServiceTests
    <Fact>
    Public Sub ServicesAreAddedEditedDeletedAndListTheirPaymentsAndClients()
        Dim costedId, plainId, clientId, paymentId As Integer
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Dim costed = TestHost.AddSaleService(data, "Ten sessions")
            costed.Cost = 12.5D
            Dim plain = TestHost.AddSaleService(data, "Trial")
            Dim client = TestHost.AddClient(data, TestHost.AddChannel(data, "Website"), "Sara Service")
            client.PreferredService = costed
            Dim payment = TestHost.AddPayment(data, client, costed)
            data.SaveChanges()
            costedId = costed.Id : plainId = plain.Id : clientId = client.Id : paymentId = payment.Id
        End Using
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Dim costed = data.tbSaleServices.Single(Function(s) s.Id = costedId)
            Dim plain = data.tbSaleServices.Single(Function(s) s.Id = plainId)
            Assert.Equal(12.5D, costed.Cost)
            ' AddSaleService leaves Cost unset, so it must read back as Nothing rather than zero.
            Assert.Null(plain.Cost)
            costed.PVP = 35.75D
            costed.IsActive = False
            ' In this test the trial service has no payments and no clients referring to it, so
            ' its delete leaves no dependent rows.
            plain.Delete()
            data.SaveChanges()
        End Using
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Assert.False(data.tbSaleServices.Any(Function(s) s.Id = plainId))
            Dim costed = data.tbSaleServices.Single(Function(s) s.Id = costedId)
            Assert.Equal(35.75D, costed.PVP)
            Assert.False(costed.IsActive)
            Assert.Equal({paymentId}, costed.tbClientPayments.Select(Function(p) p.Id))
            Assert.Equal({paymentId}, costed.tbClientPaymentsQuery.Select(Function(p) p.Id))
            Assert.Equal({clientId}, costed.tbClient.Select(Function(c) c.Id))
            Assert.Equal({clientId}, costed.tbClientQuery.Select(Function(c) c.Id))
        End Using
    End Sub
End Class
