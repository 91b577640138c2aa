' Runs a dialog that edits one FetchXML linked entity: the entity joined in, the attribute on each
' side of the join, the link type, the alias, the returned attributes, the orders and the filters.
' The constructor works on a copy of the incoming link, and callers read the edited result from
' LinkedEntity after OK. On load, the existing link's values are put back into the controls.
' Choosing another entity, by hand or through the relationship picker, replaces LinkedEntity with
' an empty one and reloads the lists. btnOK_Click then writes the control state back into
' LinkedEntity.
Imports FetchXML

Namespace FetchXMLBuilder
Public Class frmLinkedEntity
    ''' <summary>
    ''' Holds the link being edited. It stays Nothing until an entity is picked when the form was
    ''' opened with Nothing, and holds the result once OK is pressed.
    ''' </summary>
    Public LinkedEntity As FetchXML.LinkedEntity
    ''' <summary>
    ''' Metadata of the entity the link hangs from; its attributes fill lstTo and it is handed to
    ''' frmRelationship.
    ''' </summary>
    Dim Entity As MetadataServiceSdk.EntityMetadata
    Public Sub New(ByVal LinkedEntity As FetchXML.LinkedEntity, ByVal Entity As MetadataServiceSdk.EntityMetadata)
        MyBase.New()
        InitializeComponent()

        ' Cloning lets Cancel leave the caller's object untouched, since all edits land on the
        ' copy.
        If LinkedEntity IsNot Nothing Then Me.LinkedEntity = CloneLinkedEntity(LinkedEntity)
        Me.Entity = Entity
    End Sub

    ''' <summary>
    ''' Builds new objects for the link, its orders, filters and conditions, so later edits to these
    ''' collections do not reach Source.
    ''' </summary>
    Private Function CloneLinkedEntity(ByVal Source As FetchXML.LinkedEntity) As FetchXML.LinkedEntity
        Dim LinkedEntity As New FetchXML.LinkedEntity(Source.Name)
        LinkedEntity.LinkType = Source.LinkType
        LinkedEntity.LinkTo = Source.LinkTo
        LinkedEntity.LinkFrom = Source.LinkFrom
        LinkedEntity.LinkAlias = Source.LinkAlias
        LinkedEntity.AllAttributes = Source.AllAttributes
        ' Strings are immutable, so adding each name gives an independent attribute list.
        For Each Attribute As String In Source.Attributes
            LinkedEntity.Attributes.Add(Attribute)
        Next
        For Each Order As Order In Source.Orders
            Dim NewOrder As New Order
            NewOrder.Attribute = Order.Attribute
            NewOrder.Descending = Order.Descending
            LinkedEntity.Orders.Add(NewOrder)
        Next
        For Each Filter As Filter In Source.Filters
            Dim NewFilter As New Filter
            NewFilter.Type = Filter.Type
            ' Each condition is rebuilt with its own Values list, so editing a value in the copy
            ' leaves the source condition as it was.
            For Each srcCondition As FetchXML.Condition In Filter.Conditions
                Dim dstCondition As New FetchXML.Condition
                dstCondition.Aggregate = srcCondition.Aggregate
                dstCondition.Attribute = srcCondition.Attribute
                dstCondition.AttributeAlias = srcCondition.AttributeAlias
                dstCondition.ConditionOperator = srcCondition.ConditionOperator
                For Each value As String In srcCondition.Values
                    dstCondition.Values.Add(value)
                Next
                NewFilter.Conditions.Add(dstCondition)
            Next
            LinkedEntity.Filters.Add(NewFilter)
        Next

        Return LinkedEntity
    End Function

    Private Sub frmLinkedEntity_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Entities must be listed before the FindString lookup below can locate the link's entity
        ' name.
        LoadEntities()
        If LinkedEntity IsNot Nothing Then
            LoadTo()
            LoadFrom(LinkedEntity.Name)
            LoadAttributes(LinkedEntity.Name)
            LoadOrders()
            LoadFilters()
            ' Selecting the item raises SelectedIndexChanged, but the name equals
            ' LinkedEntity.Name, so the handler neither prompts nor rebuilds and the restored data
            ' survives.
            lstEntity.SelectedItem = lstEntity.Items(lstEntity.FindString(LinkedEntity.Name))
            ' A Nothing or empty link type leaves lstType at its default selection.
            If LinkedEntity.LinkType IsNot Nothing AndAlso _
                LinkedEntity.LinkType.Length > 0 Then _
                lstType.SelectedItem = lstType.Items(lstType.FindString(LinkedEntity.LinkType))
            If LinkedEntity.LinkFrom IsNot Nothing AndAlso _
                LinkedEntity.LinkFrom.Length > 0 Then _
                lstFrom.SelectedIndex = lstFrom.FindString(LinkedEntity.LinkFrom)
            If LinkedEntity.LinkTo IsNot Nothing AndAlso _
                LinkedEntity.LinkTo.Length > 0 Then _
                lstTo.SelectedIndex = lstTo.FindString(LinkedEntity.LinkTo)
            If LinkedEntity.LinkAlias IsNot Nothing Then txtAlias.Text = LinkedEntity.LinkAlias
            chkAllAttributes.Checked = LinkedEntity.AllAttributes
            ' Attribute checks are restored only when not all attributes are returned; names
            ' missing from the metadata list (FindString gives -1) are skipped.
            If Not LinkedEntity.AllAttributes Then
                For Each Attribute As String In LinkedEntity.Attributes
                    If lstAttributes.FindString(Attribute) >= 0 Then lstAttributes.SetItemChecked(lstAttributes.FindString(Attribute), True)
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the entity list from Helpers.CurrentMetadata in the order its entities appear.
    ''' </summary>
    Private Sub LoadEntities()
        lstEntity.Items.Clear()
        For ctr As Integer = 0 To Helpers.CurrentMetadata.Entities.Length - 1
            lstEntity.Items.Add(Helpers.CurrentMetadata.Entities(ctr).Name)
        Next
    End Sub

    ''' <summary>
    ''' The "to" side lists the parent entity's attributes, taken from the Entity passed to the
    ''' constructor.
    ''' </summary>
    Private Sub LoadTo()
        lstTo.Items.Clear()
        For ctr As Integer = 0 To Entity.Attributes.Length - 1
            lstTo.Items.Add(Entity.Attributes(ctr).Name)
        Next
    End Sub

    ''' <summary>
    ''' The "from" side lists the attributes of the linked entity named by TargetEntity.
    ''' </summary>
    Private Sub LoadFrom(ByVal TargetEntity As String)
        lstFrom.Items.Clear()
        Dim TargetEntityMetadata As MetadataServiceSdk.EntityMetadata = Helpers.GetEntity(TargetEntity)
        For ctr As Integer = 0 To TargetEntityMetadata.Attributes.Length - 1
            lstFrom.Items.Add(TargetEntityMetadata.Attributes(ctr).Name)
        Next
    End Sub

    Private Sub LoadAttributes(ByVal TargetEntity As String)
        lstAttributes.Items.Clear()
        Dim TargetEntityMetadata As MetadataServiceSdk.EntityMetadata = Helpers.GetEntity(TargetEntity)
        For ctr As Integer = 0 To TargetEntityMetadata.Attributes.Length - 1
            lstAttributes.Items.Add(TargetEntityMetadata.Attributes(ctr).Name)
        Next
    End Sub

    ''' <summary>
    ''' The Order objects themselves are stored, so the list shows each one through its ToString.
    ''' </summary>
    Private Sub LoadOrders()
        lstOrder.Items.Clear()
        For Each Order As Order In LinkedEntity.Orders
            lstOrder.Items.Add(Order)
        Next
    End Sub

    ''' <summary>
    ''' Filter objects are stored as items, so the edit and delete buttons can use SelectedItem as
    ''' the filter itself.
    ''' </summary>
    Private Sub LoadFilters()
        lstFilters.Items.Clear()
        For Each Filter As Filter In LinkedEntity.Filters
            lstFilters.Items.Add(Filter)
        Next
    End Sub

    Private Sub lstEntity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstEntity.SelectedIndexChanged
        ' The index is -1 when the relationship button clears the selection; nothing is done then.
        If lstEntity.SelectedIndex = -1 Then Return
        ' If the user cancels the switch, the previous entity is reselected; that re-raises this
        ' event with the same name, so the rebuild below is skipped.
        If LinkedEntity IsNot Nothing AndAlso _
            lstEntity.SelectedItem.ToString <> LinkedEntity.Name AndAlso _
            MessageBox.Show("Changing the linked entity will invalidate the other data collected on this form.", Application.ProductName, _
                                    MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Cancel Then _
            lstEntity.SelectedItem = lstEntity.Items(lstEntity.FindString(LinkedEntity.Name)) : Return

        ' A new LinkedEntity drops any orders, filters, attributes and link settings, and every
        ' list is reloaded for the chosen entity.
        If LinkedEntity Is Nothing OrElse lstEntity.SelectedItem.ToString <> LinkedEntity.Name Then
            LinkedEntity = New FetchXML.LinkedEntity(lstEntity.SelectedItem.ToString)
            LoadTo()
            LoadFrom(lstEntity.SelectedItem.ToString)
            LoadAttributes(lstEntity.SelectedItem.ToString)
            LoadOrders()
            LoadFilters()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Without a chosen entity, LinkedEntity can still be Nothing, so OK is refused.
        If lstEntity.SelectedIndex = -1 Then
            MessageBox.Show("Select an entity.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If
        ' Lists with no selection leave the link's current value unchanged.
        If lstTo.SelectedIndex > -1 Then LinkedEntity.LinkTo = lstTo.SelectedItem.ToString
        If lstFrom.SelectedIndex > -1 Then LinkedEntity.LinkFrom = lstFrom.SelectedItem.ToString
        If lstType.SelectedIndex <> -1 Then LinkedEntity.LinkType = lstType.SelectedItem.ToString
        ' The alias is always overwritten, so an empty box stores an empty alias.
        LinkedEntity.LinkAlias = txtAlias.Text
        LinkedEntity.AllAttributes = chkAllAttributes.Checked
        ' The attribute list is replaced only when specific attributes are chosen; with all
        ' attributes checked, the earlier list is kept.
        If Not chkAllAttributes.Checked Then
            LinkedEntity.Attributes.Clear()
            For Each checkedItem As String In lstAttributes.CheckedItems
                LinkedEntity.Attributes.Add(checkedItem)
            Next
        End If
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub btnEditOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditOrder.Click
        If lstEntity.SelectedIndex = -1 Then
            MessageBox.Show("Select an entity.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If
        ' frmOrder receives LinkedEntity.Orders itself, and the list is refreshed when it returns
        ' OK.
        Dim frmOrder As frmOrder = New frmOrder(LinkedEntity.Orders, Helpers.GetEntity(LinkedEntity.Name))
        If frmOrder.ShowDialog = Windows.Forms.DialogResult.OK Then
            LoadOrders()
        End If
    End Sub

    Private Sub btnAddFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddFilter.Click
        If lstEntity.SelectedIndex = -1 Then
            MessageBox.Show("Select an entity.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If
        ' The new filter joins the link only on OK; the list is reloaded in either case.
        Dim Filter As New FetchXML.Filter
        Dim frmFilter As New frmFilter(Filter, Helpers.GetEntity(LinkedEntity.Name))
        If frmFilter.ShowDialog() = Windows.Forms.DialogResult.OK Then
            LinkedEntity.Filters.Add(Filter)
        End If
        frmFilter.Dispose()
        LoadFilters()
    End Sub

    Private Sub btnEditFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditFilter.Click
        If lstFilters.SelectedIndex = -1 Then
            MessageBox.Show("Select a filter.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If
        ' The selected filter is handed to frmFilter as the very object held in
        ' LinkedEntity.Filters.
        Dim Filter As FetchXML.Filter = lstFilters.SelectedItem
        Dim frmFilter As New frmFilter(Filter, Helpers.GetEntity(LinkedEntity.Name))
        If frmFilter.ShowDialog() = Windows.Forms.DialogResult.OK Then LoadFilters()
        frmFilter.Dispose()
    End Sub

    Private Sub btnDeleteFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteFilter.Click
        If lstFilters.SelectedItem Is Nothing Then
            MessageBox.Show("Select a filter.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If
        If MessageBox.Show("Are you sure that you want to delete this filter?", Application.ProductName, _
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' Removes the filter by the object reference stored in the list.
            LinkedEntity.Filters.Remove(lstFilters.SelectedItem)
            LoadFilters()
        End If
    End Sub

    Private Sub btnRelationship_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRelationship.Click
        ' The warning is shown only when an entity is already chosen, since otherwise there is
        ' nothing to lose.
        If lstEntity.SelectedIndex <> -1 AndAlso _
             MessageBox.Show("Changing the linked entity will invalidate the other data collected on this form.", Application.ProductName, _
                                    MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Cancel Then _
            Return
        ' Relationships are offered from the parent entity's metadata.
        Dim frmRelationship As frmRelationship = New frmRelationship(Entity)
        If frmRelationship.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Clearing the link and the selection makes the entity selection below build a fresh
            ' link without asking again, even when it selects the entity already chosen.
            LinkedEntity = Nothing
            lstEntity.SelectedIndex = -1
            ' For FromRelationship the linked entity is the referenced one, with the parent's
            ' referencing attribute on the "to" side. In the other case the roles swap. The entity
            ' is selected first because its handler reloads lstTo and lstFrom, which would wipe
            ' earlier selections.
            If frmRelationship.RelationshipType = FetchXMLBuilder.RelationshipType.FromRelationship Then
                lstEntity.SelectedItem = lstEntity.Items(lstEntity.FindString(frmRelationship.Relationship.ReferencedEntity))
                lstTo.SelectedItem = lstTo.Items(lstTo.FindString(frmRelationship.Relationship.ReferencingAttribute))
                lstFrom.SelectedItem = lstFrom.Items(lstFrom.FindString(frmRelationship.Relationship.ReferencedAttribute))
            Else
                lstEntity.SelectedItem = lstEntity.Items(lstEntity.FindString(frmRelationship.Relationship.ReferencingEntity))
                lstTo.SelectedItem = lstTo.Items(lstTo.FindString(frmRelationship.Relationship.ReferencedAttribute))
                lstFrom.SelectedItem = lstFrom.Items(lstFrom.FindString(frmRelationship.Relationship.ReferencingAttribute))
            End If
        End If
    End Sub
End Class
End Namespace
