Imports SoapApis.SoapApis
Imports SoapApis.GiftCardWebService
Imports Paydiant = SoapApis.PaydiantWebService
Imports Sage = SoapApis.SagePayAPI
Imports PassBook = SoapApis.PassBookWebService

' Gift cards, card credit, passbook voucher, checkout token/update/cancel, cloud payments.
Public Class PaymentsTests

    <Fact>
    Public Sub GiftCards()
        ' The object initializer sets Url before any call is made.
        Dim w As New cGiftCardSoapRequests With {.Url = StandIn.Url("GiftCardWebService.asmx")}
        Assert.IsType(Of cPartnerCheckBalanceResult)(w.PartnerCheckBalance("K1", "L1", 2, eNumPartnerType.None, "6001", "1234", 7))
        ' The card number, PIN and clerk id are serialized next to each other in parameter order.
        Assert.Contains("<szCardNo>6001</szCardNo><szCardPin>1234</szCardPin><lClerkID>7</lClerkID>", w.GetRequestXml)
        Assert.IsType(Of cPartnerTransactionResult)(w.PartnerTransaction("K1", "L1", 2, eNumPartnerType.None, eGiftLineType.None, "6001", 12.5, "1234", 7, "GBP", "U1"))
        Assert.Contains("<szCardNo>6001</szCardNo><dValue>12.5</dValue><szCardPin>1234</szCardPin>", w.GetRequestXml)
        ' The two transaction references from the original sale travel as szTransRef1 and
        ' szTransRef2.
        Assert.IsType(Of cPartnerReverseTransactionResult)(w.PartnerReverseTransaction("K1", "L1", 2, eNumPartnerType.None, "6001", 12.5, "1234", "R1", "R2", 7, "GBP"))
        Assert.Contains("<szTransRef1>R1</szTransRef1><szTransRef2>R2</szTransRef2>", w.GetRequestXml)
        Assert.IsType(Of cWebServiceResult)(w.GiftCardProc(eNumGiftCardProcType.None, "K1", "D1", 3))
        Assert.Contains("GiftCardProcResponse", w.GetResponseXml)
    End Sub

    <Fact>
    Public Sub CreditTransaction()
        Dim w As New cMercuryPaymentsSoapRequests With {.Url = StandIn.Url("ws.asmx")}
        Dim szTran As String = "<TStream><Transaction><Invoice>1</Invoice><Amount>12.50</Amount></Transaction></TStream>"
        ' The TStream XML is passed as a plain string and comes back unchanged.
        Assert.Equal(szTran, w.CreditTransaction(szTran, "pw1"))
        ' The second argument goes out in the pw element.
        Assert.Contains("<pw>pw1</pw>", w.GetRequestXml)
    End Sub

    <Fact>
    Public Sub PassbookVoucher()
        Dim w As New cPassBookSoapRequests With {.Url = StandIn.Url("purchase.asmx")}
        Assert.IsType(Of PassBook.cVoucherResult)(w.Voucher("V1", 10.5, True, "S1", 3, 7))
        ' The proxy's voucher1 parameter travels as the element "voucher".
        Assert.Contains("<voucher>V1</voucher><amount>10.5</amount><redeem>true</redeem><storeId>S1</storeId>", w.GetRequestXml)
        Assert.Contains("VoucherResponse", w.GetResponseXml)
    End Sub

    <Fact>
    Public Sub CheckoutTokenUpdateCancel()
        Dim w As New cPaydiantSoapRequests With {.Url = StandIn.Url("PosGatewayService")}
        Assert.IsType(Of Paydiant.obtainCheckoutTokenResponse)(w.obtainCheckoutToken(New Paydiant.obtainCheckoutTokenRequest With {.merchantId = "M1", .terminalId = "T1"}))
        ' merchantId and terminalId are attributes of the request element, not child elements.
        Assert.Contains("<obtainCheckoutTokenRequest merchantId=""M1"" terminalId=""T1""", w.GetRequestXml)
        Assert.IsType(Of Paydiant.UpdateTransactionResponse)(w.UpdateTransaction(New Paydiant.UpdateTransactionRequest With {.checkoutToken = "TOK1"}))
        Assert.Contains("<UpdateTransactionRequest checkoutToken=""TOK1""", w.GetRequestXml)
        Assert.Contains("<UpdateTransactionResponse", w.GetResponseXml)
        Assert.IsType(Of Paydiant.cancelTransactionResponse)(w.cancelTransaction(New Paydiant.cancelTransactionRequest With {.checkoutToken = "TOK1"}))
        Assert.Contains("<cancelTransactionResponse", w.GetResponseXml)
    End Sub

    <Fact>
    Public Sub CloudPayments()
        Dim w As New cSagePayAPISoapRequests With {.Url = StandIn.Url("Payment.asmx")}
        ' Amounts are passed as strings, so "12.50" keeps its trailing zero in the request.
        Assert.IsType(Of cSagePayAPISoapRequests.PaymentResponse)(w.AddPayment("M1", "C1", "P1", "2026-12-15", "10:30", "CARD", "SALE", "GBP", "12.50", "POS1", "OP1", "D1", "DEV1", "RC"))
        Assert.Contains("<transactionValue>12.50</transactionValue><posReference>POS1</posReference>", w.GetRequestXml)
        ' In the request, SplitPayment differs from AddPayment by ending with paymentReference
        ' where AddPayment sends posReference.
        Assert.IsType(Of cSagePayAPISoapRequests.PaymentResponse)(w.SplitPayment("M1", "C1", "P1", "2026-12-15", "10:31", "CARD", "SALE", "GBP", "6.25", "OP1", "D1", "DEV1", "RC", "REF1"))
        Assert.Contains("<receiptData>RC</receiptData><paymentReference>REF1</paymentReference></SplitPayment>", w.GetRequestXml)
        Assert.IsType(Of cSagePayAPISoapRequests.PaymentResponse)(w.UpdatePayment("M1", "C1", "P1", "2026-12-15", "10:32", "CARD", "SALE", "GBP", "7.00", "OP1", "D1", "DEV1", "RC", "REF1"))
        Assert.Contains("UpdatePaymentResponse", w.GetResponseXml)
        ' DeletePayment takes only the identity fields, the date and time, and the payment
        ' reference.
        Assert.IsType(Of cSagePayAPISoapRequests.PaymentResponse)(w.DeletePayment("M1", "C1", "P1", "2026-12-15", "10:33", "REF1"))
        Assert.Contains("DeletePaymentResponse", w.GetResponseXml)
        ' The status call returns a different wrapper type, CheckPaymentStatusResponse.
        Assert.IsType(Of cSagePayAPISoapRequests.CheckPaymentStatusResponse)(w.PaymentStatus("M1", "C1", "P1", "REF1"))
        Assert.Contains("<paymentReference>REF1</paymentReference></PaymentStatus>", w.GetRequestXml)
        Assert.IsType(Of cSagePayAPISoapRequests.BulkCloudPaymentsResponse)(w.BulkCloudPaymentsStatus("M1", "C1", "P1", "O1", "10:00", "11:00", "1", "3"))
        Assert.Contains("BulkCloudPaymentsStatusResponse", w.GetResponseXml)
    End Sub

    ' The wrapper hands back its own classes, filled by CopyClass from the proxy's: every field must carry over.
    <Fact>
    Public Sub CopyClassFillsEveryField()
        ' Each wrapper type is checked against the proxy type of the same name.
        CheckCopy(Of cSagePayAPISoapRequests.PaymentResponse)(New Sage.PaymentResponse)
        CheckCopy(Of cSagePayAPISoapRequests.CheckPaymentStatusResponse)(New Sage.CheckPaymentStatusResponse)
        CheckCopy(Of cSagePayAPISoapRequests.BulkCloudPaymentsResponse)(New Sage.BulkCloudPaymentsResponse)
    End Sub

    ''' <summary>
    ''' Sets every property of the proxy reply to "v" followed by its name, copies it, then reads
    ''' each value back from T's property of the same name. SetValue with a string assumes every
    ''' property is a String. If T lacks a property, GetProperty returns Nothing and the read fails.
    ''' </summary>
    Private Shared Sub CheckCopy(Of T)(objReply As Object)
        Dim arrProps = objReply.GetType().GetProperties()
        For Each p In arrProps
            p.SetValue(objReply, "v" & p.Name)
        Next
        Dim objCopy As Object = cSoapApiBase.CopyClass(Of T)(objReply)
        ' Equal counts catch a property that exists on T but not on the proxy reply, which the
        ' name loop alone would miss.
        Assert.Equal(arrProps.Length, GetType(T).GetProperties().Length)
        For Each p In arrProps
            Assert.Equal("v" & p.Name, GetType(T).GetProperty(p.Name).GetValue(objCopy))
        Next
    End Sub

End Class
