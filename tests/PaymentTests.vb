' Follows a payment from creation to deletion across four contexts, carrying the payment, client
' and service Ids between them. The second context checks the fields that AddPayment and this test
' set, both links, and the reverse collections on the client and the service, then changes the
' value and the type. The third confirms the change and deletes the payment. The fourth confirms
' that the row is gone and that the client's payment collection is empty while the client itself
' remains.
Imports Xunit

Public Class PaymentTests
    <Fact>
    Public Sub PaymentIsStoredWithItsClientAndServiceEditedAndDeleted()
        Dim id, clientId, serviceId As Integer
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Dim client = TestHost.AddClient(data, TestHost.AddChannel(data, "Friend"), "Paula Pay")
            Dim service = TestHost.AddSaleService(data, "Eight sessions")
            Dim payment = TestHost.AddPayment(data, client, service)
            payment.InvoiceNumber = "FT 2024/17"
            payment.Obs = "Paid at the desk"
            data.SaveChanges()
            id = payment.Id : clientId = client.Id : serviceId = service.Id
        End Using
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Dim payment = data.tbClientPayments.Single(Function(p) p.Id = id)
            ' AddPayment gives all three dates a time of day, so expecting midnight checks that
            ' only the date is kept.
            Assert.Equal(New Date(2024, 3, 1), payment.PaymentDate)
            Assert.Equal(New Date(2024, 3, 2), payment.StartBillingDate)
            Assert.Equal(New Date(2024, 4, 1), payment.ExpireDate)
            Assert.Equal(49.9D, payment.PaymentValue)
            Assert.Equal({"FT 2024/17", "Card", "Paid at the desk"}, {payment.InvoiceNumber, payment.PaymentType, payment.Obs})
            Assert.Equal(clientId, payment.tbClientItem.Id)
            Assert.Equal(serviceId, payment.tbSaleService.Id)
            ' Each reverse collection must contain only this payment, because the client and the
            ' service were created fresh for it.
            Assert.Equal({id}, payment.tbClientItem.tbClientPayments.Select(Function(p) p.Id))
            Assert.Equal({id}, payment.tbClientItem.tbClientPaymentsQuery.Select(Function(p) p.Id))
            Assert.Equal({id}, payment.tbSaleService.tbClientPayments.Select(Function(p) p.Id))
            payment.PaymentValue = 59.95D
            payment.PaymentType = "Cash"
            data.SaveChanges()
        End Using
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Dim payment = data.tbClientPayments.Single(Function(p) p.Id = id)
            Assert.Equal(59.95D, payment.PaymentValue)
            Assert.Equal("Cash", payment.PaymentType)
            payment.Delete()
            data.SaveChanges()
        End Using
        Using context = TestHost.NewContext()
            Dim data = context.DataWorkspace.ApplicationData
            Assert.False(data.tbClientPayments.Any(Function(p) p.Id = id))
            ' Deleting the payment must not remove the client: Single still finds the client, and
            ' its payment collection is empty.
            Assert.Empty(data.tbClient.Single(Function(c) c.Id = clientId).tbClientPayments)
        End Using
    End Sub
End Class
