Imports FetchXMLBuilder

''' <summary>
''' How many values each operator takes, and frmCondition's refusal of a wrong count.
''' </summary>
<TestFixture>
Public Class ConditionTests
    Inherits FormTests

    ''' <summary>
    ''' One case for each of None, Single, DoubleCouple and Multiple, each with an operator that
    ''' GetValueType must place in it.
    ''' </summary>
    <TestCase("not-null", FetchXML.ValueType.None)>
    <TestCase("on-or-after", FetchXML.ValueType.Single)>
    <TestCase("not-between", FetchXML.ValueType.DoubleCouple)>
    <TestCase("not-in", FetchXML.ValueType.Multiple)>
    Public Sub GetValueTypeClassesTheOperator(ByVal Op As String, ByVal Expected As FetchXML.ValueType)
        Assert.That(FetchXML.Condition.GetValueType(Op), [Is].EqualTo(Expected))
    End Sub

    ''' <summary>
    ''' Values use a vertical bar for a line break, and a lone space must count as no value for in.
    ''' </summary>
    <TestCase("today", "1", "The selected operator does not take a value.")>
    <TestCase("eq", "", "The selected operator requires a value.")>
    <TestCase("eq", "1|2", "The selected operator takes only a single value.")>
    <TestCase("between", "1", "The selected operator requires two and only two values.")>
    <TestCase("in", " ", "The selected operator requires at least one value.")>
    Public Sub ConditionDialogRefusesAWrongNumberOfValues(ByVal Op As String, ByVal Values As String, ByVal Message As String)
        Start()
        Dim Condition As New FetchXML.Condition
        Dim Shown As String = Nothing
        ' The handler expects OK to be refused with a message while the dialog stays open, so
        ' Cancel then closes it.
        Expect(Of frmCondition)(Sub(C)
                                    C.lstAttributes.SelectedIndex = 0
                                    C.lstOperator.SelectedIndex = C.lstOperator.FindStringExact(Op)
                                    C.txtValues.Text = Values.Replace("|", vbCrLf)
                                    C.btnOK.PerformClick()
                                    C.btnCancel.PerformClick()
                                End Sub)
        ' The message box raised by the refused OK is answered OK, and its text is kept for the
        ' check below.
        Answer(DialogResult.OK, Sub(Text) Shown = Text)
        Assert.That(New frmCondition(Condition, GetEntity("account")).ShowDialog, [Is].EqualTo(DialogResult.Cancel))
        Verify()
        Assert.That(Shown, [Is].EqualTo(Message))
        ' A refused OK followed by Cancel must leave the condition unchanged, so its attribute
        ' stays Nothing.
        Assert.That(Condition.Attribute, [Is].Null)
    End Sub
End Class
