' Drives the main window of a FetchXML query builder that runs its queries against a CRM web
' service. On load, a metadata dialog must succeed before any entities are listed. Picking an
' entity creates a fresh FetchXML.Fetch, which the filter, linked-entity and order dialogs then
' edit. Building the query serialises Fetch, reparses it with XmlDocument and pretty-prints it
' into the query tab through the recursive FormatXML. Running the query posts that text to
' CrmService.Fetch and pretty-prints the reply. Every change to the query model clears txtQuery
' and txtResult, so the run and save handlers rebuild both on demand.
Imports System.Net
Imports System.Xml
Imports System.IO
Namespace Obnolin.FetchXMLBuilder
Public Class frmMain

    ''' <summary>
    ''' The query being built. It is Nothing until an entity is chosen, and it is set back to
    ''' Nothing when metadata is reloaded; the filter, link and order handlers reach it through
    ''' Fetch.Entity.
    ''' </summary>
    Dim Fetch As FetchXML.Fetch
    ''' <summary>
    ''' This is public and is never assigned in this class, so its value when btnResults_Click runs
    ''' comes from whatever code sets it beforehand.
    ''' </summary>
    Public CrmServiceURL As String

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim frm As New frmFetchMetadata(Me)
        ' Retry shows the same metadata dialog instance again through this label. OK lists the
        ' entities, and any other result closes the main form, so the window is never used without
        ' metadata.
        superloop:
        Select Case frm.ShowDialog()
            Case Windows.Forms.DialogResult.OK
                LoadEntities()
            Case Windows.Forms.DialogResult.Retry
                GoTo superloop
            Case Else
                Me.Close()
        End Select
    End Sub

    Private Sub FetchMetadataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FetchMetadataToolStripMenuItem.Click
        ' Nothing is cleared unless the user confirms here.
        If MessageBox.Show("Retrieving new metadata will remove all query information from the form.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK Then

            Dim frm As New frmFetchMetadata(Me)
            ' Query state is dropped only after new metadata arrives; if the dialog is cancelled,
            ' the current query stays untouched.
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                LoadEntities()
                lstAttributes.Items.Clear()
                lstFilters.Items.Clear()
                lstLinks.Items.Clear()
                lstOrder.Items.Clear()
                chkAllAttributes.Checked = False
                ' With Fetch back to Nothing, the next entity selection builds a new query without
                ' the confirmation prompt.
                Fetch = Nothing
                txtResult.Text = ""
                txtQuery.Text = ""

            End If
        End If
    End Sub

    ''' <summary>
    ''' Only stores the metadata; the entity list is refreshed separately, by LoadEntities, once the
    ''' dialog returns OK.
    ''' </summary>
    Sub SetMetadata(ByVal Metadata As Obnolin.FetchXMLBuilder.MetadataServiceSdk.Metadata)
        CurrentMetadata = Metadata
    End Sub

    Private Sub lstEntity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstEntity.SelectedIndexChanged
        ' Prompts only when a query already exists for a different entity. For example, with Fetch
        ' built for one entity, picking another asks first, while picking the first entity ever
        ' does not.
        If Not Fetch Is Nothing AndAlso lstEntity.SelectedItem.ToString <> Fetch.Entity.Name Then
            If MessageBox.Show("Changing the entity will remove all filters and linked-entities in the query.", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Cancel Then
                ' Reselecting the old entity fires this handler again, but the names then match,
                ' so neither the prompt nor the rebuild runs a second time.
                lstEntity.SelectedItem = lstEntity.Items(lstEntity.FindString(Fetch.Entity.Name))
                Exit Sub
            End If
        End If
        ' A new Fetch is created only when the entity really changes, so its filters, links and
        ' orders survive a reselection of the same entity.
        If Fetch Is Nothing OrElse lstEntity.SelectedItem.ToString <> Fetch.Entity.Name Then
            Fetch = New FetchXML.Fetch(lstEntity.SelectedItem.ToString)
            Dim entity As MetadataServiceSdk.EntityMetadata = GetEntity(lstEntity.SelectedItem.ToString)
            lstAttributes.Items.Clear()
            For i As Integer = 0 To entity.Attributes.Length - 1
                ' Every attribute starts unchecked; btnCreateXML_Click later reads the checked
                ' ones.
                lstAttributes.Items.Add(entity.Attributes(i).Name, False)
            Next
            ' Refreshes the three lists from the new Fetch, and each call also clears the stale
            ' query and results.
            LoadFilters()
            LoadLinkedEntities()
            LoadOrders()
        End If

    End Sub
    ''' <summary>
    ''' Fills the list with the Filter objects themselves rather than text, so the edit and delete
    ''' handlers can pass SelectedItem straight back to Fetch. It also clears the query and results,
    ''' because they no longer match.
    ''' </summary>
    Sub LoadFilters()
        lstFilters.Items.Clear()
        For Each filter As FetchXML.Filter In Fetch.Entity.Filters
            lstFilters.Items.Add(filter)
        Next
        txtResult.Text = ""
        txtQuery.Text = ""
    End Sub
    ''' <summary>
    ''' Same pattern as LoadFilters: the list items are the LinkedEntity objects held by Fetch, and
    ''' the outputs are cleared.
    ''' </summary>
    Sub LoadLinkedEntities()
        lstLinks.Items.Clear()
        For Each linkedEntity As FetchXML.LinkedEntity In Fetch.Entity.LinkedEntities
            lstLinks.Items.Add(linkedEntity)
        Next
        txtResult.Text = ""
        txtQuery.Text = ""
    End Sub
    ''' <summary>
    ''' Lists entity names only; GetEntity is later called with the selected name to get the full
    ''' metadata.
    ''' </summary>
    Sub LoadEntities()
        lstEntity.Items.Clear()
        For i As Integer = 0 To CurrentMetadata.Entities.Length - 1
            lstEntity.Items.Add(CurrentMetadata.Entities(i).Name)
        Next
    End Sub
    ''' <summary>
    ''' Same pattern as LoadFilters, applied to the sort orders.
    ''' </summary>
    Sub LoadOrders()
        lstOrder.Items.Clear()
        For Each order As FetchXML.Order In Fetch.Entity.Orders
            lstOrder.Items.Add(order)
        Next
        txtResult.Text = ""
        txtQuery.Text = ""
    End Sub

    Private Sub btnAddFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddFilter.Click
        ' A selected entity implies that the selection handler has already created Fetch.
        If lstEntity.SelectedIndex = -1 Then
            MessageBox.Show("Select an entity.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim filter As New FetchXML.Filter
        ' The dialog fills this new Filter instance, and it joins Fetch only when the dialog
        ' returns OK.
        Dim frm As New frmFilter(filter, GetEntity(Fetch.Entity.Name))
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Fetch.Entity.Filters.Add(filter)
        End If
        frm.Dispose()
        ' This runs even after Cancel, so the query and results are cleared either way.
        LoadFilters()
    End Sub

    Private Sub btnEditFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditFilter.Click
        If lstFilters.SelectedIndex = -1 Then
            MessageBox.Show("Select a filter.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' The list item is the same Filter instance stored in Fetch, so the dialog works on it
        ' directly and the collection needs no replace step.
        Dim filter As FetchXML.Filter = lstFilters.SelectedItem
        Dim frm As New frmFilter(filter, GetEntity(Fetch.Entity.Name))
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            LoadFilters()
        End If
        frm.Dispose()
    End Sub

    Private Sub btnDeleteFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteFilter.Click
        If lstFilters.SelectedIndex = -1 Then
            MessageBox.Show("Select a filter.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If MessageBox.Show("Are you sure that you want to delete this filter?", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' Passes the selected Filter object, which is the one held in Fetch.Entity.Filters.
            Fetch.Entity.Filters.Remove(lstFilters.SelectedItem)
            LoadFilters()
        End If

    End Sub

    Private Sub btnEditOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditOrder.Click
        If Fetch Is Nothing Then
            MessageBox.Show("Select an entity.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' The dialog receives the Orders collection itself, so on OK the list is rebuilt from that
        ' collection, just as LoadOrders does.
        Dim frm As New frmOrder(Fetch.Entity.Orders, GetEntity(Fetch.Entity.Name))
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lstOrder.Items.Clear()
            For Each order As FetchXML.Order In Fetch.Entity.Orders
                lstOrder.Items.Add(order)
            Next
            txtResult.Text = ""
            txtQuery.Text = ""
        End If
    End Sub

    Private Sub btnAddLinkElement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddLinkElement.Click
        If Fetch Is Nothing Then
            MessageBox.Show("Select an entity.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' Passing Nothing opens the dialog without an existing link; the finished link is read
        ' from frm.LinkedEntity.
        Dim frm As New frmLinkedEntity(Nothing, GetEntity(Fetch.Entity.Name))
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Fetch.Entity.LinkedEntities.Add(frm.LinkedEntity)
            LoadLinkedEntities()

        End If
    End Sub

    Private Sub btnEditLinkElement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditLinkElement.Click
        If lstLinks.SelectedIndex = -1 Then
            MessageBox.Show("Select a linked-entity.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim frm As New frmLinkedEntity(lstLinks.SelectedItem, GetEntity(Fetch.Entity.Name))
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The selected link is swapped for the dialog's result rather than assumed to have
            ' been edited in place.
            Fetch.Entity.LinkedEntities.Replace(lstLinks.SelectedItem, frm.LinkedEntity)
            LoadLinkedEntities()
        End If
    End Sub

    Private Sub btnDeleteLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteLink.Click
        ' With nothing selected, this returns without a message, unlike the filter handlers.
        If lstLinks.SelectedIndex = -1 Then Exit Sub
        If MessageBox.Show("Are you sure that you want to delete this linked-entity?", Application.ProductName, MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK Then
            Fetch.Entity.LinkedEntities.Remove(lstLinks.SelectedItem)
            LoadLinkedEntities()
        End If
    End Sub

    ''' <summary>
    ''' Turns a node tree into indented text by recursing on node type, with one tab per nesting
    ''' level. For example, &lt;a x="1"&gt;&lt;b/&gt;&lt;/a&gt; at level 0 becomes "&lt;a
    ''' x="1"&gt;", a line break, a tab, "&lt;b/&gt;", a line break, then "&lt;/a&gt;" and a line
    ''' break, because b has no children and closes itself one level deeper.
    ''' </summary>
    Public Function FormatXML(ByVal ptrNode As XmlNode, Optional ByVal iTabLevel As Integer = 0) As String
        Dim bMixedContent, bEmptyNode As Boolean
        Dim iLoop As Integer
        Dim strXML As String
        Dim strTabs As String

        strXML = ""
        With ptrNode
            Select Case .NodeType

                'These aren't node types - but represent the whole of the XML document
                Case XmlNodeType.Document, XmlNodeType.DocumentFragment
                    ' Children of a document restart at tab level 0, because the optional argument
                    ' is left out here.
                    For iLoop = 0 To ptrNode.ChildNodes.Count - 1
                        strXML = strXML & FormatXML(ptrNode.ChildNodes(iLoop))
                    Next

                    'These are really white space, but we need to be careful
                    'to detect 'mixed content', so we use a flag to track this
                Case XmlNodeType.Text
                    ' A text node with siblings counts as mixed content and is followed by a line
                    ' break; a lone text node stays inline with its element's tags.
                    bMixedContent = (.ParentNode.ChildNodes.Count > 1)

                    If (bMixedContent) Then
                        strTabs = RepeatString(iTabLevel, vbTab)
                    End If

                    ' Line breaks and tabs become spaces and the ends are trimmed; for example,
                    ' vbCrLf & "  abc" becomes three spaces then abc, and trims to "abc".
                    strXML = strXML & Trim(Replace(Replace(.InnerXml, vbCrLf, " "), vbTab, " "))

                    If (bMixedContent) Then
                        strXML = strXML & vbCrLf
                    End If

                Case XmlNodeType.Element
                    'If the element has no children, or a single text child node, then
                    'we treat it as an 'empty' element, which we don't need to add
                    'a closing tag for, and we also don't add carriage returns and
                    'tabs within the tags

                    If (.HasChildNodes) Then
                        ' bEmptyNode stays False for an element without children, which the
                        ' self-closing branch handles anyway.
                        bEmptyNode = (.ChildNodes(0).NodeType = XmlNodeType.Text And .ChildNodes.Count = 1)
                    End If

                    strXML = strXML & RepeatString(iTabLevel, vbTab) & "<" & .Name

                    ' Each attribute is rendered by the Attribute case, which supplies its own
                    ' leading space.
                    For iLoop = 0 To .Attributes.Count - 1
                        strXML = strXML & FormatXML(.Attributes(iLoop))
                    Next

                    If (Not .HasChildNodes) Then
                        ' A childless element is written self-closed, with no closing tag.
                        strXML = strXML & "/>" & vbCrLf
                    Else
                        'don't add a carriage return if we're dealing with an element
                        'that contains ONLY a text node
                        If (bEmptyNode) Then
                            strXML = strXML & ">" & .InnerXml
                        Else
                            ' An element with structured children puts its opening tag on its own
                            ' line, and its children follow one tab deeper.
                            strXML = strXML & ">" & vbCrLf
                        End If

                        For iLoop = 0 To .ChildNodes.Count - 1
                            strXML = strXML & FormatXML(.ChildNodes(iLoop), iTabLevel + 1)
                        Next

                        'don't add tabs for those closing elements, for elements that
                        'only contain text (ie. no other structure)

                        If (Not bEmptyNode) Then
                            strXML = strXML & RepeatString(iTabLevel, vbTab)
                        End If

                        ' The closing tag always ends with a line break, so sibling elements start
                        ' on fresh lines.
                        strXML = strXML & "</" & .Name & ">" & vbCrLf

                    End If

                Case XmlNodeType.Comment, XmlNodeType.CDATA
                    If (InStr(1, .InnerXml, vbCr) = 0) Then
                        strTabs = RepeatString(iTabLevel, vbTab)
                    End If

                    ' Written without indentation, followed by a line break.
                    strXML = strXML & .InnerXml & vbCrLf

                Case XmlNodeType.Attribute
                    'add the name value pair, and try to preserve any single or 
                    'double quotes embedded within the attribute value
                    If (InStr(1, .InnerText, """") > 0) Then
                        strXML = strXML & " " & .Name & "='" & Replace(Replace(.InnerText, "&", "&amp;"), "<", "&lt;") & "'"
                    Else
                        strXML = strXML & " " & .Name & "=" & """" & Replace(Replace(.InnerText, "&", "&amp;"), "<", "&lt;") & """"
                    End If

                ' Entity nodes produce no output.
                Case XmlNodeType.Entity

                Case Else
                    'Any other type of node we don't care about, just add in the
                    'tabs and carriage returns
                    strXML = strXML & RepeatString(iTabLevel, vbTab) & .InnerXml & vbCrLf
            End Select
        End With
        FormatXML = strXML
    End Function
    ''' <summary>
    ''' Concatenates the string the given number of times. For example, (3, vbTab) gives three tabs,
    ''' and zero or a negative count gives an empty string because the loop never runs.
    ''' </summary>
    Private Function RepeatString(ByVal NumberOfRepeats As Integer, ByVal RepeatingString As String)
        Dim i As Integer
        Dim strNew As String
        strNew = ""
        For i = 1 To NumberOfRepeats
            strNew = strNew & RepeatingString
        Next
        RepeatString = strNew
    End Function

    Private Sub btnCreateXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateXML.Click
        If lstEntity.SelectedIndex = -1 Then
            MessageBox.Show("Select an entity.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Try
            Cursor = Cursors.WaitCursor
            ' The all-attributes flag is copied into Fetch on every build.
            Fetch.Entity.AllAttributes = chkAllAttributes.Checked
            If Not chkAllAttributes.Checked Then
                If lstAttributes.CheckedItems.Count = 0 Then
                    MessageBox.Show("Select at least one attribute or check all attributes.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Cursor = Cursors.Default
                    Exit Sub
                End If
                ' The attribute list is rebuilt from the checked items, so attributes that have
                ' since been unchecked are dropped.
                Fetch.Entity.Attributes.Clear()
                For Each attribute As String In lstAttributes.CheckedItems
                    Fetch.Entity.Attributes.Add(attribute)
                Next
            End If
            Dim xmldoc As New XmlDocument
            ' Reparsing the generated text checks that it is well-formed and gives FormatXML a
            ' node tree; a parse error goes to the Catch and is shown in a message box.
            xmldoc.LoadXml(Fetch.ToXML)
            ' Setting txtQuery also fires txtQuery_TextChanged, which clears any earlier results.
            txtQuery.Text = FormatXML(xmldoc, 0)
            tabsMain.SelectTab(tabQuery)
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResults.Click

        Try
            ' An empty query box means the model changed since the last build, so it is rebuilt
            ' first.
            If txtQuery.Text.Length <= 0 Then
                btnCreateXML_Click(Nothing, Nothing)
                ' Still empty means the build stopped on a validation message, so nothing is sent.
                If txtQuery.Text.Length <= 0 Then Exit Sub
            End If

            Cursor = Cursors.WaitCursor
            Dim crmservice As New CrmServiceSdk.CrmService
            ' The request authenticates as the current Windows user.
            crmservice.Credentials = CredentialCache.DefaultCredentials
            crmservice.Url = CrmServiceURL
            Dim xmldoc As New XmlDocument
            ' Sends the text currently in the query box, so any hand edits made there are what
            ' runs.
            Dim strresults As String = crmservice.Fetch(txtQuery.Text)
            xmldoc.LoadXml(strresults)
            ' Only the root element is formatted, so nothing outside it reaches the results box.
            txtResult.Text = FormatXML(xmldoc.DocumentElement, 0)
            tabsMain.SelectTab(tabResults)
            Cursor = Cursors.Default
        Catch ex As Web.Services.Protocols.SoapException
            Cursor = Cursors.Default
            ' A SOAP fault shows the server's detail XML, followed by any inner exception message.
            txtResult.Text = ex.Detail.InnerXml & vbCrLf
            If (Not ex.InnerException Is Nothing) Then
                txtResult.Text &= ex.InnerException.Message
            End If
            tabsMain.SelectTab(tabResults)
        Catch ex As Exception
            txtResult.Text = ex.Message
            Cursor = Cursors.Default
            tabsMain.SelectTab(tabResults)
        End Try

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub SaveFetchXMLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveFetchXMLToolStripMenuItem.Click
        ' Same rebuild-if-empty step as btnResults_Click, so a file is never saved from an unbuilt
        ' query.
        If txtQuery.Text.Length <= 0 Then
            btnCreateXML_Click(Nothing, Nothing)
            If txtQuery.Text.Length <= 0 Then Exit Sub
        End If
        Dim SaveFile As New SaveFileDialog
        SaveFile.AddExtension = True
        SaveFile.DefaultExt = "xml"
        If SaveFile.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim strFilename As String = SaveFile.FileName
            ' FileMode.Create replaces an existing file of the same name.
            Dim fs As New FileStream(strFilename, FileMode.Create, FileAccess.Write)
            Dim sw As New StreamWriter(fs)
            ' WriteLine adds a line break after the query text.
            sw.WriteLine(txtQuery.Text)
            sw.Flush()
            fs.Close()
        End If
    End Sub

    Private Sub SaveResultsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveResultsToolStripMenuItem.Click
        ' Chains the earlier steps: with no results, it runs the query, building the query first
        ' if needed, and stops only when no query can be built.
        If txtResult.Text.Length <= 0 Then
            If txtQuery.Text.Length > 0 Then
                btnResults_Click(Nothing, Nothing)
            Else
                btnCreateXML_Click(Nothing, Nothing)
                If txtQuery.Text.Length > 0 Then
                    btnResults_Click(Nothing, Nothing)
                Else
                    Exit Sub
                End If
            End If
        End If
        Dim SaveFile As New SaveFileDialog
        SaveFile.AddExtension = True
        SaveFile.DefaultExt = "xml"
        If SaveFile.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim strFilename As String = SaveFile.FileName
            Dim fs As New FileStream(strFilename, FileMode.Create, FileAccess.Write)
            Dim sw As New StreamWriter(fs)
            sw.WriteLine(txtResult.Text)
            sw.Flush()
            fs.Close()
        End If
    End Sub

    ''' <summary>
    ''' Toggling all attributes changes the query, so both outputs are cleared.
    ''' </summary>
    Private Sub chkAllAttributes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAllAttributes.CheckedChanged
        txtResult.Text = ""
        txtQuery.Text = ""
    End Sub

    ''' <summary>
    ''' ItemCheck fires before the check state changes, but clearing the outputs does not depend on
    ''' the new state.
    ''' </summary>
    Private Sub lstAttributes_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles lstAttributes.ItemCheck
        txtResult.Text = ""
        txtQuery.Text = ""
    End Sub

    ''' <summary>
    ''' Results are tied to the exact query text, so any edit discards them.
    ''' </summary>
    Private Sub txtQuery_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQuery.TextChanged
        txtResult.Text = ""
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dim frm As New frmAbout()
        frm.ShowDialog()
    End Sub
End Class
End Namespace
