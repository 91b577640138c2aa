Namespace FetchXMLBuilder
Public Class frmAttributeProperty
    Private Att As FetchXML.Attribute

    Friend Sub New(ByVal Attribute As FetchXML.Attribute)

        ' This call is required by the windows form designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent call.
        Me.Att = Attribute
    End Sub

    Private Sub frmAttributeProperty_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        txtAlias.Text = Att.AttributeAlias
        ' This gives -1, no selection, when the attribute has no aggregate or one not in the list.
        lstAggregate.SelectedIndex = lstAggregate.FindStringExact(Att.Aggregate)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' On a modal dialog this closes the form once the handler returns.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Att.AttributeAlias = txtAlias.Text
        ' The list can't be cleared, so no selection means the aggregate is empty or not in the
        ' list; either is kept as it was.
        If lstAggregate.SelectedIndex <> -1 Then
            Att.Aggregate = lstAggregate.SelectedItem.ToString
        End If
    End Sub
End Class
End Namespace
