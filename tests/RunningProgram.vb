''' <summary>
''' Starts ISIS Control through its own Sub Main on a thread of its own, as the program starts, and
''' runs each step on that thread, where the window and its default instance live.
''' </summary>
Public NotInheritable Class RunningProgram
    Implements IDisposable

    Private ReadOnly uiThread As New Thread(AddressOf frmMain.Main)
    Public ReadOnly Form As frmMain

    Public Sub New()
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.IsBackground = True
        uiThread.Start()
        Dim deadline As Date = Date.Now.AddSeconds(60)
        Do While Form Is Nothing AndAlso Date.Now < deadline
            Thread.Sleep(50)
            Form = Application.OpenForms.OfType(Of frmMain)().FirstOrDefault(Function(f) f.IsHandleCreated AndAlso f.Visible)
        Loop
        If Form Is Nothing Then Throw New TimeoutException("the window did not open")
    End Sub

    ''' <summary>Runs a step on the window's thread and returns its result. A step that hangs, as a message box would, fails.</summary>
    Public Function Ui(Of T)(ByVal stepToRun As Func(Of frmMain, T)) As T
        Dim pending As IAsyncResult = Form.BeginInvoke(stepToRun, Form)
        If Not pending.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("the window stopped answering")
        Return CType(Form.EndInvoke(pending), T)
    End Function

    Public Sub Ui(ByVal stepToRun As Action(Of frmMain))
        Ui(Function(f)
               stepToRun(f)
               Return True
           End Function)
    End Sub

    ''' <summary>The status list, a line an item.</summary>
    Public Function Status() As List(Of String)
        Return Ui(Function(f) f.lstStatus.Items.Cast(Of Object)().Select(Function(item) item.ToString()).ToList())
    End Function

    ''' <summary>Picks an item of the connection list and clicks the connect button.</summary>
    Public Sub Connect(ByVal method As String)
        Ui(Sub(f)
               f.cboConnectionMethod.SelectedItem = method
               Click(f.btnDeviceConnection)
           End Sub)
    End Sub

    ''' <summary>What a mouse click on a control raises.</summary>
    Public Shared Sub Click(ByVal target As Control)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>A left-button drag across a control from one x to another, let go at the end.</summary>
    Public Shared Sub Drag(ByVal target As Control, ByVal fromX As Integer, ByVal toX As Integer)
        Raise(target, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, fromX, 5, 0))
        Raise(target, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, toX, 5, 0))
        Raise(target, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, toX, 5, 0))
    End Sub

    ''' <summary>Types text into a box and presses Enter.</summary>
    Public Shared Sub TypeAndEnter(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        Raise(box, "OnKeyPress", New KeyPressEventArgs(ChrW(Keys.Enter)))
    End Sub

    Private Shared Sub Raise(ByVal target As Control, ByVal handler As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui(Sub(f) f.Close())
        uiThread.Join(TimeSpan.FromSeconds(30))
    End Sub

End Class
