Imports FetchXMLBuilder

<Assembly: Apartment(Threading.ApartmentState.STA)>

<TestFixture>
Public Class StartTests
    <TearDown>
    Public Sub CloseForms()
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToArray
            F.Dispose()
        Next
    End Sub

    <Test>
    Public Sub StartOpensMainWindowWithFetchMetadataAndCancelEndsTheProgram()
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
