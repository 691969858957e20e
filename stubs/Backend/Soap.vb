' Stand-in for the SOAP endpoints of the wagering back-end and the report service: one generic
' SOAP 1.1 document/literal (wrapped) handler for every operation. The operation is the local name
' of the Body's first element and its arguments are that element's children, read by the names and
' types of the program's own proxy method (found by reflection). The answer is
' <OpResponse><OpResult>...</OpResult></OpResponse> in the namespace the request used, the result
' written by XmlSerializer from the proxy's own return type.
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Text
Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Xml.Serialization

Public Class SoapEndpoint

    Private Const SoapNs = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly proxyType As Type
    Private ReadOnly implementation As Func(Of MethodInfo, Object(), Object)
    Private Shared ReadOnly serializers As New Dictionary(Of String, XmlSerializer)

    ''' <param name="proxyType">the program's proxy class (LanmeRio.VELBERO.Service1 or LanmeRio.BELSAVIK.Service1)</param>
    ''' <param name="implementation">runs the operation: the proxy method and the converted arguments in, the result out</param>
    Public Sub New(proxyType As Type, implementation As Func(Of MethodInfo, Object(), Object))
        Me.proxyType = proxyType
        Me.implementation = implementation
    End Sub

    Public Sub Handle(ctx As HttpListenerContext)
        Dim req = XDocument.Load(ctx.Request.InputStream)
        Dim body = req.Root.Elements().First(Function(e) e.Name.LocalName = "Body")
        Dim request = body.Elements().First()
        Dim op = request.Name.LocalName
        Dim ns = request.Name.NamespaceName
        Console.WriteLine("  " & op)
        Dim m = proxyType.GetMethods().FirstOrDefault(Function(x) ElementName(x) = op)
        If m Is Nothing Then
            Fault(ctx, "soap:Client", "Unknown operation " & op)
            Return
        End If
        Dim args = m.GetParameters().Select(Function(p) ReadArg(request.Elements().FirstOrDefault(Function(e) e.Name.LocalName = p.Name), p.ParameterType)).ToArray()
        Dim result As Object
        Try
            result = implementation(m, args)
        Catch ex As Exception
            Dim inner = If(TypeOf ex Is TargetInvocationException, ex.InnerException, ex)
            Console.WriteLine(inner.ToString())
            Fault(ctx, "soap:Server", op & ": " & inner.Message)
            Return
        End Try

        Dim sb As New StringBuilder
        sb.Append("<soap:Envelope xmlns:soap=""" & SoapNs & """><soap:Body>")
        sb.Append("<" & op & "Response xmlns=""" & ns & """>")
        If m.ReturnType IsNot GetType(Void) Then sb.Append(Write(result, m.ReturnType, op & "Result", ns))
        sb.Append("</" & op & "Response></soap:Body></soap:Envelope>")
        Send(ctx, 200, sb.ToString())
    End Sub

    ''' <summary>The element name of a proxy web method (Nothing for the proxy's other members).</summary>
    Private Shared Function ElementName(m As MethodInfo) As String
        Dim a = m.GetCustomAttributes(GetType(SoapDocumentMethodAttribute), False).Cast(Of SoapDocumentMethodAttribute)().FirstOrDefault()
        If a Is Nothing Then Return Nothing
        Return If(String.IsNullOrEmpty(a.RequestElementName), m.Name, a.RequestElementName)
    End Function

    ''' <summary>An argument element read as the proxy parameter's type; a missing string reads as "".</summary>
    Private Shared Function ReadArg(e As XElement, t As Type) As Object
        Dim v As Object = Nothing
        If e IsNot Nothing Then v = Serializer(t, e.Name.LocalName, e.Name.NamespaceName).Deserialize(e.CreateReader())
        If v Is Nothing AndAlso t Is GetType(String) Then v = ""
        If v Is Nothing AndAlso t.IsValueType Then v = Activator.CreateInstance(t)
        Return v
    End Function

    Private Shared Function Write(value As Object, t As Type, name As String, ns As String) As String
        Dim sb As New StringBuilder
        Using w = XmlWriter.Create(sb, New XmlWriterSettings With {.OmitXmlDeclaration = True})
            Serializer(t, name, ns).Serialize(w, value)
        End Using
        Return sb.ToString()
    End Function

    Private Shared Function Serializer(t As Type, name As String, ns As String) As XmlSerializer
        Dim key = t.FullName & "|" & name & "|" & ns
        If Not serializers.ContainsKey(key) Then serializers(key) = New XmlSerializer(t, New XmlRootAttribute(name) With {.Namespace = ns})
        Return serializers(key)
    End Function

    Private Shared Sub Fault(ctx As HttpListenerContext, code As String, text As String)
        Send(ctx, 500, "<soap:Envelope xmlns:soap=""" & SoapNs & """><soap:Body><soap:Fault><faultcode>" & code &
                       "</faultcode><faultstring>" & System.Security.SecurityElement.Escape(text) & "</faultstring><detail /></soap:Fault></soap:Body></soap:Envelope>")
    End Sub

    Private Shared Sub Send(ctx As HttpListenerContext, status As Integer, xml As String)
        Dim bytes = Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?>" & xml)
        ctx.Response.StatusCode = status
        ctx.Response.ContentType = "text/xml; charset=utf-8"
        ctx.Response.ContentLength64 = bytes.Length
        ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
    End Sub

End Class
