' SoapHost: the plain stand-in for the remote SOAP services that SoapApis calls, none of which can
' be had here. It is not any of those services. It listens on 127.0.0.1 only, on the port given as
' its argument, any path. For a POST it finds the operation among the proxy classes of the built
' SoapApis library (by the SOAPAction header; for an empty action, by the body's element) and
' answers with a SOAP 1.1 response of that operation's own shape, built with the framework's own
' serializers from the operation's declared parameters and result. The answer is computed from the
' request: every ByRef parameter comes back as sent; the result is the first parameter of the
' result's own type where there is one, otherwise a new instance of the result type; a Sub gets an
' empty response. Licence checks (an operation whose name holds "Licence" or "License") are always
' refused with a SOAP fault.
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Text
Imports System.Web.Services.Description
Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Xml.Serialization

Public Module SoapHost

    Private Const EnvelopeNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const EncodingNs As String = "http://schemas.xmlsoap.org/soap/encoding/"

    ''' <summary>One operation of one proxy class, with the serializers of its request and response.</summary>
    Private Class cOperation
        Public m_objMethod As MethodInfo
        Public m_szAction As String
        Public m_szRequestName As String
        Public m_szRequestNs As String
        Public m_szResponseName As String
        Public m_szResponseNs As String
        Public m_bWrapped As Boolean
        Public m_bEncoded As Boolean
        Public m_bOneWay As Boolean
        Public m_szUrlName As String
        Public m_objRequest As XmlSerializer
        Public m_objResponse As XmlSerializer
    End Class

    Private m_arrOperations As List(Of cOperation)
    Private ReadOnly m_objLock As New Object

    Public Sub Main(args() As String)
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: SoapHost <port>")
            Environment.Exit(2)
        End If
        Start(CInt(args(0)))
        Console.WriteLine("SoapHost stand-in listening on http://127.0.0.1:" & args(0) & "/")
        System.Threading.Thread.Sleep(System.Threading.Timeout.Infinite)
    End Sub

    ''' <summary>Starts listening on 127.0.0.1:iPort and serves requests on pool threads.</summary>
    Public Function Start(iPort As Integer) As HttpListener
        Operations()
        Dim objListener As New HttpListener()
        objListener.Prefixes.Add("http://127.0.0.1:" & iPort & "/")
        objListener.Start()
        Dim objThread As New System.Threading.Thread(
            Sub()
                While objListener.IsListening
                    Dim objContext As HttpListenerContext
                    Try
                        objContext = objListener.GetContext()
                    Catch ex As Exception
                        Exit While
                    End Try
                    System.Threading.ThreadPool.QueueUserWorkItem(Sub() Serve(objContext))
                End While
            End Sub)
        objThread.IsBackground = True
        objThread.Start()
        Return objListener
    End Function

    Private Function Operations() As List(Of cOperation)
        SyncLock m_objLock
            If m_arrOperations Is Nothing Then
                m_arrOperations = New List(Of cOperation)
                Dim objAssembly As Assembly = GetType(Global.SoapApis.SoapApis.cSoapApiBase).Assembly
                For Each objType As Type In objAssembly.GetTypes()
                    If objType.IsSubclassOf(GetType(SoapHttpClientProtocol)) Then
                        For Each objMethod As MethodInfo In objType.GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
                            Dim objOp As cOperation = Describe(objType, objMethod)
                            If objOp IsNot Nothing Then m_arrOperations.Add(objOp)
                        Next
                    End If
                Next
            End If
            Return m_arrOperations
        End SyncLock
    End Function

    Private Function Describe(objType As Type, objMethod As MethodInfo) As cOperation
        Dim objOp As New cOperation
        objOp.m_objMethod = objMethod
        Dim objBinding = CType(Attribute.GetCustomAttribute(objType, GetType(System.Web.Services.WebServiceBindingAttribute)), System.Web.Services.WebServiceBindingAttribute)
        Dim szBindingNs As String = If(objBinding Is Nothing OrElse String.IsNullOrEmpty(objBinding.Namespace), "http://tempuri.org/", objBinding.Namespace)
        Dim objDoc = CType(Attribute.GetCustomAttribute(objMethod, GetType(SoapDocumentMethodAttribute)), SoapDocumentMethodAttribute)
        Dim objRpc = CType(Attribute.GetCustomAttribute(objMethod, GetType(SoapRpcMethodAttribute)), SoapRpcMethodAttribute)
        If objDoc IsNot Nothing Then
            objOp.m_szAction = objDoc.Action
            objOp.m_szRequestName = objDoc.RequestElementName
            objOp.m_szRequestNs = objDoc.RequestNamespace
            objOp.m_szResponseName = objDoc.ResponseElementName
            objOp.m_szResponseNs = objDoc.ResponseNamespace
            objOp.m_bWrapped = objDoc.ParameterStyle <> SoapParameterStyle.Bare
            objOp.m_bEncoded = objDoc.Use = SoapBindingUse.Encoded
            objOp.m_bOneWay = objDoc.OneWay
        ElseIf objRpc IsNot Nothing Then
            objOp.m_szAction = objRpc.Action
            objOp.m_szRequestName = objRpc.RequestElementName
            objOp.m_szRequestNs = objRpc.RequestNamespace
            objOp.m_szResponseName = objRpc.ResponseElementName
            objOp.m_szResponseNs = objRpc.ResponseNamespace
            objOp.m_bWrapped = True
            objOp.m_bEncoded = objRpc.Use <> SoapBindingUse.Literal
            objOp.m_bOneWay = objRpc.OneWay
        Else
            Return Nothing
        End If
        If String.IsNullOrEmpty(objOp.m_szAction) Then objOp.m_szAction = szBindingNs.TrimEnd("/"c) & "/" & objMethod.Name
        If String.IsNullOrEmpty(objOp.m_szRequestName) Then objOp.m_szRequestName = objMethod.Name
        If String.IsNullOrEmpty(objOp.m_szResponseName) Then objOp.m_szResponseName = objMethod.Name & "Response"
        If objOp.m_szRequestNs Is Nothing Then objOp.m_szRequestNs = szBindingNs
        If objOp.m_szResponseNs Is Nothing Then objOp.m_szResponseNs = szBindingNs
        objOp.m_szUrlName = objType.Name
        Return objOp
    End Function

    ''' <summary>Builds the request and response serializers the first time an operation is used.</summary>
    Private Sub Prepare(objOp As cOperation)
        SyncLock objOp
            If objOp.m_objRequest IsNot Nothing Then Return
            Dim arrIn As New List(Of XmlReflectionMember)
            Dim arrOut As New List(Of XmlReflectionMember)
            If objOp.m_objMethod.ReturnType IsNot GetType(Void) Then
                arrOut.Add(Member(objOp.m_objMethod.Name & "Result", objOp.m_objMethod.ReturnType, objOp.m_objMethod.ReturnTypeCustomAttributes, objOp.m_bEncoded, True))
            End If
            For Each objParam As ParameterInfo In objOp.m_objMethod.GetParameters()
                Dim objMember = Member(objParam.Name, objParam.ParameterType, objParam, objOp.m_bEncoded, False)
                arrIn.Add(objMember)
                If objParam.ParameterType.IsByRef Then arrOut.Add(Member(objParam.Name, objParam.ParameterType, objParam, objOp.m_bEncoded, False))
            Next
            Dim objRequest, objResponse As XmlMembersMapping
            If objOp.m_bEncoded Then
                Dim objImporter As New SoapReflectionImporter()
                objRequest = objImporter.ImportMembersMapping(objOp.m_szRequestName, objOp.m_szRequestNs, arrIn.ToArray(), True, True)
                objResponse = objImporter.ImportMembersMapping(objOp.m_szResponseName, objOp.m_szResponseNs, arrOut.ToArray(), True, True)
            Else
                Dim objImporter As New XmlReflectionImporter()
                objRequest = objImporter.ImportMembersMapping(objOp.m_szRequestName, objOp.m_szRequestNs, arrIn.ToArray(), objOp.m_bWrapped)
                objResponse = objImporter.ImportMembersMapping(objOp.m_szResponseName, objOp.m_szResponseNs, arrOut.ToArray(), objOp.m_bWrapped)
            End If
            objRequest.SetKey(objOp.m_szAction & ":Request")
            objResponse.SetKey(objOp.m_szAction & ":Response")
            Dim arrSerializers() As XmlSerializer = XmlSerializer.FromMappings(New XmlMapping() {objRequest, objResponse})
            objOp.m_objResponse = arrSerializers(1)
            objOp.m_objRequest = arrSerializers(0)
        End SyncLock
    End Sub

    Private Function Member(szName As String, objType As Type, objProvider As ICustomAttributeProvider, bEncoded As Boolean, bReturn As Boolean) As XmlReflectionMember
        Dim objMember As New XmlReflectionMember()
        objMember.MemberName = szName
        objMember.MemberType = If(objType.IsByRef, objType.GetElementType(), objType)
        objMember.IsReturnValue = bReturn
        If bEncoded Then
            objMember.SoapAttributes = New SoapAttributes(objProvider)
        Else
            objMember.XmlAttributes = New XmlAttributes(objProvider)
        End If
        Return objMember
    End Function

    Private Sub Serve(objContext As HttpListenerContext)
        Try
            If objContext.Request.HttpMethod <> "POST" Then
                Reply(objContext, 405, "text/plain", "SoapHost stand-in: POST a SOAP 1.1 request")
                Return
            End If
            Dim objDoc As New XmlDocument()
            objDoc.PreserveWhitespace = False
            objDoc.Load(objContext.Request.InputStream)
            Dim objNs As New XmlNamespaceManager(objDoc.NameTable)
            objNs.AddNamespace("s", EnvelopeNs)
            Dim objBody As XmlElement = CType(objDoc.SelectSingleNode("/s:Envelope/s:Body", objNs), XmlElement)
            Dim objHeader As XmlElement = CType(objDoc.SelectSingleNode("/s:Envelope/s:Header", objNs), XmlElement)
            If objBody Is Nothing Then
                Reply(objContext, 500, "text/xml; charset=utf-8", Fault("s:Client", "No SOAP 1.1 Body in the request"))
                Return
            End If
            Dim objFirst As XmlElement = objBody.ChildNodes.OfType(Of XmlElement)().FirstOrDefault()
            Dim objOp As cOperation = Find(objContext.Request.Headers("SOAPAction"), objFirst, objContext.Request.Url.AbsolutePath)
            If objOp Is Nothing Then
                Reply(objContext, 500, "text/xml; charset=utf-8", Fault("s:Client", "Server did not recognize the value of HTTP Header SOAPAction: " & objContext.Request.Headers("SOAPAction")))
                Return
            End If
            Dim szName As String = objOp.m_objMethod.Name & " " & objOp.m_szRequestName
            If szName.IndexOf("licence", StringComparison.OrdinalIgnoreCase) >= 0 OrElse szName.IndexOf("license", StringComparison.OrdinalIgnoreCase) >= 0 Then
                Reply(objContext, 500, "text/xml; charset=utf-8", Fault("s:Server", "Licence check refused by the stand-in: " & objOp.m_objMethod.Name))
                Return
            End If
            ' A one-way operation gets 202 with an empty body before Prepare or Answer runs, so
            ' its body is never deserialized and a malformed one is not refused.
            If objOp.m_bOneWay Then
                Reply(objContext, 202, "text/xml; charset=utf-8", "")
                Return
            End If
            Prepare(objOp)
            Reply(objContext, 200, "text/xml; charset=utf-8", Answer(objOp, objBody, objHeader))
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString())
            Try
                Reply(objContext, 500, "text/xml; charset=utf-8", Fault("s:Server", ex.GetBaseException().Message))
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Finds the operation by SOAPAction, or by the body's first element where the action is empty.
    ''' Where several proxies share an action, the one whose request element matches the body wins,
    ''' then the one whose class name or default Url's last segment matches the request path.
    ''' </summary>
    Private Function Find(szAction As String, objFirst As XmlElement, szPath As String) As cOperation
        szAction = If(szAction, "").Trim().Trim(""""c)
        Dim arrFound As List(Of cOperation)
        If szAction.Length > 0 Then
            arrFound = Operations().Where(Function(o) o.m_szAction = szAction).ToList()
        ElseIf objFirst IsNot Nothing Then
            arrFound = Operations().ToList()
        Else
            Return Nothing
        End If
        If objFirst IsNot Nothing AndAlso (arrFound.Count > 1 OrElse szAction.Length = 0) Then
            Dim arrByElement = arrFound.Where(Function(o) Matches(o, objFirst)).ToList()
            If arrByElement.Count > 0 OrElse szAction.Length = 0 Then arrFound = arrByElement
        End If
        If arrFound.Count > 1 Then
            Dim szLast As String = szPath.TrimEnd("/"c)
            szLast = szLast.Substring(szLast.LastIndexOf("/"c) + 1)
            Dim arrByPath = arrFound.Where(Function(o) szLast.Length > 0 AndAlso (szLast.IndexOf(o.m_szUrlName, StringComparison.OrdinalIgnoreCase) >= 0 OrElse DefaultUrlName(o).Equals(szLast, StringComparison.OrdinalIgnoreCase))).ToList()
            If arrByPath.Count > 0 Then arrFound = arrByPath
        End If
        Return arrFound.FirstOrDefault()
    End Function

    Private Function Matches(objOp As cOperation, objFirst As XmlElement) As Boolean
        If objOp.m_bWrapped Then
            Return objFirst.LocalName = objOp.m_szRequestName AndAlso (objOp.m_bEncoded OrElse objFirst.NamespaceURI = objOp.m_szRequestNs)
        End If
        Dim arrParams() As ParameterInfo = objOp.m_objMethod.GetParameters()
        If arrParams.Length = 0 Then Return False
        Dim objElement = CType(Attribute.GetCustomAttribute(arrParams(0), GetType(XmlElementAttribute)), XmlElementAttribute)
        Dim szName As String = If(objElement IsNot Nothing AndAlso Not String.IsNullOrEmpty(objElement.ElementName), objElement.ElementName, arrParams(0).Name)
        Return objFirst.LocalName = szName
    End Function

    Private Function DefaultUrlName(objOp As cOperation) As String
        Try
            Dim objProxy = CType(Activator.CreateInstance(objOp.m_objMethod.DeclaringType), SoapHttpClientProtocol)
            Dim szUrl As String = New Uri(objProxy.Url).AbsolutePath.TrimEnd("/"c)
            Return szUrl.Substring(szUrl.LastIndexOf("/"c) + 1)
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    ''' <summary>Reads the request's parameters and writes the response envelope computed from them.</summary>
    Private Function Answer(objOp As cOperation, objBody As XmlElement, objHeader As XmlElement) As String
        ' A text reader from the envelope down: prefixes declared on it (xsi, xsd, soapenc) resolve,
        ' and the names it returns are atomized as the serializer's generated reader expects.
        Dim objReader As XmlReader = XmlReader.Create(New StringReader(objBody.OwnerDocument.OuterXml))
        objReader.MoveToContent()
        objReader.ReadStartElement()
        If objReader.MoveToContent() = XmlNodeType.Element AndAlso objReader.LocalName = "Header" Then objReader.Skip()
        objReader.MoveToContent()
        objReader.ReadStartElement()
        objReader.MoveToContent()
        Dim arrIn() As Object
        If objOp.m_bEncoded Then
            arrIn = CType(objOp.m_objRequest.Deserialize(objReader, EncodingNs), Object())
        Else
            arrIn = CType(objOp.m_objRequest.Deserialize(objReader), Object())
        End If
        Dim arrParams() As ParameterInfo = objOp.m_objMethod.GetParameters()
        Dim arrOut As New List(Of Object)
        Dim objReturn As Type = objOp.m_objMethod.ReturnType
        If objReturn IsNot GetType(Void) Then
            Dim iIndex As Integer = Array.FindIndex(arrParams, Function(p) If(p.ParameterType.IsByRef, p.ParameterType.GetElementType(), p.ParameterType) Is objReturn)
            ' Where several parameters share the result's type, the first of them is returned.
            ' Where the request left that parameter out, a default from NewInstance is returned,
            ' so the result never carries a value worked out from the request's meaning.
            arrOut.Add(If(iIndex >= 0 AndAlso arrIn IsNot Nothing AndAlso iIndex < arrIn.Length, arrIn(iIndex), NewInstance(objReturn)))
        End If
        For i As Integer = 0 To arrParams.Length - 1
            If arrParams(i).ParameterType.IsByRef Then arrOut.Add(If(arrIn IsNot Nothing AndAlso i < arrIn.Length, arrIn(i), Nothing))
        Next

        Dim objText As New MemoryStream()
        Dim objSettings As New XmlWriterSettings()
        objSettings.Encoding = New UTF8Encoding(False)
        Using objWriter As XmlWriter = XmlWriter.Create(objText, objSettings)
            objWriter.WriteStartDocument()
            objWriter.WriteStartElement("s", "Envelope", EnvelopeNs)
            objWriter.WriteAttributeString("xmlns", "xsi", Nothing, "http://www.w3.org/2001/XMLSchema-instance")
            objWriter.WriteAttributeString("xmlns", "xsd", Nothing, "http://www.w3.org/2001/XMLSchema")
            If objOp.m_bEncoded Then
                objWriter.WriteAttributeString("xmlns", "soapenc", Nothing, EncodingNs)
            End If
            ' Header elements of the request come back in the response's header.
            If objHeader IsNot Nothing AndAlso objHeader.HasChildNodes Then
                objWriter.WriteStartElement("s", "Header", EnvelopeNs)
                objWriter.WriteRaw(objHeader.InnerXml)
                objWriter.WriteEndElement()
            End If
            objWriter.WriteStartElement("s", "Body", EnvelopeNs)
            If objOp.m_bEncoded Then
                objWriter.WriteAttributeString("s", "encodingStyle", EnvelopeNs, EncodingNs)
                objOp.m_objResponse.Serialize(objWriter, arrOut.ToArray(), Nothing, EncodingNs)
            Else
                objOp.m_objResponse.Serialize(objWriter, arrOut.ToArray())
            End If
            objWriter.WriteEndElement()
            objWriter.WriteEndElement()
            objWriter.WriteEndDocument()
        End Using
        Return Encoding.UTF8.GetString(objText.ToArray())
    End Function

    Private Function NewInstance(objType As Type) As Object
        If objType Is GetType(String) Then Return String.Empty
        If objType.IsArray Then Return Array.CreateInstance(objType.GetElementType(), 0)
        ' An XmlNode result gets a new empty element, the plainest node there is.
        If GetType(XmlNode).IsAssignableFrom(objType) Then Return New XmlDocument().CreateElement(objType.Name)
        ' Abstract, interface, nullable and constructorless result types give Nothing here, so the
        ' caller gets an empty or missing result element rather than data a service would have
        ' filled in.
        If objType.IsAbstract OrElse objType.IsInterface Then Return Nothing
        If Nullable.GetUnderlyingType(objType) IsNot Nothing Then Return Nothing
        If objType.IsValueType Then Return Activator.CreateInstance(objType)
        If objType.GetConstructor(Type.EmptyTypes) Is Nothing Then Return Nothing
        Return Activator.CreateInstance(objType)
    End Function

    Private Function Fault(szCode As String, szMessage As String) As String
        Dim objText As New StringWriter()
        Using objWriter As New XmlTextWriter(objText)
            objWriter.WriteStartElement("s", "Envelope", EnvelopeNs)
            objWriter.WriteStartElement("s", "Body", EnvelopeNs)
            objWriter.WriteStartElement("s", "Fault", EnvelopeNs)
            objWriter.WriteElementString("faultcode", szCode)
            objWriter.WriteElementString("faultstring", szMessage)
            objWriter.WriteEndElement()
            objWriter.WriteEndElement()
            objWriter.WriteEndElement()
        End Using
        Return "<?xml version=""1.0"" encoding=""utf-8""?>" & objText.ToString()
    End Function

    Private Sub Reply(objContext As HttpListenerContext, iStatus As Integer, szType As String, szBody As String)
        Dim arrBytes() As Byte = New UTF8Encoding(False).GetBytes(szBody)
        objContext.Response.StatusCode = iStatus
        objContext.Response.ContentType = szType
        objContext.Response.ContentLength64 = arrBytes.Length
        objContext.Response.OutputStream.Write(arrBytes, 0, arrBytes.Length)
        objContext.Response.OutputStream.Close()
    End Sub

End Module
