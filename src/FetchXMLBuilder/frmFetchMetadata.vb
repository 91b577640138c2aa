' Lets the user point at a server and pull down its full metadata for the main form. On load the
' URL box is filled from the saved "CRMServer" app setting. Fetch builds the service URLs, stores
' the CRM service URL on the main form, and picks default or typed credentials. It then saves the
' entered URL and retrieves all metadata through MetadataService. The dialog result is OK when the
' main form has received the metadata and Retry when any step fails.
Namespace FetchXMLBuilder
Public Class frmFetchMetadata
    Dim MainForm As frmMain

    Public Function GetCRMServer() As String
        Try
            Dim Value As String = System.Configuration.ConfigurationManager.AppSettings("CRMServer")
            If Value Is Nothing Then

                Return "http://localhost"
            Else
                Return Value
            End If
        Catch ex As Exception
            Return "http://localhost"
        End Try
    End Function

    ''' <summary>
    ''' Every existing appSettings entry is cleared before "CRMServer" is added, so this key is the
    ''' only one left in the saved file. Exceptions are caught here and never reach the caller.
    ''' </summary>
    Public Sub SetCRMServer(ByVal CRMServer As String)
        Try
            Dim objConfiguration As System.Configuration.Configuration = _
              System.Configuration.ConfigurationManager.OpenExeConfiguration( _
              System.Configuration.ConfigurationUserLevel.None)
            objConfiguration.AppSettings.Settings.Clear()
            objConfiguration.AppSettings.Settings.Add("CRMServer", CRMServer)
            objConfiguration.Save(System.Configuration.ConfigurationSaveMode.Modified)
            ' Without this refresh, a later GetCRMServer could still return the value cached
            ' before the save.
            System.Configuration.ConfigurationManager.RefreshSection("appSettings")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The main form is kept so the fetch can hand back the service URL and the metadata.
    ''' </summary>
    Public Sub New(ByVal Form As FetchXMLBuilder.frmMain)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        MainForm = Form
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnFetch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFetch.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim Metadata As MetaDataServiceSDK.Metadata

            Dim MetaDataServiceInstance As MetaDataServiceSDK.MetadataService

            Dim CRMServer As String = txtCRMServer.Text
            ' An empty URL throws into the Catch below, so the user gets the error box and a Retry
            ' result.
            If CRMServer.Length = 0 Then
                Throw New ApplicationException("Requires a url.")
            End If
            If CRMServer(CRMServer.Length - 1) <> "/" Then CRMServer = CRMServer & "/"
            MainForm.CrmServiceURL = CRMServer & "mscrmservices/2006/crmservice.asmx"
            CRMServer = CRMServer & "mscrmservices/2006/metadataservice.asmx"

            MetaDataServiceInstance = New MetaDataServiceSDK.MetadataService

            If chkCredentials.Checked Then
                cred = System.Net.CredentialCache.DefaultCredentials
            Else
                cred = New Net.NetworkCredential(txtUser.Text, txtPassword.Text, txtDomain.Text)
            End If
            MetaDataServiceInstance.Credentials = cred

            MetaDataServiceInstance.Url = CRMServer
            ' Saves the text exactly as typed, without the added slash or service path.
            SetCRMServer(txtCRMServer.Text)

            Metadata = MetaDataServiceInstance.RetrieveMetadata(MetaDataServiceSDK.MetadataFlags.All)

            MainForm.SetMetadata(Metadata)
            Me.DialogResult = DialogResult.OK
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' Retry, not Cancel, so a failed fetch can be told apart from the user closing the
            ' dialog.
            Me.DialogResult = DialogResult.Retry
            Me.Cursor = Cursors.Default
            MessageBox.Show("Failed to retrieve metadata. Check that the url is correct and that you have the necessary permission. Error Message: " & ex.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub frmFetchMetadata_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        txtCRMServer.Text = GetCRMServer()
    End Sub

    Private Sub chkCredentials_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCredentials.CheckedChanged
        ' Typed credentials are only used when default credentials are off, so their boxes are
        ' disabled otherwise.
        txtUser.Enabled = Not chkCredentials.Checked
        txtPassword.Enabled = Not chkCredentials.Checked
        txtDomain.Enabled = Not chkCredentials.Checked
    End Sub
End Class
End Namespace
