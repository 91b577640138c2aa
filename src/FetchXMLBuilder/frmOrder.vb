' Lets the user edit the sort orders for an entity's attributes on a working copy, and writes the
' result back to the caller's Orders collection only on OK. The constructor copies each Order into
' NewOrders. The add, remove, direction and move-up handlers change only NewOrders, then call
' LoadOrder to redraw lstOrder from it. btnOK empties the caller's collection and refills it from
' NewOrders, so the caller sees the result in the same object it passed in; Cancel leaves that
' object as it was.
Imports FetchXML

Namespace FetchXMLBuilder
Public Class frmOrder

    ''' <summary>
    ''' The caller's collection, left untouched until OK replaces its contents.
    ''' </summary>
    Private CurrentOrders As Orders
    ''' <summary>
    ''' Working copy that every edit handler changes.
    ''' </summary>
    Private NewOrders As Orders
    Private Entity As MetaDataServiceSDK.EntityMetadata

    Sub New(ByVal orders As Orders, ByVal Entity As MetaDataServiceSDK.EntityMetadata)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Entity = Entity
        CurrentOrders = orders
        NewOrders = New Orders
        ' Copying each Order instead of sharing it keeps direction changes made here out of
        ' CurrentOrders if the dialog is cancelled.
        For Each item As Order In orders
            Dim copy As New Order
            copy.Attribute = item.Attribute
            copy.Descending = item.Descending
            NewOrders.Add(copy)
        Next
    End Sub

    Sub LoadOrder()
        ' Rebuilding from scratch clears lstOrder's selection, so a handler that wants the
        ' selection kept must restore it afterward, as btnUp does. The list holds the Order
        ' objects themselves, which lets handlers cast SelectedItem back and edit the entries of
        ' NewOrders directly.
        lstOrder.Items.Clear()
        For Each item As Order In NewOrders
            lstOrder.Items.Add(item)
        Next
    End Sub

    Private Sub frmOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'load the attribute list
        Dim i As Integer
        For i = 0 To Entity.Attributes.Length - 1
            lstAttributes.Items.Add(Entity.Attributes(i).Name)
        Next
        Call LoadOrder()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        'add the selected fields

        Dim field As String
        ' An attribute that already has an order is skipped, so adding "name" twice gives one
        ' entry; new entries start ascending.
        For Each field In lstAttributes.SelectedItems
            Dim found As Boolean = False
            For Each item As Order In NewOrders
                If field = item.Attribute Then
                    found = True
                    Exit For
                End If
            Next
            If Not found Then
                NewOrders.Add(New Order(field, False))
            End If
        Next
        Call LoadOrder()
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        'removes the selected attribute

        If lstOrder.SelectedIndex <> -1 Then
            ' The selected item is the same Order object stored in NewOrders, so removing it drops
            ' that entry from the working copy.
            NewOrders.Remove(DirectCast(lstOrder.SelectedItem, Order))
        End If
        Call LoadOrder()
    End Sub

    Private Sub btnAscending_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAscending.Click
        'set sort order to ascending

        If lstOrder.SelectedIndex <> -1 Then
            DirectCast(lstOrder.SelectedItem, Order).Descending = False
        End If
        Call LoadOrder()
    End Sub

    Private Sub btnDescending_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDescending.Click
        'sets the sort order to descending

        If lstOrder.SelectedIndex <> -1 Then
            DirectCast(lstOrder.SelectedItem, Order).Descending = True
        End If
        Call LoadOrder()
    End Sub

    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        ' move the selected item up on position

        If lstOrder.SelectedIndex <> -1 Then
            Dim ind As Integer = NewOrders.IndexOf(DirectCast(lstOrder.SelectedItem, Order))
            ' Index 0 is already first, so nothing moves. An item at index 2 is removed,
            ' reinserted at 1, and the redrawn list reselects index 1 so repeated clicks keep
            ' moving it.
            If ind <> 0 Then
                NewOrders.Remove(DirectCast(lstOrder.SelectedItem, Order))
                NewOrders.Insert(ind - 1, DirectCast(lstOrder.SelectedItem, Order))
                Call LoadOrder()
                lstOrder.SelectedItem = lstOrder.Items(ind - 1)
            End If
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        'exit discards changes

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'save changes

        CurrentOrders.Clear()
        For Each item As Order In NewOrders
            CurrentOrders.Add(item)
        Next

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
End Namespace
