' Stand-in for the prefill web service that BrireNex's proxies call (BELLERA.PrefillServiceService and
' NCAPrefillService, GALSAVIK.PrefillService): a SOAP server on a loopback port that answers each operation
' from the records in PrefillData.xml. Start: mono PrefillService.exe PORT
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Web.Services.Protocols
Imports System.Xml.Schema
Imports System.Xml.Serialization

Module PrefillService
    ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    ReadOnly Proxies() As Type = {GetType(BrireNex.BELLERA.PrefillServiceService), GetType(BrireNex.BELLERA.NCAPrefillService), GetType(BrireNex.GALSAVIK.PrefillService)}

    Sub Main(ByVal args() As String)
        Dim records As XElement = XElement.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PrefillData.xml"))
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://localhost:" & args(0) & "/")
        listener.Start()
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            ' The operation is the Body's element; its first argument, or that argument's first field, is the key.
            Dim operation As XElement = XElement.Load(context.Request.InputStream).Element(Soap + "Body").Elements().First()
            Dim key As String = operation.Elements().First().DescendantsAndSelf().First(Function(e) Not e.HasElements).Value
            Dim record As XElement = records.Elements().FirstOrDefault(Function(r) r.@key = key)
            Dim envelope As New XElement(Soap + "Envelope", New XElement(Soap + "Body", Answer(operation.Name, record)))
            Dim bytes() As Byte = Text.Encoding.UTF8.GetBytes(envelope.ToString())
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        Loop
    End Sub

    ' The operation's response element around its return element: empty where no record has the key, else the
    ' return type serialized as the proxy reads it, with the record's fields in the properties of the same names.
    Function Answer(ByVal operation As XName, ByVal record As XElement) As XElement
        Dim method As MethodInfo = Proxies.SelectMany(Function(t) t.GetMethods()).First(Function(m) m.Name = operation.LocalName AndAlso
            m.GetCustomAttribute(Of SoapDocumentMethodAttribute)()?.RequestNamespace = operation.NamespaceName)
        Dim soapMethod As SoapDocumentMethodAttribute = method.GetCustomAttribute(Of SoapDocumentMethodAttribute)()
        Dim returns As XmlElementAttribute = method.ReturnParameter.GetCustomAttribute(Of XmlElementAttribute)()
        Dim returnName As XName = XName.Get(returns.ElementName, If(returns.Form = XmlSchemaForm.Unqualified, "", soapMethod.ResponseNamespace))
        Dim result As New XElement(returnName)
        If record IsNot Nothing Then
            Dim doc As New XDocument
            Using writer = doc.CreateWriter()
                Call New XmlSerializer(method.ReturnType, New XmlRootAttribute(returnName.LocalName) With {.Namespace = returnName.NamespaceName}).Serialize(writer, Fill(method.ReturnType, record))
            End Using
            result = doc.Root
        End If
        Return New XElement(XName.Get(operation.LocalName & "Response", soapMethod.ResponseNamespace), result)
    End Function

    ' A text answer is the record's first field.
    Function Fill(ByVal type As Type, ByVal record As XElement) As Object
        If type Is GetType(String) Then Return record.Elements().First().Value
        Dim dto As Object = Activator.CreateInstance(type)
        For Each field As XElement In record.Elements()
            Dim p As PropertyInfo = type.GetProperty(field.Name.LocalName)
            If p Is Nothing Then Continue For
            p.SetValue(dto, Convert.ChangeType(field.Value, p.PropertyType, Globalization.CultureInfo.InvariantCulture))
            type.GetProperty(p.Name & "Specified")?.SetValue(dto, True)
        Next
        Return dto
    End Function
End Module
