' A dialog that lists an entity's relationships by name and returns the one the user picks, with
' whether it came from ReferencesTo or ReferencesFrom. The constructor stores the entity. Load
' fills the list with ReferencesTo names first, then ReferencesFrom names. OK maps the selected
' name back to its metadata, sets Relationship, RelationshipType and DialogResult, then closes.
Namespace FetchXMLBuilder
Public Class frmRelationship

    ''' <summary>
    ''' Set only when OK finds a match; stays Nothing after Cancel.
    ''' </summary>
    Public Relationship As MetaDataServiceSDK.RelationshipMetadata

    Private Entity As MetaDataServiceSDK.EntityMetadata

    Public RelationshipType As RelationshipType

    Public Sub New(ByVal Entity As MetaDataServiceSDK.EntityMetadata)
        InitializeComponent()
        Me.Entity = Entity
    End Sub
    Private Sub frmRelationship_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rel As MetaDataServiceSDK.RelationshipMetadata
        For Each rel In Entity.ReferencesTo
            lstRelationship.Items.Add(rel.Name)
        Next rel

        ' Order matters: btnOK_Click relies on ReferencesTo names coming before ReferencesFrom
        ' names.
        For Each rel In Entity.ReferencesFrom
            lstRelationship.Items.Add(rel.Name)
        Next rel
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If lstRelationship.SelectedIndex = -1 Then
            MessageBox.Show("Select a relationship.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim RelName As String = lstRelationship.SelectedItem.ToString()

        ' A self-referencing relationship is listed twice under one name: the first entry stands
        ' for ReferencesTo, the second for ReferencesFrom.
        Dim IsFrom As Boolean = lstRelationship.FindStringExact(RelName) < lstRelationship.SelectedIndex
        Dim rel As MetaDataServiceSDK.RelationshipMetadata
        For Each rel In Entity.ReferencesTo
            ' Example: a name listed at indexes 2 and 5. Picking index 5 gives FindStringExact 2 <
            ' 5, so IsFrom is true and this loop skips it, landing in the ReferencesFrom loop.
            If rel.Name = RelName And Not IsFrom Then
                Me.Relationship = rel
                Me.RelationshipType = FetchXMLBuilder.RelationshipType.ToRelationship
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
                Exit Sub
            End If
        Next rel

        For Each rel In Entity.ReferencesFrom
            If rel.Name = RelName Then
                Me.Relationship = rel
                Me.RelationshipType = FetchXMLBuilder.RelationshipType.FromRelationship
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
                Exit Sub
            End If
        Next rel

    End Sub
End Class
End Namespace
