' Dialog that lets the user pick one relationship of an entity. The load handler lists every
' relationship from ReferencesTo and ReferencesFrom as a name plus a direction flag. OK resolves
' the selected entry back to its metadata object and exposes it, with its direction, through the
' public Relationship and RelationshipType fields. These fields are set only on the OK path, so a
' caller should read them after an OK result.
Imports Obnolin.FetchXMLBuilder.MetadataServiceSdk

Namespace Obnolin.FetchXMLBuilder
Public Class frmRelationship

    Public Sub New(ByVal Entity As EntityMetadata)
        InitializeComponent()

        Me.Entity = Entity
    End Sub

#Region " Variables "
    Private Entity As EntityMetadata
    Public Relationship As RelationshipMetadata
    Public RelationshipType As RelationshipType

    ''' <summary>
    ''' Pairs a name with the collection it came from, since the same name could appear in both;
    ''' ToString supplies the list box text.
    ''' </summary>
    Private Class RelationshipItem
        Public ReadOnly Name As String
        Public ReadOnly IsFrom As Boolean

        Public Sub New(ByVal Name As String, ByVal IsFrom As Boolean)
            Me.Name = Name
            Me.IsFrom = IsFrom
        End Sub

        Public Overrides Function ToString() As String
            Return Name
        End Function
    End Class
#End Region

#Region " OnLoad "
    ''' <summary>
    ''' Both directions go into one sorted list shown by name, and each entry keeps its direction.
    ''' </summary>
    Private Sub frmRelationship_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each Relationship As RelationshipMetadata In Entity.ReferencesTo
            ' IsFrom False marks entries taken from ReferencesTo.
            Me.lstRelationship.Items.Add(New RelationshipItem(Relationship.Name, False))
        Next
        For Each Relationship As RelationshipMetadata In Entity.ReferencesFrom
            Me.lstRelationship.Items.Add(New RelationshipItem(Relationship.Name, True))
        Next
    End Sub
#End Region

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Without a selection the user is warned and the dialog stays open with no result set.
        If lstRelationship.SelectedIndex = -1 Then
            MessageBox.Show("Select a relationship.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim Selected As RelationshipItem = DirectCast(lstRelationship.SelectedItem, RelationshipItem)
        Dim RelationshipName As String = Selected.Name

        ' Only the collection matching the direction of the selected entry is used, so a name
        ' present in both collections resolves to the chosen direction.
        For Each Relationship As RelationshipMetadata In Entity.ReferencesTo
            If Not Selected.IsFrom AndAlso Relationship.Name = RelationshipName Then
                Me.Relationship = Relationship
                ' Records that the match came from ReferencesTo, so the caller can tell the
                ' direction apart from the name.
                RelationshipType = Obnolin.FetchXMLBuilder.RelationshipType.ToRelationship
                DialogResult = Windows.Forms.DialogResult.OK
                Close()
                Exit Sub
            End If
        Next
        ' If no entry matches in either loop, the handler ends without setting the fields and the
        ' dialog stays open.
        For Each Relationship As RelationshipMetadata In Entity.ReferencesFrom
            If Selected.IsFrom AndAlso Relationship.Name = RelationshipName Then
                Me.Relationship = Relationship
                RelationshipType = Obnolin.FetchXMLBuilder.RelationshipType.FromRelationship
                DialogResult = Windows.Forms.DialogResult.OK
                Close()
                Exit Sub
            End If
        Next
    End Sub
End Class
End Namespace
