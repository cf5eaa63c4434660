Imports System.IO
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs the program's main window, My.Forms.MainForm, on one thread that owns all the forms (Mono
''' ticks Forms timers only there), with the program's own folder as working folder. Tests send
''' their bodies to that thread.
''' </summary>
Public Class UI
    Implements IDisposable

    Public Shared ReadOnly AppFolder As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "src", "bin", "Debug", "net48"))
    Public Form As MainForm
    Private ReadOnly FormsThread As Thread

    Public Sub New()
        Environment.CurrentDirectory = AppFolder
        Dim shown As New ManualResetEventSlim()
        FormsThread = New Thread(Sub()
                                      Form = ModConfig.My.MyProject.Forms.MainForm
                                      AddHandler Form.Shown, Sub() shown.Set()
                                      Application.Run(Form)
                                  End Sub)
        FormsThread.SetApartmentState(ApartmentState.STA)
        FormsThread.IsBackground = True
        FormsThread.Start()
        shown.Wait()
    End Sub

    Public Sub Run(body As Action)
        Form.Invoke(body)
    End Sub

    Public Function Run(Of T)(body As Func(Of T)) As T
        Return CType(Form.Invoke(body), T)
    End Function

    ''' <summary>Raises the control's Click event, as a user's click does.</summary>
    Public Sub Click(control As Control)
        Run(Sub() GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty}))
    End Sub

    ''' <summary>
    ''' Starts body, answers every message box it shows with the given result, enters the given
    ''' path in any file dialog it opens and accepts it, and returns the boxes' texts, one a line,
    ''' once body has ended; Nothing when no box came.
    ''' </summary>
    Public Function Answer(body As Action, result As DialogResult, Optional path As String = Nothing) As String
        Dim pending As IAsyncResult = Form.BeginInvoke(body)
        Dim texts As New List(Of String)
        While Not pending.IsCompleted
            Thread.Sleep(200)
            Dim text As String = Run(Function()
                                         For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                             If f.GetType().Name = "MessageBoxForm" And f.DialogResult = DialogResult.None Then
                                                 f.DialogResult = result
                                                 Return CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                                             ElseIf f.GetType().Name = "DialogForm" And f.Visible Then
                                                 f.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                                                 f.AcceptButton.PerformClick()
                                             End If
                                         Next
                                         Return Nothing
                                     End Function)
            If text IsNot Nothing Then texts.Add(text)
        End While
        Form.EndInvoke(pending)
        Return If(texts.Count = 0, Nothing, String.Join(vbLf, texts))
    End Function

    ''' <summary>Waits until the condition, checked on the forms' thread, holds.</summary>
    Public Sub WaitFor(condition As Func(Of Boolean), seconds As Integer)
        Dim until As Date = Now.AddSeconds(seconds)
        While Not Run(condition)
            Assert.True(Now < until, "timed out")
            Thread.Sleep(200)
        End While
    End Sub

    ''' <summary>Connects to the device stand-in on the given port, as Connect does.</summary>
    Public Sub Connect(Optional port As String = "/dev/ttyUSB-COM1")
        If Run(Function() booCommAdapterClassIsOpen And strComPortName = port) Then Return
        Disconnect()
        Run(Sub() Form.cmbMainComPort.Text = port)
        Click(Form.cmdMainConnect)
        Assert.True(Run(Function() booCommAdapterClassIsOpen))
    End Sub

    Public Sub Disconnect()
        If Run(Function() booCommAdapterClassIsOpen) Then Click(Form.cmdMainDisconnect)
    End Sub

    Public Function Log() As String
        Return Run(Function() ModConfig.My.MyProject.Forms.LogForm.txtLogBox.Text)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Run(Sub() Form.Close())
    End Sub
End Class

<CollectionDefinition("UI")>
Public Class UICollection
    Implements ICollectionFixture(Of UI)
End Class
