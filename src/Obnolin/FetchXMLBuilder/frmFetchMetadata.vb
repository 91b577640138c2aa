' Lets the user name a CRM server, downloads that server's full metadata through its web service,
' and hands the result to the main form passed to the constructor. The base address is read from
' the appSettings key CRMServer when the form loads. It is written back to that key when Fetch is
' pressed, so the last address typed is offered next time.
Imports System.Configuration
Imports Obnolin.FetchXMLBuilder.MetadataServiceSdk

Namespace Obnolin.FetchXMLBuilder
Public Class frmFetchMetadata
    Private MainForm As frmMain

    Public Sub New(ByVal Form As frmMain)
        InitializeComponent()
        MainForm = Form
    End Sub
    ''' <summary>
    ''' Falls back to the local default when the key is absent or when reading the configuration
    ''' throws.
    ''' </summary>
    Public Function GetCRMServer() As String
        Try
            Dim CRMServer As String = ConfigurationManager.AppSettings.Get("CRMServer")
            If (CRMServer Is Nothing) Then
                Return "http://localhost:5555"
            Else
                Return CRMServer
            End If
        Catch
            Return "http://localhost:5555"
        End Try
    End Function
    ''' <summary>
    ''' Removes and then re-adds the key, so saving works whether or not the key existed before; the
    ''' refresh makes the next GetCRMServer call see the new value.
    ''' </summary>
    Public Sub SetCRMServer(ByVal CRMServer As String)
        Try
            Dim Config As System.Configuration.Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
            Config.AppSettings.Settings.Remove("CRMServer")
            Config.AppSettings.Settings.Add("CRMServer", CRMServer)
            Config.Save(ConfigurationSaveMode.Modified)
            ConfigurationManager.RefreshSection("appSettings")
        Catch e As Exception
        End Try
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        MyBase.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub btnFetch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFetch.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim xServer As String = txtCRMServer.Text
            If xServer.Length = 0 Then Throw New ApplicationException("Requires a url.")
            If xServer.Chars(xServer.Length - 1) <> "/" Then xServer = xServer & "/"

            MainForm.CrmServiceURL = xServer & "mscrmservices/2006/crmservice.asmx"

            xServer = xServer & "mscrmservices/2006/metadataservice.asmx"

            Dim svcMetadata As New MetadataService()
            svcMetadata.Credentials = System.Net.CredentialCache.DefaultCredentials
            svcMetadata.Url = xServer
            ' The address is saved, and CrmServiceURL has already been set, before the request
            ' runs, so both stay changed even if the retrieval fails.
            SetCRMServer(txtCRMServer.Text)
            Dim xMetadata As Metadata = svcMetadata.RetrieveMetadata(MetadataFlags.All)
            MainForm.SetMetadata(xMetadata)
            Me.DialogResult = DialogResult.OK
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' Retry, not Cancel, lets the caller tell a failed fetch apart from a user cancel.
            Me.DialogResult = DialogResult.Retry
            Me.Cursor = Cursors.Default
            MessageBox.Show("Failed to retrieve metadata. Check that the url is correct and that you have the necessary permission. Error Message: " + ex.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub frmFetchMetadata_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtCRMServer.Text = GetCRMServer()
    End Sub
End Class
End Namespace
