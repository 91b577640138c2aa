Imports FetchXMLBuilder

<Assembly: Apartment(Threading.ApartmentState.STA)>

''' <summary>
''' Closes what a test left open, so that each starts from no window.
''' </summary>
Public MustInherit Class FormTests
    <TearDown>
    Public Sub CloseForms()
        ' ToArray copies the list first, because disposing a form removes it from
        ' Application.OpenForms during the loop. Disposing every form also clears windows left by
        ' a failed test.
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToArray
            F.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' The Query or Results tab's text with its line ends as LF.
    ''' </summary>
    Protected Shared Function Text(ByVal Box As RichTextBox) As String
        Return Box.Text.Replace(vbCr, "")
    End Function

    Protected Shared Function Items(ByVal List As ListControl) As String()
        ' Only ListBox and ComboBox are handled; any other ListControl makes DirectCast throw.
        ' Items are compared by their ToString display text.
        Dim Objects As IEnumerable = If(TypeOf List Is ListBox, DirectCast(List, ListBox).Items, DirectCast(List, ComboBox).Items)
        Return Objects.Cast(Of Object).Select(Function(I) I.ToString).ToArray
    End Function
End Class

<TestFixture>
Public Class StartTests
    Inherits FormTests

    <Test>
    Public Sub StartOpensMainWindowWithFetchMetadataAndCancelEndsTheProgram()
        ' Runs the program's own start with no arguments. Run blocks until the main form closes,
        ' so the dialog's answer is queued before it. The answer captures the main form while the
        ' dialog is showing, then Cancel is expected to end the program and dispose that form.
        Dim App As New My.MyApplication
        Dim MainForm As Form = Nothing
        Expect(Of frmFetchMetadata)(Sub(F)
                                        MainForm = App.ApplicationContext.MainForm
                                        F.btnCancel.PerformClick()
                                    End Sub)
        App.Run(New String() {})
        Verify()
        Assert.That(MainForm, [Is].InstanceOf(Of frmMain))
        Assert.That(MainForm.IsDisposed, [Is].True)
    End Sub

    <Test>
    Public Sub FetchMetadataFillsTheEntityList()
        Dim Main As frmMain = Start()
        Assert.That(Main.lstEntity.Items.Cast(Of String), [Is].EqualTo({"account", "contact", "savedquery", "systemuser", "userquery"}))
    End Sub

    <Test>
    Public Sub WrongAddressShowsTheErrorAndTheDialogAgain()
        ' Built without Start so the dialog can be answered differently. Port 1 is used for the
        ' first fetch, and its error box text is captured. The dialog, shown again, is then
        ' cancelled; the queue order matches the order they appear.
        Dim Main As New frmMain
        Dim Message As String = Nothing
        Expect(Of frmFetchMetadata)(Sub(F)
                                        F.txtCRMServer.Text = "http://localhost:1"
                                        F.btnFetch.PerformClick()
                                    End Sub)
        Answer(DialogResult.OK, Sub(Text) Message = Text)
        Expect(Of frmFetchMetadata)(Sub(F) F.btnCancel.PerformClick())
        Main.Show()
        Verify()
        Assert.That(Message, Does.StartWith("Failed to retrieve metadata."))
        Assert.That(Main.IsDisposed, [Is].True)
    End Sub
End Class
