' A dialog that edits one FetchXML filter object in place: its And/Or type, its conditions and its
' nested child filters. The constructor stores the filter and entity metadata. Load copies the
' type into the radio buttons and fills both list boxes. Each add, edit or delete button opens a
' child dialog or a confirmation, changes the filter's collections directly and then refreshes the
' matching list. The type is written back only on OK, but collection changes apply as each child
' action completes, so Cancel here leaves them in place.
Namespace FetchXMLBuilder
Public Class frmFilter
    ''' <summary>
    ''' The filter being edited; the caller holds the same reference and sees every change made
    ''' through it.
    ''' </summary>
    Private Filter As FetchXML.Filter

    ''' <summary>
    ''' Passed to each condition dialog, and its name is used to look up metadata for nested filter
    ''' dialogs.
    ''' </summary>
    Private Entity As MetaDataServiceSDK.EntityMetadata

    Public Sub New(ByVal Filter As FetchXML.Filter, ByVal Entity As MetaDataServiceSDK.EntityMetadata)
        MyBase.New()

        InitializeComponent()

        Me.Filter = Filter
        Me.Entity = Entity
    End Sub

    ''' <summary>
    ''' Any type other than And_Type selects the Or button, so exactly one radio button starts
    ''' checked.
    ''' </summary>
    Private Sub frmFilter_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Filter.Type = FetchXML.FilterType.And_Type Then
            radAnd.Checked = True
        Else
            radOr.Checked = True
        End If

        Call LoadConditions()

        Call LoadFilters()
    End Sub

    ''' <summary>
    ''' Rebuilds the list from Filter.Conditions so list box items match the collection; the list
    ''' box shows each condition through its ToString.
    ''' </summary>
    Private Sub LoadConditions()
        lstConditions.Items.Clear()

        Dim objCondition As FetchXML.Condition
        For Each objCondition In Filter.Conditions
            lstConditions.Items.Add(objCondition)
        Next objCondition
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the radio choice back into the filter; Cancel skips this, so the type stays as
    ''' loaded.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If radAnd.Checked = True Then
            Filter.Type = FetchXML.FilterType.And_Type
        Else
            Filter.Type = FetchXML.FilterType.Or_Type
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK

        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The new condition joins the collection only if the condition dialog returns OK;
        ' otherwise it is discarded.
        Dim Condition As New FetchXML.Condition

        Dim frmCondition As New frmCondition(Condition, Entity)
        Dim DialogResult As DialogResult = frmCondition.ShowDialog()
        frmCondition.Dispose()

        If DialogResult = Windows.Forms.DialogResult.OK Then
            Filter.Conditions.Add(Condition)

            Call LoadConditions()
        End If
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If lstConditions.SelectedIndex = -1 Then
            MessageBox.Show("Select a condition.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If

        ' The selected item is the same object held in Filter.Conditions, so the condition dialog
        ' edits it in place and only the list text needs refreshing.
        Dim SelectedCondition As FetchXML.Condition = lstConditions.SelectedItem

        Dim frmCondition As New frmCondition(SelectedCondition, Entity)
        Dim DialogResult As DialogResult = frmCondition.ShowDialog()
        frmCondition.Dispose()

        If DialogResult = Windows.Forms.DialogResult.OK Then
            Call LoadConditions()
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If lstConditions.SelectedIndex = -1 Then
            MessageBox.Show("Select a condition.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If

        If lstConditions.SelectedIndex <> -1 Then
            Dim DialogResult As DialogResult = MessageBox.Show("Are you sure that you want to delete this condition?", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If DialogResult = Windows.Forms.DialogResult.Yes Then
                Filter.Conditions.Remove(lstConditions.SelectedItem)

                Call LoadConditions()
            End If
        End If
    End Sub

    Public Sub LoadFilters()
        lstFilters.Items.Clear()

        Dim objFilter As FetchXML.Filter
        For Each objFilter In Filter.Filters
            lstFilters.Items.Add(objFilter)
        Next objFilter
    End Sub

    Private Sub btnAddFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddFilter.Click
        Dim objFilter As New FetchXML.Filter

        ' Opens another instance of this same dialog for the child filter, so filters can nest to
        ' any depth; its metadata comes from Helpers.GetEntity using the current entity's name.
        Dim frmFilter As New frmFilter(objFilter, Helpers.GetEntity(Entity.Name))
        Dim DialogResult As DialogResult = frmFilter.ShowDialog()
        frmFilter.Dispose()

        If DialogResult = Windows.Forms.DialogResult.OK Then
            Filter.Filters.Add(objFilter)
        End If

        Call LoadFilters()
    End Sub

    Private Sub btnEditFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditFilter.Click
        If lstFilters.SelectedIndex = -1 Then
            MessageBox.Show("Select a filter.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If

        ' As with conditions, the child filter is edited in place, including anything added inside
        ' the nested dialog.
        Dim SelectedFilter As FetchXML.Filter = lstFilters.SelectedItem

        Dim frmFilter As New frmFilter(SelectedFilter, Helpers.GetEntity(Entity.Name))
        Dim DialogResult As DialogResult = frmFilter.ShowDialog()
        frmFilter.Dispose()

        If DialogResult = Windows.Forms.DialogResult.OK Then
            Call LoadFilters()
        End If
    End Sub

    Private Sub btnDeleteFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteFilter.Click
        If lstFilters.SelectedIndex = -1 Then
            MessageBox.Show("Select a filter.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If

        Dim DialogResult As DialogResult = MessageBox.Show("Are you sure that you want to delete this filter?", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If DialogResult = Windows.Forms.DialogResult.Yes Then
            ' Removing a child filter drops all of its conditions and nested filters from this
            ' filter's tree.
            Filter.Filters.Remove(lstFilters.SelectedItem)

            Call LoadFilters()
        End If
    End Sub
End Class
End Namespace
