' Edits one FetchXML condition in a dialog. The constructor stores the condition and its entity
' metadata. Load fills the attribute list from the entity and copies the condition's attribute,
' operator, alias and values into the controls. OK checks the entered values against the operator,
' then writes everything back to the same condition object. Cancel and failed checks leave that
' object unchanged, and DialogResult tells the caller which path was taken.
Namespace FetchXMLBuilder
Public Class frmCondition

    ' Declare Variables
    Private Condition As FetchXML.Condition
    ''' <summary>
    ''' Its attribute names fill the attribute list, so it must be set before Load runs.
    ''' </summary>
    Private Entity As MetaDataServiceSDK.EntityMetadata

    '
    ' Constructor
    '
    Public Sub New(ByVal Condition As FetchXML.Condition, ByVal Entity As MetaDataServiceSDK.EntityMetadata)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Condition = Condition
        Me.Entity = Entity

    End Sub

    '
    ' Form_Load Event
    '
    Private Sub frmCondition_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Call Local Methods
        LoadAttributes()

        ' Set Form with Condition variables
        If Me.Condition.Attribute IsNot Nothing AndAlso Me.Condition.Attribute.Length > 0 Then Me.lstAttributes.SelectedIndex = Me.lstAttributes.FindString(Me.Condition.Attribute)
        ' Selects the first operator item whose text starts with the stored operator; the stored
        ' operator must match a listed item, because Items is indexed with the FindString result.
        Me.lstOperator.SelectedItem = Me.lstOperator.Items(Me.lstOperator.FindString(Me.Condition.ConditionOperator))
        Me.txtAlias.Text = Me.Condition.AttributeAlias

        ' Add value
        Dim Value As String
        ' Each stored value goes on its own line, so the box ends with a trailing newline, which
        ' OK's blank-line filter later drops.
        For Each Value In Me.Condition.Values
            Me.txtValues.Text &= Value & vbNewLine
        Next

    End Sub

    '
    ' Loads the attributes into the listbox
    '
    Private Sub LoadAttributes()

        ' Clearing first keeps a reload from duplicating names; list order follows the order of
        ' Entity.Attributes.
        Me.lstAttributes.Items.Clear()
        For Loop1 As Integer = 0 To Me.Entity.Attributes.Length - 1
            Me.lstAttributes.Items.Add(Me.Entity.Attributes(Loop1).Name)
        Next

    End Sub

    '
    ' Cancel_Click Event
    '
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' The caller sees Cancel, and the condition is not modified.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    '
    ' OK_Click Event
    '
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Check an attribute is selected
        If Me.lstAttributes.SelectedIndex = -1 Then
            MessageBox.Show("Select an attribute.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Get values
        Dim Loop1 As Integer, Value As String
        Dim Values As ArrayList = New ArrayList()
        ' Each line is trimmed and blank lines are skipped, so lines "a", "", " b " yield the two
        ' values "a" and "b".
        For Loop1 = 0 To Me.txtValues.Lines.Length - 1
            Value = Trim(Me.txtValues.Lines(Loop1))
            If Trim(Value).Length > 0 Then Values.Add(Value)
        Next

        ' Check there are appropriate amount of values
        Select Case FetchXML.Condition.GetValueType(Me.lstOperator.SelectedItem)
            Case FetchXML.ValueType.None
                If Trim(Values.Count) > 0 Then
                    MessageBox.Show("The selected operator does not take a value.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
            Case FetchXML.ValueType.Single
                If Values.Count <= 0 Then
                    MessageBox.Show("The selected operator requires a value.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                ElseIf Values.Count > 1 Then
                    MessageBox.Show("The selected operator takes only a single value.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
            Case FetchXML.ValueType.DoubleCouple
                If Values.Count <> 2 Then
                    MessageBox.Show("The selected operator requires two and only two values.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
            Case FetchXML.ValueType.Multiple
                If Values.Count <= 0 Then
                    MessageBox.Show("The selected operator requires at least one value.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
        End Select

        ' Add to condition object
        Me.Condition.Attribute = Me.lstAttributes.SelectedItem
        Me.Condition.ConditionOperator = Me.lstOperator.SelectedItem
        Me.Condition.AttributeAlias = Me.txtAlias.Text
        ' Values are replaced rather than merged, so lines removed in the box also disappear from
        ' the condition.
        Me.Condition.Values.Clear()
        For Each Value In Values
            Me.Condition.Values.Add(Value)
        Next

        ' Close Form
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

End Class
End Namespace
