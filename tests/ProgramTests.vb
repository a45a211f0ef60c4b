''' <summary>
''' Each test starts the program afresh, with a new simulated board behind it, and drives the
''' window through its own controls as a user does.
''' </summary>
Public Class ProgramTests
    Implements IDisposable

    ''' <summary>
    ''' The initializer runs when xUnit builds the test class, which it does once per test. Building
    ''' it waits up to 60 seconds for the window to be visible and throws TimeoutException if it
    ''' never appears.
    ''' </summary>
    Private ReadOnly program As New RunningProgram()

    ''' <summary>
    ''' xUnit calls this after every test. It closes the window on its own thread and waits up to 30
    ''' seconds for that thread to end, so the next test's program starts alone.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        program.Dispose()
    End Sub

    ''' <summary>
    ''' Status lines are compared whole, so the 50-wide dot padding must match what the window
    ''' writes exactly. For example, "Connect" has 7 characters, so it gets 43 dots and then "PASS".
    ''' </summary>
    Private Shared Function Passed(ByVal stepName As String) As String
        Return stepName.PadRight(50, "."c) & "PASS"
    End Function

    <Fact>
    Public Sub StartOpensTheWindowReadyToConnect()
        ' Reads the title attribute of the assembly that holds frmMain. Single throws if the
        ' attribute is missing or repeated, so the test fails there rather than at the comparison.
        Dim title As String = GetType(frmMain).Assembly.GetCustomAttributes(GetType(Reflection.AssemblyTitleAttribute), False).Cast(Of Reflection.AssemblyTitleAttribute)().Single().Title
        Assert.Equal(title, program.Ui(Function(f) f.Text))
        ' Before any click, the list already shows "ISIS_0", so a bare click on the connect button
        ' would use it.
        Assert.Equal("ISIS_0", program.Ui(Function(f) f.cboConnectionMethod.Text))
        Assert.Equal("Connect", program.Ui(Function(f) f.btnDeviceConnection.ButtonText))
    End Sub

    <Fact>
    Public Sub ConnectByDescriptionFillsTheGridFromTheBoard()
        program.Connect("ISIS_0")

        Dim status As List(Of String) = program.Status()
        ' Assert.Contains ignores order, so this checks only that each step logged a full PASS
        ' line somewhere.
        For Each stepName As String In {"Connect", "Reset", "Input purge", "Output purge"}
            Assert.Contains(Passed(stepName), status)
        Next
        program.Ui(Sub(f)
                       ' After a good connect, the button reads "Disconnect". The grid, the
                       ' selected servo 0, the recall mode and the acceleration all hold the
                       ' values the simulated board answered with.
                       Assert.Equal("Disconnect", f.btnDeviceConnection.ButtonText)
                       Assert.Equal("Servo7", f.txtServo7Name.Text)
                       Assert.Equal("Pos6", f.txtServo7Pos6Name.Text)
                       Assert.Equal("Pos0", f.txtServo3Pos0Name.Text)
                       Assert.Equal("0.000", f.txtServo7DutyCycle7.Text)
                       Assert.Equal("0.010", f.txtServo7Acceleration.Text)
                       Assert.True(f.rboServo0.Checked)
                       Assert.True(f.rboServoRecallPosition.Checked)
                       Assert.Equal("0.010", f.txtServoAcceleration.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub ConnectByIndexReachesOnlyDeviceZero()
        ' Index 3 fails, leaving FAIL as the last line and the button unchanged. Connecting with
        ' index 0 on the same window then passes, so a failed attempt leaves the window able to
        ' connect again.
        program.Connect("USB Device 3")
        Assert.Equal("Connect".PadRight(50, "."c) & "FAIL", program.Status().Last())
        Assert.Equal("Connect", program.Ui(Function(f) f.btnDeviceConnection.ButtonText))

        program.Connect("USB Device 0")
        Assert.Contains(Passed("Output purge"), program.Status())
        Assert.Equal("Servo4", program.Ui(Function(f) f.txtServo4Name.Text))
    End Sub

    <Fact>
    Public Sub DisconnectClosesTheDeviceAndStopsTheRepeat()
        program.Connect("ISIS_0")
        ' A non-zero interval turns the timer on, as the next line asserts. That is what makes its
        ' later stop a real effect of the disconnect.
        program.Ui(Sub(f) f.numRepeatInterval.Value = 5000)
        Assert.True(program.Ui(Function(f) f.tmrRepeatInterval.Enabled))

        program.Ui(Sub(f) RunningProgram.Click(f.btnDeviceConnection))

        Assert.Equal(Passed("Disconnect"), program.Status().Last())
        Assert.Equal("Connect", program.Ui(Function(f) f.btnDeviceConnection.ButtonText))
        Assert.False(program.Ui(Function(f) f.tmrRepeatInterval.Enabled))

        ' With no method selected, the close that passed must not make the connect pass.
        program.Ui(Sub(f)
                       ' Clearing the selection and clicking happen in one step on the window's
                       ' thread, so nothing can run between them.
                       f.cboConnectionMethod.SelectedIndex = -1
                       RunningProgram.Click(f.btnDeviceConnection)
                   End Sub)
        Assert.Equal("Connect".PadRight(50, "."c) & "FAIL", program.Status().Last())
        Assert.Equal("Connect", program.Ui(Function(f) f.btnDeviceConnection.ButtonText))
    End Sub

    <Fact>
    Public Sub SelectingAServoReadsItsDutyCyclesAndRateAgain()
        program.Connect("ISIS_0")
        ' Only the lines added by the servo click are examined. The connect's own sends come
        ' before this count and are skipped.
        Dim before As Integer = program.Status().Count

        program.Ui(Sub(f) f.rboServo3.PerformClick())

        Dim sent As List(Of String) = program.Status().Skip(before).ToList()
        ' Assert.Equal on sequences compares in order, so 'Si 3' must go out before 'Ac 3'.
        ' Response lines are filtered out first.
        Assert.Equal({"sending string 'Si 3'", "sending string 'Ac 3'"}, sent.Where(Function(line) line.StartsWith("sending")))
        Assert.Equal(3, program.Ui(Function(f) f.activeServoMarker))
    End Sub

    <Fact>
    Public Sub APositionIsStoredAndThenRecalled()
        program.Connect("ISIS_0")
        program.Ui(Sub(f)
                       f.rboServo2.PerformClick()
                       f.rboServoStorePosition.PerformClick()
                       ' Setting Value directly raises neither Scroll nor EndScroll, so nothing is
                       ' sent for this value until the position button is clicked.
                       f.hsbServoDutyCycle.Value = 0.123
                       f.txtServo2Pos5Name.Text = "Open"
                       RunningProgram.Click(f.btnServoPosition5)
                   End Sub)
        Assert.Contains("  response = Open OK", program.Status())
        Assert.Equal("0.123", program.Ui(Function(f) f.txtServo2DutyCycle5.Text))

        program.Ui(Sub(f)
                       f.rboServoRecallPosition.PerformClick()
                       ' The slider and the name are cleared before the recall. The 0.123 and
                       ' "Open" asserted afterwards can then only come back through 'Sb 2 5', not
                       ' from what was left on screen.
                       f.hsbServoDutyCycle.Value = 0.0
                       f.txtServo2Pos5Name.Text = String.Empty
                       RunningProgram.Click(f.btnServoPosition5)
                   End Sub)
        Assert.Contains("sending string 'Sb 2 5'", program.Status())
        program.Ui(Sub(f)
                       Assert.Equal(0.123, f.hsbServoDutyCycle.Value)
                       Assert.Equal("0.123", f.txtServoDutyCycle.Text)
                       Assert.Equal("Open", f.txtServo2Pos5Name.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub EachPositionButtonStoresItsOwnPosition()
        program.Connect("ISIS_0")
        program.Ui(Sub(f)
                       f.rboServo1.PerformClick()
                       f.rboServoStorePosition.PerformClick()
                       ' Position p gets duty cycle 0.1 + p/100 and name "At" & p. For example, p
                       ' = 7 gives 0.17 and "At7", and its grid cell should then read "0.170".
                       Dim buttons() As Control = {f.btnServoPosition0, f.btnServoPosition1, f.btnServoPosition2, f.btnServoPosition3, f.btnServoPosition4, f.btnServoPosition5, f.btnServoPosition6, f.btnServoPosition7}
                       Dim names() As TextBox = {f.txtServo1Pos0Name, f.txtServo1Pos1Name, f.txtServo1Pos2Name, f.txtServo1Pos3Name, f.txtServo1Pos4Name, f.txtServo1Pos5Name, f.txtServo1Pos6Name, f.txtServo1Pos7Name}
                       For position As Integer = 0 To 7
                           f.hsbServoDutyCycle.Value = 0.1 + position / 100
                           names(position).Text = "At" & position
                           RunningProgram.Click(buttons(position))
                       Next
                   End Sub)

        ' Status must be read outside a Ui step. It calls Ui itself, and its BeginInvoke from the
        ' window's own thread would wait on a message that cannot run until the step ends, hanging
        ' for the full 60 seconds.
        Dim status As List(Of String) = program.Status()
        program.Ui(Sub(f)
                       Dim dutyCycles() As TextBox = {f.txtServo1DutyCycle0, f.txtServo1DutyCycle1, f.txtServo1DutyCycle2, f.txtServo1DutyCycle3, f.txtServo1DutyCycle4, f.txtServo1DutyCycle5, f.txtServo1DutyCycle6, f.txtServo1DutyCycle7}
                       For position As Integer = 0 To 7
                           Assert.Equal((0.1 + position / 100).ToString("0.000"), dutyCycles(position).Text)
                           Assert.Contains("sending string 'Se 1 " & position & " At" & position & "'", status)
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub RecallAndStoreRelabelThePositionAndNameButtons()
        ' No connect is needed here, because switching the mode only relabels the buttons.
        program.Ui(Sub(f) f.rboServoStorePosition.PerformClick())
        ' Nine texts are expected: the eight position buttons and then the name button, in the
        ' order ButtonTexts builds them.
        Assert.Equal(Enumerable.Repeat("Store", 9), program.Ui(Function(f) ButtonTexts(f)))

        program.Ui(Sub(f) f.rboServoRecallPosition.PerformClick())
        Assert.Equal(Enumerable.Repeat("Recall", 9), program.Ui(Function(f) ButtonTexts(f)))
    End Sub

    Private Shared Function ButtonTexts(ByVal f As frmMain) As String()
        Return {f.btnServoPosition0.ButtonText, f.btnServoPosition1.ButtonText, f.btnServoPosition2.ButtonText, f.btnServoPosition3.ButtonText, f.btnServoPosition4.ButtonText,
                f.btnServoPosition5.ButtonText, f.btnServoPosition6.ButtonText, f.btnServoPosition7.ButtonText, f.btnServoName.ButtonText}
    End Function

    <Fact>
    Public Sub TheNameButtonStoresAndRecallsTheServoName()
        program.Connect("ISIS_0")
        program.Ui(Sub(f)
                       f.rboServo6.PerformClick()
                       f.rboServoStorePosition.PerformClick()
                       ' The name contains a space and is expected to go out whole, as 'Sn 6
                       ' Gripper arm'.
                       f.txtServo6Name.Text = "Gripper arm"
                       RunningProgram.Click(f.btnServoName)
                   End Sub)
        Assert.Contains("sending string 'Sn 6 Gripper arm'", program.Status())

        program.Ui(Sub(f)
                       f.rboServoRecallPosition.PerformClick()
                       ' The box is emptied so that the recalled name can only come from the
                       ' board's answer.
                       f.txtServo6Name.Text = String.Empty
                       RunningProgram.Click(f.btnServoName)
                   End Sub)
        Assert.Equal("Gripper arm", program.Ui(Function(f) f.txtServo6Name.Text))
    End Sub

    <Fact>
    Public Sub ReleasingTheSlidersSendsTheirValues()
        program.Connect("ISIS_0")
        ' Drag raises mouse down at x 0, a move to half the width, and mouse up. The slider
        ' follows the pointer on each move and raises EndScroll on release, so the value is sent
        ' for servo 0, which is still selected from the connect.
        program.Ui(Sub(f) RunningProgram.Drag(f.hsbServoDutyCycle, 0, f.hsbServoDutyCycle.Width \ 2))
        Dim dutyCycle As String = program.Ui(Function(f) f.hsbServoDutyCycle.Value.ToString("0.000"))
        Assert.NotEqual("0.000", dutyCycle)
        Assert.Equal(dutyCycle, program.Ui(Function(f) f.txtServoDutyCycle.Text))
        Assert.Contains("sending string 'Sr 0 " & dutyCycle & "'", program.Status())

        program.Ui(Sub(f)
                       f.rboServo5.PerformClick()
                       ' Dragging to the full width moves the acceleration to the top of its
                       ' range, because ValueAt clamps the result to Maximum. The expected 0.249
                       ' therefore depends on the range the window gives this slider.
                       RunningProgram.Drag(f.hsbServoAcceleration, 0, f.hsbServoAcceleration.Width)
                   End Sub)
        Assert.Contains("sending string 'Ac 5 0.249'", program.Status())
        ' The echoed value must be the very last line, so nothing is logged after the board's
        ' answer to the release.
        Assert.Equal("  response = 0.249 OK", program.Status().Last())
        Assert.Equal("0.249", program.Ui(Function(f) f.txtServo5Acceleration.Text))
        Assert.Equal("0.249", program.Ui(Function(f) f.txtServoAcceleration.Text))
    End Sub

    <Fact>
    Public Sub ATypedCommandIsSentOnEnterAndAnEmptyOneRefused()
        program.Connect("ISIS_0")
        program.Ui(Sub(f) RunningProgram.TypeAndEnter(f.txtCommand, "V?"))
        ' Skip(Count - 2) keeps only the last two lines: the send and its answer, in that order.
        Assert.Equal({"sending string 'V?'", "  response = V1.08 beta OK"}, program.Status().Skip(program.Status().Count - 2))

        program.Ui(Sub(f) RunningProgram.TypeAndEnter(f.txtCommand, String.Empty))
        ' An empty command logs this refusal as its last line and sends nothing.
        Assert.Equal("cannot send null command", program.Status().Last())
    End Sub

    <Fact>
    Public Sub ARepeatIntervalRepeatsTheCommandUntilSetToZero()
        program.Connect("ISIS_0")
        program.Ui(Sub(f)
                       f.txtCommand.Text = "Ir"
                       ' At 200 ms, the 1.5-second sleep allows about seven ticks. Only two are
                       ' required, so the test tolerates a slow machine.
                       f.numRepeatInterval.Value = 200
                   End Sub)
        Thread.Sleep(1500)
        program.Ui(Sub(f) f.numRepeatInterval.Value = 0)

        Dim count As Integer = program.Ui(Function(f) CInt(f.txtRepeatCount.Text))
        Assert.True(count >= 2, "ticks: " & count)
        ' Each tick must both count once and send the command once, so the counter equals the
        ' number of 'Ir' lines.
        Assert.Equal(count, program.Status().Where(Function(line) line = "sending string 'Ir'").Count())
        program.Ui(Sub(f)
                       Assert.NotEqual(String.Empty, f.txtRepeatStart.Text)
                       Assert.NotEqual(String.Empty, f.txtRepeatLast.Text)
                       Assert.True(CDbl(f.txtRepeatDuration.Text) > 0)
                   End Sub)
        ' 600 ms covers three more 200 ms intervals. An unchanged count shows that setting the
        ' interval to zero stopped the timer.
        Thread.Sleep(600)
        Assert.Equal(count.ToString(), program.Ui(Function(f) f.txtRepeatCount.Text))
    End Sub

End Class
