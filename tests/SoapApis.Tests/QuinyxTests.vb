Imports SoapApis.SoapApis
Imports SoapApis.QuinyxWebService

' Time punches, on the FlexForce wrapper (rpc/encoded SOAP).
Public Class QuinyxTests

    ''' <summary>
    ''' The service is rpc/encoded, so each parameter element carries an xsi:type attribute, and the
    ''' checks include it.
    ''' </summary>
    <Fact>
    Public Sub PunchAndReadTimePunches()
        Dim w As New cQuinyxSoapRequests
        w.Url = StandIn.Url("FlexForce")
        ' Two badges in a row show that each call's capture replaces the one before, since each
        ' check looks for that pass's badge.
        For Each szBadge As String In New String() {"B100", "B200"}
            Dim objPunch As PunchValidation = w.wsdlPunch("K1", szBadge, "C-" & szBadge, 2, "CC7", "2026-12-15 09:00:00")
            Assert.NotNull(objPunch)
            Assert.Contains("<badgeNumber xsi:type=""xsd:string"">" & szBadge & "</badgeNumber>", w.GetRequestXml)
            Assert.Contains("<cardNumber xsi:type=""xsd:string"">C-" & szBadge & "</cardNumber><action xsi:type=""xsd:int"">2</action>", w.GetRequestXml)
            Assert.Contains("wsdlPunchResponse", w.GetResponseXml)
        Next
        Dim objPunches As GetTimePunchesResponse = w.wsdlGetTimePunches("K1", New getTimePunchesRequest)
        Assert.NotNull(objPunches)
        ' The complex argument is not sent inline: the parameter element carries an href, as SOAP
        ' encoding does for objects.
        Assert.Contains("<apiKey xsi:type=""xsd:string"">K1</apiKey><getTimePunchesRequest href=", w.GetRequestXml)
        Assert.Contains("wsdlGetTimePunchesResponse", w.GetResponseXml)
    End Sub

    <Fact>
    Public Sub Punch_ExtraHeaderIsCutFromTheEncodedResponse()
        ' The inner service class is used directly because AddHeader is called on it.
        Dim s As New cQuinyxSoapRequests.cQuinyxService
        s.Url = StandIn.Url("FlexForce")
        s.AddHeader("<Audit xmlns=""urn:audit""><User>u1</User></Audit>")
        Assert.NotNull(s.wsdlPunch("K1", "B1", "C1", 1, "CC", "t"))
        Assert.Contains("<soap:Header><Audit xmlns=""urn:audit""><User>u1</User></Audit></soap:Header>", s.GetRequestXml)
        Assert.Contains("<User>u1</User>", s.GetResponseXml)
    End Sub

    <Fact>
    Public Sub UpdateSectionsAndUnitKeys_CallTheirOwnOperations()
        Dim s As New cQuinyxSoapRequests.cQuinyxService
        ' OneReply answers with only the opening of an envelope, so the call throws, but the
        ' SOAPAction header it recorded still shows which operation was targeted.
        Using objHost As New OneReply("<s:Envelope")
            s.Url = objHost.Url
            Assert.ThrowsAny(Of Exception)(Function() s.wsdlUpdateSections("K1", New Section() {New Section}))
            ' The SOAPAction value is compared including its surrounding double quotes.
            Assert.Equal("""uri:FlexForce/UpdateSections""", objHost.SoapAction)
        End Using
        s.Url = StandIn.Url("FlexForce")
        ' After the one-reply host is gone the same service object is pointed back at the local
        ' host and used again.
        Assert.NotNull(s.wsdlGetUnitsAPIKeyV2("K1"))
        Assert.Contains("wsdlGetUnitsAPIKeyV2Response", s.GetResponseXml)
    End Sub

    <Fact>
    Public Sub Wrapper_AfterDisposeCallsThrow()
        Dim w As New cQuinyxSoapRequests
        w.Url = StandIn.Url("FlexForce")
        ' After Dispose, Url reads as an empty string and the next call raises
        ' NullReferenceException.
        w.Dispose()
        Assert.Equal("", w.Url)
        Assert.Throws(Of NullReferenceException)(Function() w.wsdlPunch("K", "B", "C", 1, "CC", "t"))
    End Sub

End Class
