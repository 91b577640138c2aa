' Dialog for editing the sort orders of a query against one entity's attributes. The constructor
' copies each incoming Order into a working list, so edits in the dialog touch only those copies.
' OK replaces the contents of the caller's collection with the working list, while Cancel leaves
' the caller's collection and its Order objects untouched. The attribute list is filled from the
' entity metadata on load. The handlers change the working list and then call LoadOrder to rebuild
' the order list box from it.
Imports Obnolin.FetchXML

Namespace Obnolin.FetchXMLBuilder
Public Class frmOrder

#Region " Variables "
    Private CurrentOrders As Orders
    Private NewOrders As Orders
    Private Entity As MetadataServiceSdk.EntityMetadata
#End Region

    Public Sub New(ByVal orders As Orders, ByVal Entity As MetadataServiceSdk.EntityMetadata)
        InitializeComponent()

        Me.Entity = Entity
        Me.CurrentOrders = orders

        ' New Order objects are built rather than reused, so toggling direction here cannot alter
        ' the caller's orders before OK.
        NewOrders = New Orders()
        For Each CurrentOrder As Order In orders
            Dim NewOrder As New Order()
            NewOrder.Attribute = CurrentOrder.Attribute
            NewOrder.Descending = CurrentOrder.Descending
            NewOrders.Add(NewOrder)
        Next
    End Sub

    Public Sub LoadOrder()
        ' Rebuilding adds the same Order instances held in NewOrders, so handlers can cast
        ' SelectedItem back and edit the working list directly; the current selection is lost.
        Me.lstOrder.Items.Clear()
        For Each Order As Order In NewOrders
            Me.lstOrder.Items.Add(Order)
        Next
    End Sub

#Region " OnLoad "
    Private Sub frmOrder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        For Counter As Integer = 0 To Me.Entity.Attributes.Length - 1
            Me.lstAttributes.Items.Add(Me.Entity.Attributes(Counter).Name)
        Next
        LoadOrder()
    End Sub
#End Region

#Region " Add Attributes to Orders "
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Attributes already present in the working list are skipped, so selecting one twice never
        ' adds a duplicate order.
        For Each Attribute As String In Me.lstAttributes.SelectedItems
            Dim Exists As Boolean = False

            For Each Order As Order In NewOrders
                If Attribute = Order.Attribute Then
                    Exists = True
                    Exit For
                End If
            Next

            If Not Exists Then
                ' New orders go to the end of the list, after any existing ones.
                NewOrders.Add(New Order(Attribute, False))
            End If
        Next
        LoadOrder()
    End Sub
#End Region

#Region " Remove selected Attribute from Orders "
    Private Sub btnRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If lstOrder.SelectedIndex <> -1 Then
            ' Removal matches the selected Order instance itself, which is the one stored in
            ' NewOrders.
            Me.NewOrders.Remove(CType(lstOrder.SelectedItem, Order))
        End If
        LoadOrder()
    End Sub
#End Region

#Region " Set Attribute Sort Order "
    Private Sub btnAscending_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAscending.Click
        If lstOrder.SelectedIndex <> -1 Then
            ' Changes the shared instance in place; LoadOrder then refreshes the displayed text.
            CType(Me.lstOrder.SelectedItem, Order).Descending = False
        End If
        LoadOrder()
    End Sub

    Private Sub btnDescending_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDescending.Click
        If lstOrder.SelectedIndex <> -1 Then
            CType(Me.lstOrder.SelectedItem, Order).Descending = True
        End If
        LoadOrder()
    End Sub
#End Region

#Region " Move selected object up "
    Private Sub btnUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUp.Click
        If lstOrder.SelectedIndex <> -1 Then
            ' Example: the item at index 2 is removed, reinserted at index 1, the list is rebuilt
            ' and index 1 reselected; at index 0 nothing happens.
            Dim SelectedIndex As Integer = Me.NewOrders.IndexOf(CType(lstOrder.SelectedItem, Order))

            If SelectedIndex <> 0 Then
                Me.NewOrders.Remove(CType(lstOrder.SelectedItem, Order))
                Me.NewOrders.Insert(SelectedIndex - 1, CType(lstOrder.SelectedItem, Order))

                LoadOrder()

                ' Reselecting is needed because LoadOrder cleared the items, and it lets repeated
                ' clicks keep moving the same entry upward.
                lstOrder.SelectedItem = lstOrder.Items(SelectedIndex - 1)
            End If
        End If
    End Sub
#End Region

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'Copy new attributes to end result
        Me.CurrentOrders.Clear()
        ' The caller's collection keeps its identity and only its contents change, so the caller
        ' sees the result through the reference it passed in.
        For Each Order As Order In Me.NewOrders
            Me.CurrentOrders.Add(Order)
        Next

        'Exit
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

End Class
End Namespace
