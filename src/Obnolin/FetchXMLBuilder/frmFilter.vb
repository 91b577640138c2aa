' Edits one FetchXML filter: its And/Or type and its conditions, each built in a child condition
' dialog that uses the entity's metadata. The list box holds the filter's own Condition objects,
' and LoadConditions rebuilds it from Filter.Conditions after each change. Adding, editing and
' deleting change the shared Filter at once, so Cancel does not undo them. The And/Or choice is
' copied to the filter only on OK.
Imports Obnolin.FetchXML

Namespace Obnolin.FetchXMLBuilder
Public Class frmFilter
    Private Filter As Filter
    Private Entity As MetadataServiceSdk.EntityMetadata
    Public Sub New(ByVal Filter As Filter, ByVal Entity As MetadataServiceSdk.EntityMetadata)
        InitializeComponent()
        Me.Filter = Filter
        Me.Entity = Entity
    End Sub
    Private Sub frmFilter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Filter.Type = FetchXML.FilterType.And Then
            radAnd.Checked = True
        Else
            radOr.Checked = True
        End If
        LoadConditions()
    End Sub
    ''' <summary>
    ''' Clears the list first so entries are not duplicated; each Condition appears by its ToString
    ''' text.
    ''' </summary>
    Private Sub LoadConditions()
        lstConditions.Items.Clear()
        For Each xCondition As Condition In Filter.Conditions
            lstConditions.Items.Add(xCondition)
        Next
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' An empty filter is refused and the dialog stays open, so OK is never returned for a filter
    ''' with no conditions.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If lstConditions.Items.Count = 0 Then
            MessageBox.Show("The filter must contain at least one condition.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        Else
            If radAnd.Checked Then
                Filter.Type = FetchXML.FilterType.And
            Else
                Filter.Type = FetchXML.FilterType.Or
            End If
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' The new Condition joins the filter only if the child dialog returns OK. The child is
    ''' disposed either way, because a form shown with ShowDialog is not disposed when it closes.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim xCondition As New Condition
        Dim frmCondition As New frmCondition(xCondition, Me.Entity)
        If frmCondition.ShowDialog = DialogResult.OK Then
            Filter.Conditions.Add(xCondition)
            LoadConditions()
        End If
        frmCondition.Dispose()
    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If lstConditions.SelectedIndex = -1 Then
            MessageBox.Show("Select a condition.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' The selected item is the very Condition stored in the filter, so the child dialog
            ' edits it in place and the list only needs redrawing.
            Dim xCondition As Condition = CType(lstConditions.SelectedItem, Condition)
            Dim frmCondition As New frmCondition(xCondition, Me.Entity)
            If frmCondition.ShowDialog = DialogResult.OK Then
                LoadConditions()
            End If
            frmCondition.Dispose()
        End If
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If lstConditions.SelectedIndex = -1 Then
            MessageBox.Show("Select a condition.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            If lstConditions.SelectedIndex <> -1 Then
                If MessageBox.Show("Are you sure that you want to delete this condition?", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    Me.Filter.Conditions.Remove(CType(lstConditions.SelectedItem, Condition))
                    LoadConditions()
                End If
            End If
        End If
    End Sub
End Class
End Namespace
