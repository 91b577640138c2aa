' Dialog that edits which attributes one fetch entity returns. It fills one list with the
' attribute names from the entity's metadata and another with copies of the entity's current
' attributes. The user adds names from the first list, removes entries, or edits an entry's
' properties in a child dialog. The entity itself is changed only when OK replaces its attributes
' with the working list, so Cancel leaves it as it was.
Namespace FetchXMLBuilder
Public Class frmAttribute
    ''' <summary>
    ''' The entity being edited; its Attributes collection is overwritten only by btnOK_Click.
    ''' </summary>
    Private Entity As FetchXML.Entity

    Public Sub New(ByVal Entity As FetchXML.Entity)

        ' This call is required by the windows form designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent call.
        Me.Entity = Entity
    End Sub

    Private Sub frmAttribute_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim EntityMetadata As MetaDataServiceSDK.EntityMetadata = Helpers.GetEntity(Entity.Name)
        Dim filteredAttribute As FetchXML.Attribute

        For i As Integer = 0 To EntityMetadata.Attributes.Length - 1
            lstMetaAttrib.Items.Add(EntityMetadata.Attributes(i).Name)
        Next

        Dim domdoc As New Xml.XmlDocument
        For Each att As FetchXML.Attribute In Entity.Attributes
            ' Each attribute goes out to XML and back, so property edits touch these copies and
            ' not the entity's own objects.
            domdoc.LoadXml(att.ToXML)
            filteredAttribute = New FetchXML.Attribute(domdoc.DocumentElement)
            lstAttrib.Items.Add(filteredAttribute)
        Next

        ' Sorted is set after filling, which sorts the names already added.
        lstMetaAttrib.Sorted = True

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The entity's attributes are cleared and then re-added from the list, so the list's order
        ' becomes the entity's order.
        Entity.Attributes.Clear()

        For Each obj As Object In Me.lstAttrib.Items
            Entity.Attributes.Add(obj)
        Next

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' Several names can be selected at once, and names already in the list are skipped: with
        ' "name" listed and "name" and "city" selected, only "city" is added.
        For Each str As String In lstMetaAttrib.SelectedItems
            ' check if we have it already
            Dim found As Boolean = False
            Dim att As FetchXML.Attribute
            For Each item As Object In lstAttrib.Items
                att = item
                If att.Name = str Then
                    found = True
                    Exit For
                End If
            Next
            If Not found Then
                Me.lstAttrib.Items.Add(New FetchXML.Attribute(str))
            End If
        Next
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Me.lstAttrib.Items.Remove(lstAttrib.SelectedItem)
    End Sub

    Private Sub lstAttrib_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstAttrib.DoubleClick
        ' SelectedIndex is -1 when nothing is selected, so this returns before indexing the list.
        If lstAttrib.SelectedIndex = -1 Then Exit Sub
        ' The dialog gets the listed object itself and changes it in place.
        Dim frmProperties As New frmAttributeProperty(lstAttrib.Items(lstAttrib.SelectedIndex))
        If frmProperties.ShowDialog = DialogResult.OK Then
            refreshattributes()
        End If
    End Sub

    Private Sub btnProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProperties.Click
        If lstAttrib.SelectedIndex = -1 Then Exit Sub
        Dim frmProperties As New frmAttributeProperty(lstAttrib.Items(lstAttrib.SelectedIndex))
        If frmProperties.ShowDialog = DialogResult.OK Then
            refreshattributes()
        End If
    End Sub

    Private Sub PropertiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertiesToolStripMenuItem.Click
        If lstAttrib.SelectedIndex = -1 Then Exit Sub
        Dim frmProperties As New frmAttributeProperty(lstAttrib.Items(lstAttrib.SelectedIndex))
        If frmProperties.ShowDialog = DialogResult.OK Then
            refreshattributes()
        End If
    End Sub


    ''' <summary>
    ''' Takes every item out and puts it back so the list box redraws text it does not redo for
    ''' objects changed in place.
    ''' </summary>
    Private Sub refreshattributes()
        Dim att As FetchXML.Attribute
        Dim atts As New FetchXML.Attributes
        Dim i As Integer
        For Each item As Object In lstAttrib.Items
            att = item
            atts.Add(att)
        Next
        lstAttrib.Items.Clear()
        For i = 0 To atts.Count - 1
            lstAttrib.Items.Add(atts(i))
        Next

    End Sub

End Class
End Namespace
