' Shows the names of the user queries or saved queries held by the CRM service and hands back the
' FetchXML of the one the user picks. On load, a fixed fetch for userquery or savedquery, chosen
' by the QueryType given to the constructor, is run through CrmService. Each child of the result's
' root element is wrapped in a Query for the list box. OK copies the chosen query's FetchXML into
' QueryFetchXML for the caller to read.
Imports System.Xml

Namespace FetchXMLBuilder
Public Class frmQuery
    Dim CrmServiceURL As String
    ''' <summary>
    ''' Holds the chosen FetchXML after OK, or the error text if loading failed.
    ''' </summary>
    Friend QueryFetchXML As String
    Private Type As QueryType

    Friend Sub New(ByVal CrmServiceURL As String, ByVal QueryType As QueryType)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.CrmServiceURL = CrmServiceURL
        Type = QueryType
    End Sub

    Private Sub frmQuery_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'loads the queries and populates the combobox

        Try
            Me.Cursor = Cursors.WaitCursor
            Dim fetch As String
            If Type = QueryType.User Then
                Me.Text = "User Query"
                ' Requesting name before fetchxml matches Query, which reads the name from the
                ' first child and the FetchXML from the second.
                fetch = "<fetch mapping='logical'><entity name='userquery'><attribute name='name'/><attribute name='fetchxml'/></entity></fetch>"
            Else
                Me.Text = "Saved Query"
                fetch = "<fetch mapping='logical'><entity name='savedquery'><attribute name='name'/><attribute name='fetchxml'/></entity></fetch>"
            End If
            Dim crmService As New CRMServiceSDK.CrmService
            crmService.Credentials = Helpers.cred
            crmService.Url = CrmServiceURL
            Dim queries As String = crmService.Fetch(fetch)
            Dim doc As New XmlDocument
            doc.LoadXml(queries)
            lstQueries.Items.Clear()
            Dim node As XmlNode
            For Each node In doc.DocumentElement.ChildNodes
                lstQueries.Items.Add(New Query(node))
            Next
            Me.Cursor = Cursors.Default
        Catch ex As System.Web.Services.Protocols.SoapException
            Me.Cursor = Cursors.Default
            QueryFetchXML = ex.Detail.InnerXml & vbCrLf
            If Not ex.InnerException Is Nothing Then
                QueryFetchXML += ex.InnerException.Message
            End If
        Catch ex As Exception
            QueryFetchXML = ex.Message
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'user clicked a query, save the fetchxml and close with an ok result

        If lstQueries.SelectedIndex = -1 Then
            Exit Sub
        End If
        ' ChildNodes(1) is the fetchxml attribute of the selected result row.
        QueryFetchXML = DirectCast(lstQueries.SelectedItem, Query).node.ChildNodes(1).InnerText
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class

''' <summary>
''' Wraps one result row so the list box shows its name while the whole node stays available for OK.
''' </summary>
Class Query
    Friend node As XmlNode

    Sub New(ByVal node As XmlNode)
        Me.node = node
    End Sub

    Public Overrides Function ToString() As String
        ' The first child holds the query name, following the attribute order in the fetch.
        Return node.ChildNodes(0).InnerText
    End Function
End Class
End Namespace
