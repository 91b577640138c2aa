' Edits a FetchXML query for a CRM server through a Windows form. The query model lives in the
' Fetch field, and list boxes mirror its filters, attributes, linked entities and orders. Startup
' and the metadata menu fill the entity list through a metadata dialog. Picking an entity builds a
' new Fetch, and the add, edit and delete handlers change its collections through child dialogs
' and then reload the matching list. Generating serializes Fetch, reparses it and pretty-prints it
' with FormatXML into the query box; running sends that box's text to the CRM service and formats
' the reply into the results box. Loading a saved or user query, a file or clipboard text replaces
' Fetch first and then refreshes every control.
Imports System.IO

Imports System.Xml
Imports System.Web.Services

Namespace FetchXMLBuilder
''' <summary>
''' Fetch stays Nothing until an entity is picked or a query is loaded. CrmServiceURL is read here
''' but never assigned in this class. SuppressEntityChangeAlert is raised only around
''' RefreshControls after a query is loaded.
''' </summary>
Public Class frmMain
    '#Region "Private Members"
    Private Fetch As FetchXML.Fetch
    '#End Region


    '#Region "Public Members"
    Public CrmServiceURL As String
    '#End Region

    Private SuppressEntityChangeAlert As Boolean = False

    ''' <summary>
    ''' Shows the metadata dialog until it ends with something other than Retry. OK fills the entity
    ''' list. Retry falls through its empty case, so the While loop shows the dialog again. Any
    ''' other result closes the main form.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim frmMetadata As New frmFetchMetadata(Me)
        While True
            Select Case frmMetadata.ShowDialog
                Case Windows.Forms.DialogResult.OK
                    LoadEntities()
                    Exit While
                Case Windows.Forms.DialogResult.Retry
                Case Else
                    Me.Close()
                    Exit While
            End Select
        End While
    End Sub

    ''' <summary>
    ''' After both confirmations, resets every list, checkbox and text box and drops Fetch, so later
    ''' handlers act as if no entity were chosen. Cancelling either dialog leaves the current query
    ''' untouched.
    ''' </summary>
    Private Sub FetchMetadataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FetchMetadataToolStripMenuItem.Click
        If MessageBox.Show("Retrieving new metadata will remove all query information from the form.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK Then
            Dim frmMetadata As New frmFetchMetadata(Me)
            Select Case frmMetadata.ShowDialog
                Case Windows.Forms.DialogResult.OK
                    LoadEntities()
                    lstAttributes.Items.Clear()
                    lstFilters.Items.Clear()
                    lstLinks.Items.Clear()
                    lstOrder.Items.Clear()
                    chkAllAttributes.Checked = False
                    Fetch = Nothing
                    txtResult.Text = ""
                    txtQuery.Text = ""
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Stores the metadata whose entity names LoadEntities lists.
    ''' </summary>
    Public Sub SetMetadata(ByVal Metadata As MetaDataServiceSDK.Metadata)
        CurrentMetadata = Metadata
    End Sub

    ''' <summary>
    ''' VB gives And and AndAlso equal precedence and evaluates them left to right, so Fetch.Entity
    ''' is never read when Fetch is Nothing. The prompt only appears when a query already exists for
    ''' a different entity.
    ''' </summary>
    Private Sub lstEntity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstEntity.SelectedIndexChanged
        If Not SuppressEntityChangeAlert And Not Fetch Is Nothing AndAlso lstEntity.SelectedItem.ToString <> Fetch.Entity.Name Then
            If MessageBox.Show("Changing the entity will remove all filters and linked-entities in the query.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Cancel Then
                ' Reselecting the old entity raises this handler again, but then the names match
                ' and neither block does anything, so the old query survives.
                lstEntity.SelectedItem = lstEntity.Items(lstEntity.FindString(Fetch.Entity.Name))
                Exit Sub
            End If
        End If
        ' A new Fetch starts empty for the chosen entity, and the four Load calls empty the lists
        ' to match it. Reselecting the same entity keeps the current query.
        If Fetch Is Nothing OrElse lstEntity.SelectedItem.ToString <> Fetch.Entity.Name Then
            Fetch = New FetchXML.Fetch(lstEntity.SelectedItem.ToString)
            LoadAttributes()
            LoadFilters()
            LoadLinkedEntities()
            LoadOrders()
        End If
    End Sub

    ''' <summary>
    ''' Lists hold the model objects themselves, so the edit and delete handlers can cast
    ''' SelectedItem back and act on that instance. The generated query and results are cleared
    ''' because they no longer match the model.
    ''' </summary>
    Public Sub LoadFilters()
        lstFilters.Items.Clear()
        For Each fltr As FetchXML.Filter In Fetch.Entity.Filters
            lstFilters.Items.Add(fltr)
        Next
        txtResult.Text = ""
        txtQuery.Text = ""
    End Sub

    ''' <summary>
    ''' Unlike the other Load methods, this one leaves the query and result text alone; the
    ''' attributes button clears it itself.
    ''' </summary>
    Public Sub LoadAttributes()
        lstAttributes.Items.Clear()
        For Each attr As FetchXML.Attribute In Fetch.Entity.Attributes
            lstAttributes.Items.Add(attr)
        Next
    End Sub

    Public Sub LoadLinkedEntities()
        lstLinks.Items.Clear()
        For Each link As FetchXML.LinkedEntity In Fetch.Entity.LinkedEntities
            lstLinks.Items.Add(link)
        Next
        txtResult.Text = ""
        txtQuery.Text = ""
    End Sub

    ''' <summary>
    ''' Only entity names are stored, in the order of the metadata array, and the selected name is
    ''' what a new Fetch is built from.
    ''' </summary>
    Public Sub LoadEntities()
        lstEntity.Items.Clear()
        For i As Integer = 0 To CurrentMetadata.Entities.Length - 1
            lstEntity.Items.Add(CurrentMetadata.Entities(i).Name)
        Next
    End Sub

    Public Sub LoadOrders()
        lstOrder.Items.Clear()
        For Each order As FetchXML.Order In Fetch.Entity.Orders
            lstOrder.Items.Add(order)
        Next
        txtResult.Text = ""
        txtQuery.Text = ""
    End Sub

    ''' <summary>
    ''' A new, empty filter goes to the dialog and is added to the entity only on OK. The list is
    ''' reloaded either way, which also clears the generated text.
    ''' </summary>
    Private Sub btnAddFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddFilter.Click
        If lstEntity.SelectedIndex = -1 Then
            MessageBox.Show("Select an entity.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim fltr As New FetchXML.Filter
        Dim frmFiltr As New frmFilter(fltr, GetEntity(Fetch.Entity.Name))
        Select Case frmFiltr.ShowDialog
            Case DialogResult.OK
                Fetch.Entity.Filters.Add(fltr)
        End Select
        frmFiltr.Dispose()
        LoadFilters()
    End Sub

    Private Sub btnEditFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditFilter.Click
        If lstFilters.SelectedIndex = -1 Then
            MessageBox.Show("Select a filter.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' The dialog receives the filter object held in the list, and on OK only the list is
        ' rebuilt, so any change is carried by that same object.
        Dim fltr As FetchXML.Filter = DirectCast(lstFilters.SelectedItem, FetchXML.Filter)
        Dim frmFiltr As New frmFilter(fltr, GetEntity(Fetch.Entity.Name))
        If frmFiltr.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            LoadFilters()
        End If
        frmFiltr.Dispose()
    End Sub

    Private Sub btnDeleteFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteFilter.Click
        If lstFilters.SelectedIndex = -1 Then
            MessageBox.Show("Select a filter.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' The selected model object is removed, then the list is reloaded so it stays in step with
        ' the model.
        If MessageBox.Show("Are you sure that you want to delete this filter?", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Fetch.Entity.Filters.Remove(DirectCast(lstFilters.SelectedItem, FetchXML.Filter))
            LoadFilters()
        End If
    End Sub

    ''' <summary>
    ''' The whole Orders collection goes to the dialog, and on OK the list is refilled from it the
    ''' same way LoadOrders does.
    ''' </summary>
    Private Sub btnEditOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditOrder.Click
        If Fetch Is Nothing Then
            MessageBox.Show("Select an entity.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim frmOrdr As New frmOrder(Fetch.Entity.Orders, GetEntity(Fetch.Entity.Name))
        If frmOrdr.ShowDialog = Windows.Forms.DialogResult.OK Then
            lstOrder.Items.Clear()
            For Each ordr As FetchXML.Order In Fetch.Entity.Orders
                lstOrder.Items.Add(ordr)
            Next
            txtResult.Text = ""
            txtQuery.Text = ""
        End If
    End Sub

    Private Sub btnAddLinkElement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddLinkElement.Click
        If Fetch Is Nothing Then
            MessageBox.Show("Select an entity.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' With Nothing as the first argument, the result is read back from the dialog's
        ' LinkedEntity property and added only on OK.
        Dim frmLink As New frmLinkedEntity(Nothing, GetEntity(Fetch.Entity.Name))
        If frmLink.ShowDialog = Windows.Forms.DialogResult.OK Then
            Fetch.Entity.LinkedEntities.Add(frmLink.LinkedEntity)
            LoadLinkedEntities()
        End If

    End Sub

    Private Sub btnEditLinkElement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditLinkElement.Click
        If lstLinks.SelectedIndex = -1 Then
            MessageBox.Show("Select a linked-entity.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim frmLink As New frmLinkedEntity(DirectCast(lstLinks.SelectedItem, FetchXML.LinkedEntity), GetEntity(Fetch.Entity.Name))
        If frmLink.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Replace swaps the listed object for the one the dialog returns, since that result
            ' may be a different instance from the one it was given.
            Fetch.Entity.LinkedEntities.Replace(DirectCast(lstLinks.SelectedItem, FetchXML.LinkedEntity), frmLink.LinkedEntity)
            LoadLinkedEntities()
        End If
    End Sub

    Private Sub btnDeleteLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteLink.Click
        ' Unlike the other buttons, an empty selection here exits without a warning.
        If lstLinks.SelectedIndex = -1 Then Exit Sub
        If MessageBox.Show("Are you sure that you want to delete this linked-entity?", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK Then
            Fetch.Entity.LinkedEntities.Remove(DirectCast(lstLinks.SelectedItem, FetchXML.LinkedEntity))
            LoadLinkedEntities()
        End If
    End Sub

    ''' <summary>
    ''' Recursive pretty-printer: each element starts on its own line with one tab per level,
    ''' children go one level deeper, and childless elements self-close. For example,
    ''' &lt;fetch&gt;&lt;entity name='a'&gt;&lt;attribute name='x'/&gt;&lt;/entity&gt;&lt;/fetch&gt;
    ''' becomes five CRLF-ended lines: &lt;fetch&gt;, then one tab and &lt;entity name='a'&gt;, then
    ''' two tabs and &lt;attribute name='x'/&gt;, then one tab and &lt;/entity&gt;, then
    ''' &lt;/fetch&gt;.
    ''' </summary>
    Public Function FormatXML(ByVal ptrNode As XmlNode, Optional ByVal iTabLevel As Integer = 0) As String
        Dim sOrigText As String
        Dim iRet As String = ""

        Dim sTabs As String
        Dim bOnMultiLines As Boolean
        Dim bNodeIsParentWithSingleChildTextNode As Boolean
        Dim iLoop As Integer

        With ptrNode
            Select Case .NodeType
                ' Document nodes format each child from level zero, so an indent passed by a
                ' caller does not apply to them.
                Case XmlNodeType.Document, XmlNodeType.DocumentFragment
                    For iLoop = 0 To .ChildNodes.Count - 1
                        iRet += (FormatXML(.ChildNodes(iLoop), 0))
                    Next

                Case XmlNodeType.Text
                    ' Text is put on its own line only when it shares its parent with other nodes.
                    ' Line breaks and tabs inside it collapse to spaces, and the ends are trimmed.
                    bOnMultiLines = (.ParentNode.ChildNodes.Count > 1)
                    If bOnMultiLines Then
                        sTabs = RepeatString(iTabLevel, vbTab)
                    End If

                    sOrigText = .InnerXml
                    iRet += Trim(Replace(Replace(sOrigText, vbCrLf, " "), vbTab, " "))
                    If bOnMultiLines Then iRet += vbCrLf

                Case XmlNodeType.Element
                    If .HasChildNodes Then
                        ' True only when the sole child is a text node; such an element is written
                        ' inline instead of opening a new line.
                        bNodeIsParentWithSingleChildTextNode = (.ChildNodes(0).NodeType = XmlNodeType.Text And .ChildNodes.Count = 1)
                    End If
                    ' Attributes are appended right after the name at level zero, so they get no
                    ' indent of their own.
                    iRet = RepeatString(iTabLevel, vbTab) & "<" & .Name
                    For iLoop = 0 To .Attributes.Count - 1
                        iRet += FormatXML(.Attributes(iLoop), 0)
                    Next

                    If Not .HasChildNodes Then
                        iRet += "/>" + vbCrLf
                    Else
                        If bNodeIsParentWithSingleChildTextNode Then
                            iRet += ">" + .InnerXml
                        Else
                            iRet += ">" + vbCrLf
                        End If
                        For iLoop = 0 To .ChildNodes.Count - 1
                            iRet += (FormatXML(.ChildNodes(iLoop), iTabLevel + 1))
                        Next
                        ' Outside the inline case, the closing tag gets the same indent as its
                        ' opening tag.
                        If Not bNodeIsParentWithSingleChildTextNode Then iRet &= RepeatString(iTabLevel, vbTab)
                        iRet += "</" + .Name + ">" + vbCrLf
                    End If

                ' Comments and CDATA sections are written as their inner content followed by CRLF.
                Case XmlNodeType.CDATA, XmlNodeType.Comment
                    If InStr(1, .InnerXml, vbCr) = 0 Then
                        sTabs = RepeatString(iTabLevel, vbTab)
                    End If
                    iRet += .InnerXml + vbCrLf

                Case XmlNodeType.Attribute
                    ' Values are escaped with SecurityElement.Escape and wrapped in single quotes.
                    ' For example, O'Neil becomes name='O&apos;Neil', so the quote cannot end the
                    ' value early.
                    If InStr(1, .InnerText, Chr(34)) > 0 Then
                        iRet = " " + .Name + "='" + System.Security.SecurityElement.Escape(.InnerText) + "'"
                    Else
                        iRet = " " + .Name + "='" + System.Security.SecurityElement.Escape(.InnerText) + "'"
                    End If

                ' Entity nodes produce an empty string.
                Case XmlNodeType.Entity

                ' Any other node type is written as its inner XML on its own indented line.
                Case Else
                    iRet = RepeatString(iTabLevel, vbTab) & .InnerXml & vbCrLf
            End Select
        End With

        Return iRet
    End Function

    ''' <summary>
    ''' Concatenates the string NumberOfRepeats times; a count of zero or less gives an empty
    ''' string, so level 0 means no indent.
    ''' </summary>
    Private Function RepeatString(ByVal NumberOfRepeats As Integer, ByVal RepeatingString As String)
        Dim i As Integer
        Dim CompleteString As String = ""
        For i = 1 To NumberOfRepeats
            CompleteString += RepeatingString
        Next
        Return CompleteString
    End Function

    ''' <summary>
    ''' The three checkboxes are copied into the model here because this is where their state is
    ''' read. Reparsing Fetch.ToXML through XmlDocument checks that it is well-formed and gives
    ''' FormatXML a node tree. Any error resets the cursor and shows its message.
    ''' </summary>
    Private Sub btnCreateXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateXML.Click
        If lstEntity.SelectedIndex = -1 Then
            MessageBox.Show("Select an entity.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Dim oXMLDoc As XmlDocument

        Try
            Cursor = Cursors.WaitCursor
            Fetch.Entity.AllAttributes = chkAllAttributes.Checked
            Fetch.Entity.NoAttributes = chkNoAttrib.Checked
            Fetch.Aggregate = chkAggregate.Checked
            oXMLDoc = New XmlDocument
            oXMLDoc.LoadXml(Fetch.ToXML)
            txtQuery.Text = FormatXML(oXMLDoc, 0)
            tabsMain.SelectTab(tabQuery)
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResults.Click
        Try
            ' Builds the query first when none exists. If the box is still empty, no entity was
            ' chosen or building failed, so nothing is sent.
            If txtQuery.Text.Length <= 0 Then
                Call btnCreateXML_Click(Nothing, Nothing)
                If txtQuery.Text.Length <= 0 Then Exit Sub
            End If
            Cursor = Cursors.WaitCursor

            ' The text box, not the model, is what is sent, so hand edits in the query tab are
            ' what run. Credentials come from cred and the address from CrmServiceURL.
            Dim CrmService As CRMServiceSDK.CrmService = New CRMServiceSDK.CrmService
            CrmService.Credentials = cred
            CrmService.Url = CrmServiceURL
            Dim oXMLDoc As XmlDocument
            oXMLDoc = New XmlDocument
            ' With no resolver, the reply is parsed without fetching any external DTD or entity.
            ' Only the root element is formatted, leaving out any declaration or other top-level
            ' nodes.
            oXMLDoc.XmlResolver = Nothing
            oXMLDoc.LoadXml(CrmService.Fetch(txtQuery.Text))

            txtResult.Text = FormatXML(oXMLDoc.DocumentElement)
            tabsMain.SelectTab(tabResults)
            Cursor = Cursors.Default

        Catch ex As Web.Services.Protocols.SoapException
            ' A SOAP fault shows the server's detail XML, plus any inner exception message, in the
            ' results tab instead of a dialog.
            Cursor = Cursors.Default
            txtResult.Text = ex.Detail.InnerXml & vbCrLf
            If Not ex.InnerException Is Nothing Then txtResult.Text &= ex.InnerException.Message
            tabsMain.SelectTab(tabResults)
        Catch ex As Exception
            ' Other failures also land in the results box, where the save-results handler would
            ' pick them up as text.
            txtResult.Text = ex.Message
            Cursor = Cursors.Default
            tabsMain.SelectTab(tabResults)
        End Try

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Generates the query first when the box is empty, and gives up if that still yields nothing.
    ''' </summary>
    Private Sub SaveFetchXMLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveFetchXMLToolStripMenuItem.Click
        If txtQuery.Text.Length <= 0 Then
            Call btnCreateXML_Click(Nothing, Nothing)
            If txtQuery.Text.Length <= 0 Then Exit Sub
        End If

        Dim saveDialog As New SaveFileDialog()

        ' With AddExtension and DefaultExt set, a name typed without an extension gets .xml
        ' appended.
        saveDialog.AddExtension = True
        saveDialog.DefaultExt = "xml"

        Dim fileToSave As FileStream
        If saveDialog.ShowDialog() = DialogResult.OK Then
            Dim fileLoc As String = saveDialog.FileName
            ' FileMode.Create overwrites an existing file. The writer is flushed before the stream
            ' is closed, because closing the FileStream alone does not write out the
            ' StreamWriter's buffer.
            fileToSave = New FileStream(fileLoc, FileMode.Create, FileAccess.Write)
            Dim writer As New StreamWriter(fileToSave)
            writer.WriteLine(txtQuery.Text)
            writer.Flush()
            fileToSave.Close()
        End If
    End Sub

    Private Sub SaveResultsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveResultsToolStripMenuItem.Click
        ' Missing results are produced first, either by running the existing query or by building
        ' one and then running it. A failed run leaves its error text in the results box, and that
        ' text is what gets saved.
        If txtResult.Text.Length <= 0 Then
            If txtQuery.Text.Length > 0 Then
                btnResults_Click(Nothing, Nothing)
            Else
                btnCreateXML_Click(Nothing, Nothing)
                If txtQuery.Text.Length <= 0 Then Exit Sub
                btnResults_Click(Nothing, Nothing)
            End If
        End If

        Dim saveDialog As New SaveFileDialog()

        saveDialog.AddExtension = True
        saveDialog.DefaultExt = "xml"

        Dim fileToSave As FileStream
        If saveDialog.ShowDialog() = DialogResult.OK Then
            Dim fileLoc As String = saveDialog.FileName
            ' Same write sequence as the query save, including the flush before closing.
            fileToSave = New FileStream(fileLoc, FileMode.Create, FileAccess.Write)
            Dim writer As New StreamWriter(fileToSave)
            writer.WriteLine(txtResult.Text)
            writer.Flush()
            fileToSave.Close()
        End If

    End Sub

    ''' <summary>
    ''' All-attributes and no-attributes exclude each other. Unchecking the other box fires its
    ''' handler, which clears the text again but stops there, because its own condition is then
    ''' false.
    ''' </summary>
    Private Sub chkAllAttributes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAllAttributes.CheckedChanged
        txtResult.Text = ""
        txtQuery.Text = ""
        If chkAllAttributes.Checked And chkNoAttrib.Checked Then chkNoAttrib.Checked = False
    End Sub

    Private Sub chNoAttributes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNoAttrib.CheckedChanged
        txtResult.Text = ""
        txtQuery.Text = ""
        If chkNoAttrib.Checked And chkAllAttributes.Checked Then chkAllAttributes.Checked = False
    End Sub

    Private Sub lstAttributes_ItemCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs)
        txtResult.Text = ""
        txtQuery.Text = ""
    End Sub

    ''' <summary>
    ''' Any change to the query, by hand or by code, empties the results, since they came from the
    ''' earlier text.
    ''' </summary>
    Private Sub txtQuery_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQuery.TextChanged
        txtResult.Text = ""
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dim frmAbout As New frmAbout
        frmAbout.ShowDialog()
    End Sub

    Private Sub UserQueryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserQueryToolStripMenuItem.Click
        ' The picker gets the service address and the query kind; on OK, its QueryFetchXML text
        ' becomes the new model.
        Dim frmQuery As New frmQuery(CrmServiceURL, QueryType.User)

        If frmQuery.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim oXMLDoc As XmlDocument = New XmlDocument
            oXMLDoc.XmlResolver = Nothing
            oXMLDoc.LoadXml(frmQuery.QueryFetchXML)

            tabsMain.SelectTab(tabQuery)

            ' Fetch is replaced before RefreshControls, so the entity selection it makes already
            ' matches Fetch.Entity.Name and the selection handler does not build a fresh, empty
            ' query. The query text is set last because the Load methods inside RefreshControls
            ' clear it.
            Fetch = New FetchXML.Fetch(oXMLDoc.DocumentElement)
            txtResult.Text = ""
            SuppressEntityChangeAlert = True
            RefreshControls()
            SuppressEntityChangeAlert = False
            txtQuery.Text = FormatXML(oXMLDoc, 0)
        End If
    End Sub

    Private Sub SavedQueryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavedQueryToolStripMenuItem.Click
        Dim frmQuery As New frmQuery(CrmServiceURL, QueryType.Saved)
        ' The wait cursor stays up while the picker dialog runs and is reset afterwards, whatever
        ' the result.
        Cursor = Cursors.WaitCursor
        If frmQuery.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim oXMLDoc As XmlDocument = New XmlDocument
            oXMLDoc.XmlResolver = Nothing
            oXMLDoc.LoadXml(frmQuery.QueryFetchXML)
            tabsMain.SelectTab(tabQuery)
            Fetch = New FetchXML.Fetch(oXMLDoc.DocumentElement)
            txtResult.Text = ""
            SuppressEntityChangeAlert = True
            RefreshControls()
            SuppressEntityChangeAlert = False
            txtQuery.Text = FormatXML(oXMLDoc, 0)
        End If
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects the model's entity first, then fills each list and sets the checkboxes. If the model
    ''' has both attribute flags set, checking no-attributes unchecks all-attributes through its
    ''' handler, so only no-attributes ends up checked.
    ''' </summary>
    Private Sub RefreshControls()
        lstEntity.SelectedIndex = lstEntity.FindStringExact(Fetch.Entity.Name)
        LoadAttributes()
        LoadFilters()
        LoadLinkedEntities()
        LoadOrders()
        If Fetch.Entity.AllAttributes Then
            chkAllAttributes.Checked = True
        Else
            chkAllAttributes.Checked = False
        End If
        If Fetch.Entity.NoAttributes Then
            chkNoAttrib.Checked = True
        Else
            chkNoAttrib.Checked = False
        End If
        chkAggregate.Checked = Fetch.Aggregate
    End Sub

    Private Sub btnAttributes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAttributes.Click
        If Fetch Is Nothing Then
            MessageBox.Show("Select an entity.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' The dialog works on the model's entity directly. On OK, the list is refilled and the
        ' text cleared, because LoadAttributes does not clear it.
        Dim frmAttr As New frmAttribute(Fetch.Entity)
        If frmAttr.ShowDialog() = Windows.Forms.DialogResult.OK Then
            LoadAttributes()
            txtQuery.Text = ""
            txtResult.Text = ""
        End If
    End Sub

    Private Sub FileToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileToolStripMenuItem1.Click
        Dim fileContents As Stream
        Dim loadDialog As New OpenFileDialog()

        loadDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        loadDialog.Filter = "xml files (*.xml)|*.xml|All files (*.*)|*.*"
        ' FilterIndex is 1-based, so 2 preselects the All files filter.
        loadDialog.FilterIndex = 2
        loadDialog.RestoreDirectory = True

        If loadDialog.ShowDialog() = DialogResult.OK Then
            ' The stream is closed on both the success and the failure path.
            fileContents = loadDialog.OpenFile()
            If (fileContents IsNot Nothing) Then
                Try
                    Dim streamRdr As StreamReader = New StreamReader(fileContents)
                    Dim streamContents As String = streamRdr.ReadToEnd()

                    Dim oXMLDoc As XmlDocument = New XmlDocument
                    oXMLDoc.XmlResolver = Nothing
                    ' Parsing and building the model share one Try, so text that is not XML and an
                    ' error while building the model give the same warning.
                    oXMLDoc.LoadXml(streamContents)

                    tabsMain.SelectTab(tabQuery)

                    Fetch = New FetchXML.Fetch(oXMLDoc.DocumentElement)
                    txtResult.Text = ""
                    SuppressEntityChangeAlert = True
                    RefreshControls()
                    SuppressEntityChangeAlert = False
                    txtQuery.Text = FormatXML(oXMLDoc, 0)

                    fileContents.Close()

                Catch ex As Exception
                    MessageBox.Show("Error importing file. Check that file is in proper FetchXML syntax.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    fileContents.Close()
                End Try
            End If
        End If

    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        Try
            Dim oXMLDoc As XmlDocument = New XmlDocument
            oXMLDoc.XmlResolver = Nothing
            ' Clipboard text goes through the same parse, model and refresh sequence as the file
            ' import, and any failure shows a single warning.
            oXMLDoc.LoadXml(My.Computer.Clipboard.GetText)

            tabsMain.SelectTab(tabQuery)

            Fetch = New FetchXML.Fetch(oXMLDoc.DocumentElement)
            txtResult.Text = ""
            SuppressEntityChangeAlert = True
            RefreshControls()
            SuppressEntityChangeAlert = False
            txtQuery.Text = FormatXML(oXMLDoc, 0)
        Catch ex As Exception
            MessageBox.Show("Error pasting. Check that the copied text is in proper FetchXML syntax.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
End Class
End Namespace
