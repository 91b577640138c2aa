' Stand-in for a Microsoft Dynamics CRM 4.0 server, which can't be had here. It answers the two
' SOAP 1.1 operations the program calls: MetadataService.RetrieveMetadata and CrmService.Fetch,
' from the entities, relationships and records of crm-data.xml. It is not the real server.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml

''' <summary>
''' Serves SOAP over HTTP on localhost and handles one request at a time. Each request body is read
''' as an envelope and dispatched on the URL path together with the local name of the body's first
''' element. On the metadata path it builds the response from the entity and relationship elements
''' of the loaded data file. On the CRM service path it passes the Fetch element's text to
''' FetchEvaluator and returns the result escaped inside FetchResult. Any other pair, and any
''' exception, becomes a SOAP fault with status 500 and the fixed error code shown.
''' </summary>
Module Server
    Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Const WebServicesNs As String = "http://schemas.microsoft.com/crm/2006/WebServices"
    Const MetadataNs As String = "http://schemas.microsoft.com/crm/2006/Metadata"

    Private Data As XmlDocument

    ''' <summary>
    ''' Arguments: the port (5555 when none is given) and the data file (crm-data.xml beside the
    ''' program when none is given).
    ''' </summary>
    Sub Main(ByVal args() As String)
        Dim Port As String = If(args.Length > 0, args(0), "5555")
        Data = New XmlDocument
        Data.Load(If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "crm-data.xml")))
        Dim Listener As New HttpListener
        Listener.Prefixes.Add("http://localhost:" & Port & "/")
        Listener.Start()
        Console.WriteLine("CRM stand-in listening on http://localhost:" & Port & "/")
        While True
            Dim Context As HttpListenerContext = Listener.GetContext()
            Try
                Handle(Context)
            Catch ex As Exception
                Console.WriteLine(ex.ToString)
            End Try
        End While
    End Sub

    Private Sub Handle(ByVal Context As HttpListenerContext)
        Dim Request As String = New StreamReader(Context.Request.InputStream, Encoding.UTF8).ReadToEnd
        Dim Status As Integer = 200
        Dim Body As String
        Try
            Dim Envelope As New XmlDocument
            Envelope.LoadXml(Request)
            Dim Ns As New XmlNamespaceManager(Envelope.NameTable)
            Ns.AddNamespace("soap", SoapNs)
            Dim Operation As XmlElement = Envelope.SelectSingleNode("/soap:Envelope/soap:Body/*", Ns)
            Dim Service As String = Context.Request.Url.AbsolutePath.ToLower
            Console.WriteLine(Service & " " & Operation.LocalName)
            If Service = "/mscrmservices/2006/metadataservice.asmx" AndAlso Operation.LocalName = "RetrieveMetadata" Then
                Body = RetrieveMetadata()
            ElseIf Service = "/mscrmservices/2006/crmservice.asmx" AndAlso Operation.LocalName = "Fetch" Then
                Dim Result As String = New FetchEvaluator(Data).Evaluate(Operation.InnerText)
                Body = "<FetchResponse xmlns='" & WebServicesNs & "'><FetchResult>" & System.Security.SecurityElement.Escape(Result) & "</FetchResult></FetchResponse>"
            Else
                Throw New CrmException("The operation " & Operation.LocalName & " is not served at " & Service & ".")
            End If
        Catch ex As Exception
            Status = 500
            Body = "<soap:Fault><faultcode>soap:Server</faultcode><faultstring>Server was unable to process request.</faultstring>" & _
                "<detail><error><code>0x80040216</code><description>" & System.Security.SecurityElement.Escape(ex.Message) & "</description></error></detail></soap:Fault>"
        End Try
        Dim Bytes() As Byte = Encoding.UTF8.GetBytes("<?xml version='1.0' encoding='utf-8'?><soap:Envelope xmlns:soap='" & SoapNs & "'><soap:Body>" & Body & "</soap:Body></soap:Envelope>")
        Context.Response.StatusCode = Status
        Context.Response.ContentType = "text/xml; charset=utf-8"
        Context.Response.ContentLength64 = Bytes.Length
        Context.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
        Context.Response.Close()
    End Sub

    ''' <summary>
    ''' Every entity of the data file with its attributes; an entity's ReferencesFrom are the
    ''' relationships in which it is the referencing entity, its ReferencesTo those in which it is
    ''' the referenced one.
    ''' </summary>
    Private Function RetrieveMetadata() As String
        Dim Xml As New StringBuilder("<RetrieveMetadataResponse xmlns='" & WebServicesNs & "'><RetrieveMetadataResult><Entities xmlns='" & MetadataNs & "'>")
        For Each Entity As XmlElement In Data.SelectNodes("/crm/entity")
            Dim Name As String = Entity.GetAttribute("name")
            Xml.Append("<Entity><Name>" & Name & "</Name><Attributes>")
            For Each Attribute As XmlElement In Entity.SelectNodes("attribute")
                Xml.Append("<Attribute><Name>" & Attribute.GetAttribute("name") & "</Name><Type>" & Attribute.GetAttribute("type") & "</Type></Attribute>")
            Next
            Xml.Append("</Attributes><ReferencesFrom>")
            For Each Relationship As XmlElement In Data.SelectNodes("/crm/relationship[@referencing='" & Name & "']")
                Xml.Append("<From>" & RelationshipXml(Relationship) & "</From>")
            Next
            Xml.Append("</ReferencesFrom><ReferencesTo>")
            For Each Relationship As XmlElement In Data.SelectNodes("/crm/relationship[@referenced='" & Name & "']")
                Xml.Append("<To>" & RelationshipXml(Relationship) & "</To>")
            Next
            Xml.Append("</ReferencesTo></Entity>")
        Next
        Return Xml.Append("</Entities></RetrieveMetadataResult></RetrieveMetadataResponse>").ToString
    End Function

    Private Function RelationshipXml(ByVal Relationship As XmlElement) As String
        Return "<Name>" & Relationship.GetAttribute("name") & "</Name>" & _
            "<ReferencingEntity>" & Relationship.GetAttribute("referencing") & "</ReferencingEntity>" & _
            "<ReferencedEntity>" & Relationship.GetAttribute("referenced") & "</ReferencedEntity>" & _
            "<ReferencingAttribute>" & Relationship.GetAttribute("referencingattribute") & "</ReferencingAttribute>" & _
            "<ReferencedAttribute>" & Relationship.GetAttribute("referencedattribute") & "</ReferencedAttribute>"
    End Function
End Module

''' <summary>
''' An error that the server answers as a SOAP fault whose detail holds its description.
''' </summary>
Public Class CrmException
    Inherits Exception

    Public Sub New(ByVal Message As String)
        MyBase.New(Message)
    End Sub
End Class
