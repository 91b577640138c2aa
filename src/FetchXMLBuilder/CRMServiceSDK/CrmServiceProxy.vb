Namespace FetchXMLBuilder.CRMServiceSDK

    ''' <summary>
    ''' Client for the CRM SOAP service, with the one operation the program calls: Fetch sends a
    ''' FetchXML query and returns the server's result set as a string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.312"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="CrmServiceSoap", [Namespace]:="http://schemas.microsoft.com/crm/2006/WebServices")>  _
    Public Class CrmService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        '''<remarks/>
        Public Sub New()
            MyBase.New
            Me.Url = Global.My.MySettings.Default.FetchXMLBuilder_CRMServiceSDK_CrmService
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://schemas.microsoft.com/crm/2006/WebServices/Fetch", RequestNamespace:="http://schemas.microsoft.com/crm/2006/WebServices", ResponseNamespace:="http://schemas.microsoft.com/crm/2006/WebServices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Fetch(ByVal fetchXml As String) As String
            Dim results() As Object = Me.Invoke("Fetch", New Object() {fetchXml})
            Return CType(results(0),String)
        End Function
    End Class
End Namespace
