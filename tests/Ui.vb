Imports System.Reflection
Imports FetchXMLBuilder

''' <summary>
''' Drives the program's modal dialogs the way a user would: each expected dialog is answered from
''' a timer on the UI thread once it shows, in the order the test queued them.
''' </summary>
Friend Module Ui
    Private ReadOnly Pending As New Queue(Of KeyValuePair(Of String, Action(Of Form)))
    Private ReadOnly Seen As New HashSet(Of Form)
    Private ReadOnly Failures As New List(Of Exception)
    Private Clock As Timer

    ''' <summary>
    ''' The stand-in server's address, as a user types it into the Fetch Metadata dialog.
    ''' </summary>
    Friend ReadOnly Property Server() As String
        Get
            Return If(Environment.GetEnvironmentVariable("CRM_STANDIN_URL"), "http://localhost:5555")
        End Get
    End Property

    ''' <summary>
    ''' Queues Action for the next visible form whose type is named TypeName (a message box is
    ''' "MessageBoxForm").
    ''' </summary>
    Friend Sub Expect(ByVal TypeName As String, ByVal Action As Action(Of Form))
        If Clock Is Nothing Then
            Clock = New Timer With {.Interval = 50}
            AddHandler Clock.Tick, AddressOf Tick
            AddHandler Application.ThreadException, Sub(S, E) Failures.Add(E.Exception)
            Clock.Start()
        End If
        Pending.Enqueue(New KeyValuePair(Of String, Action(Of Form))(TypeName, Action))
    End Sub

    Friend Sub Expect(Of T As Form)(ByVal Action As Action(Of T))
        Expect(GetType(T).Name, Sub(F) Action(DirectCast(F, T)))
    End Sub

    ''' <summary>
    ''' Answers the next message box with Result and hands its text to Check.
    ''' </summary>
    Friend Sub Answer(ByVal Result As DialogResult, Optional ByVal Check As Action(Of String) = Nothing)
        Expect("MessageBoxForm", Sub(F)
                                     If Check IsNot Nothing Then Check(F.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F))
                                     F.DialogResult = Result
                                 End Sub)
    End Sub

    ''' <summary>
    ''' Types Path into the next open or save file dialog and presses its Open or Save button.
    ''' </summary>
    Friend Sub ChooseFile(ByVal Path As String)
        Expect("DialogForm", Sub(F)
                                 Dim Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
                                 Dim Dialog As Object = F.GetType.GetField("owner", Flags).GetValue(F)
                                 DirectCast(GetType(FileDialog).GetField("fileNameComboBox", Flags).GetValue(Dialog), ComboBox).Text = Path
                                 DirectCast(GetType(FileDialog).GetField("openSaveButton", Flags).GetValue(Dialog), Button).PerformClick()
                             End Sub)
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        If Pending.Count = 0 Then Return
        ' A dialog that closed may show again (the Fetch Metadata dialog after a failure).
        Seen.RemoveWhere(Function(F) Not F.Visible OrElse Not Application.OpenForms.Cast(Of Form).Contains(F))
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToArray
            If F.Visible AndAlso Not Seen.Contains(F) AndAlso F.GetType.Name = Pending.Peek.Key Then
                Seen.Add(F)
                Dim Action As Action(Of Form) = Pending.Dequeue.Value
                F.BeginInvoke(New MethodInvoker(Sub()
                                                    Try
                                                        Action(F)
                                                    Catch ex As Exception
                                                        Failures.Add(ex)
                                                        F.Close()
                                                    End Try
                                                End Sub))
                Return
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fails when a queued dialog never showed, or its answer or the program's event handler threw;
    ''' clears the queue.
    ''' </summary>
    Friend Sub Verify()
        Application.DoEvents()
        Dim Left As String() = Pending.Select(Function(P) P.Key).ToArray
        Dim Errors As Exception() = Failures.ToArray
        Pending.Clear()
        Failures.Clear()
        If Errors.Length > 0 Then Throw New AssertionException("A dialog's answer failed: " & Errors(0).ToString)
        Assert.That(Left, [Is].Empty, "Dialogs that never showed")
    End Sub

    ''' <summary>
    ''' Opens the main window as the start does and fetches the stand-in server's metadata.
    ''' </summary>
    Friend Function Start() As frmMain
        Dim Main As New frmMain
        Expect(Of frmFetchMetadata)(Sub(F)
                                        F.txtCRMServer.Text = Server
                                        F.btnFetch.PerformClick()
                                    End Sub)
        Main.Show()
        Verify()
        Return Main
    End Function

    ''' <summary>
    ''' Picks an entity in the main window as a user does in its list.
    ''' </summary>
    Friend Sub Pick(ByVal Main As frmMain, ByVal EntityName As String)
        Main.lstEntity.SelectedIndex = Main.lstEntity.FindStringExact(EntityName)
    End Sub
End Module
