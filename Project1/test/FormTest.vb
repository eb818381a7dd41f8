<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts frmClient as the program does, in a new working folder of its own, so that
''' the journal in the folder that the form names starts empty. Clicks are answered as a person
''' would answer them: message boxes are read and closed, other dialogs filled in.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Friend Client As frmClient

    Protected Sub New()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        WindowsFormsSynchronizationContext.AutoInstall = False
        Client = Global.Project1.My.MyProject.Forms.frmClient
        Client.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Client.Close()
    End Sub

    ''' <summary>Closes the form and starts it again, as a person restarting the program.</summary>
    Friend Sub Restart()
        Client.Close()
        Client = Global.Project1.My.MyProject.Forms.frmClient
        Client.Show()
    End Sub

    Friend Sub Type(ByVal Account As String, Optional ByVal Amount As String = "100.00", Optional ByVal Tip As String = "0.00")
        Client.txtAccountNum.Text = Account
        Client.txtAmount.Text = Amount
        Client.txtTip.Text = Tip
    End Sub

    ''' <summary>
    ''' Clicks Button. Each message box that opens is read and closed; each other dialog is
    ''' answered by the next of Answers. Returns the messages shown, in order.
    ''' </summary>
    Friend Function Click(ByVal Button As Button, ParamArray ByVal Answers As Action(Of Form)()) As List(Of String)
        Dim messages As New List(Of String)
        Dim pending As New Queue(Of Action(Of Form))(Answers)
        Using timer As New Timer With {.Interval = 10}
            AddHandler timer.Tick,
                Sub()
                    For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(open) open.Modal AndAlso open.Visible).ToList()
                        If dialog.GetType().Name = "MessageBoxForm" Then
                            messages.Add(dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog))
                            dialog.Close()
                        Else
                            pending.Dequeue()(dialog)
                        End If
                    Next
                End Sub
            timer.Start()
            Button.PerformClick()
        End Using
        Assert.Empty(pending)
        Return messages
    End Function

    ''' <summary>The journal's lines, split into their fields.</summary>
    Friend Function Journal() As String()()
        Return File.ReadAllLines(Path.Combine("C:\911\DATA", "journal.txt")).Select(Function(line) line.Split("|"c)).ToArray()
    End Function

    Friend Shared Function Trans(ByVal TransId As String, Optional ByVal Tip As String = "0.00") As Action(Of Form)
        Return Sub(dialog)
                   DirectCast(dialog, frmTrans).txtTransId.Text = TransId
                   DirectCast(dialog, frmTrans).txtTip.Text = Tip
                   DirectCast(dialog, frmTrans).cmdOk.PerformClick()
               End Sub
    End Function

    Friend Shared Function Input(ByVal Text As String) As Action(Of Form)
        Return Sub(dialog)
                   DirectCast(dialog, frmInput).Input_Renamed.Text = Text
                   DirectCast(dialog, frmInput).ok.PerformClick()
               End Sub
    End Function

    Friend Shared Function Swipe(ByVal Text As String) As Action(Of Form)
        Return Sub(dialog)
                   DirectCast(dialog, frmSwipe).SwipeText.Text = Text
                   DirectCast(dialog, frmSwipe).ok.PerformClick()
               End Sub
    End Function

    ''' <summary>Closes a dialog with the window's close box.</summary>
    Friend Shared ReadOnly Shut As Action(Of Form) = Sub(dialog) dialog.Close()

    Friend Shared ReadOnly Cancel As Action(Of Form) = Sub(dialog) dialog.Controls.OfType(Of Button)().First(Function(button) button.Text = "Cancel").PerformClick()

End Class
