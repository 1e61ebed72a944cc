' Calls the voucher wrapper against a SOAP endpoint (the stand-in stubs/SoapHost) and prints the
' result and the request and response XML. Usage: VoucherExample <url>
Module Program

    Sub Main(args() As String)
        Dim objVouchers As New SoapApis.SoapApis.cPosLinkVoucherSoapRequests
        objVouchers.Url = If(args.Length > 0, args(0), "http://127.0.0.1:18080/PosLinkVoucherWebService.asmx")
        objVouchers.AuthHeader = New SoapApis.SoapApis.cSoapApiBase With {.UserName = "user", .Password = "pass"}.MakeAuthHeader()

        Dim objResult = objVouchers.OnUseVoucher("KEY1", "V-1001", 55, 15, 12, 2026, 10, 30, True, False)
        Console.WriteLine("OnUseVoucher result: " & If(objResult Is Nothing, "(none)", objResult.GetType().Name))
        Console.WriteLine("Request XML:")
        Console.WriteLine(objVouchers.GetRequestXml)
        Console.WriteLine("Response XML:")
        Console.WriteLine(objVouchers.GetResponseXml)
        objVouchers.Dispose()
    End Sub

End Module
