' Partial form code that connects to and disconnects from a USB device through clsIS and fills the
' servo text boxes with values read back from it. It also formats numbers, sends a typed command,
' and shows stored duty cycles and accelerations. Connecting runs open, reset, input purge and
' output purge in order, checks clsIS.FT_Status after each step (0 means success) and stops at the
' first nonzero status. Every step is logged through UpdateStatusListBox, whose mode 1 finishes
' the line that mode 0 has just added and selected. The shared field activeServoMarker is set
' before each servo query, and each method catches its own exceptions and shows the message and
' stack trace in a message box.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Delegate type matching a Sub that takes one Object argument; a delegate of this shape can be
    ''' handed to Control.Invoke together with its argument.
    ''' </summary>
    Public Delegate Sub Invoker1(ByVal obj1 As Object)
    ''' <summary>
    ''' Same as Invoker1, but for a Sub taking two Object arguments.
    ''' </summary>
    Public Delegate Sub Invoker2(ByVal obj1 As Object, ByVal obj2 As Object)
    ''' <summary>
    ''' Same as Invoker1, but for a Sub taking three Object arguments.
    ''' </summary>
    Public Delegate Sub Invoker3(ByVal obj1 As Object, ByVal obj2 As Object, ByVal obj3 As Object)

    ''' <summary>
    ''' Mode 1 connects and fills the servo UI, mode 0 disconnects, and any other mode does nothing.
    ''' Each device call is followed by a status line and a check of clsIS.FT_Status. The shown code
    ''' never assigns the Integer result, so callers should rely on the status list and the button
    ''' text rather than the return value.
    ''' </summary>
    Private Function ConnectUSB(ByVal mode As Integer) As Integer
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer

        ' An exception at any step ends the sequence at that point and is reported by the Catch
        ' below, so later steps and the UI fill are skipped.
        Try
            Select Case mode
                Case 1
                    ' Item 0 opens the device whose description equals the item's text. Items 1 to
                    ' 8 open device indexes 0 to 7, so item 3 opens index 2. Any other index,
                    ' including -1 when nothing is selected, opens nothing and sets FT_Status to
                    ' 2 (device not found), so the check below fails.
                    Select Case cboConnectionMethod.SelectedIndex
                        Case 0
                            clsIS.Open_USB_Device_By_Description(cboConnectionMethod.SelectedItem)
                        Case 1 To 8
                            clsIS.Open_USB_Device_By_Index(cboConnectionMethod.SelectedIndex - 1)
                        Case Else
                            clsIS.FT_Status = 2
                    End Select
                    ' Mode 0 adds the step label as a new selected line, and the mode 1 call below
                    ' completes it. For example, "Connect" is padded with 43 dots to 50
                    ' characters, then "PASS" or "FAIL" is appended.
                    UpdateStatusListBox(0, "Connect")
                    If clsIS.FT_Status = 0 Then
                        UpdateStatusListBox(1, "PASS")
                        ' The button switches to Disconnect as soon as the open succeeds. If reset
                        ' or a purge then fails, the function exits with the button already
                        ' showing Disconnect.
                        btnDeviceConnection.ButtonText = "Disconnect"
                        ChangeButtonColor("ON", btnDeviceConnection)
                    Else
                        UpdateStatusListBox(1, "FAIL")
                        Exit Function
                    End If

                    ' Reset runs only after a successful open, because a failed open exits above;
                    ' each later step likewise depends on the one before it passing.
                    clsIS.Reset_USB_Device()
                    UpdateStatusListBox(0, "Reset")
                    If clsIS.FT_Status = 0 Then
                        UpdateStatusListBox(1, "PASS")
                    Else
                        UpdateStatusListBox(1, "FAIL")
                        Exit Function
                    End If


                    ' The input purge and output purge are separate calls, each with its own
                    ' status line, so the log shows which direction failed.
                    clsIS.Purge_USB_Device_In()
                    UpdateStatusListBox(0, "Input purge")
                    If clsIS.FT_Status = 0 Then
                        UpdateStatusListBox(1, "PASS")
                    Else
                        UpdateStatusListBox(1, "FAIL")
                        Exit Function
                    End If

                    ' This is the last check of the connect sequence; once it passes, the code
                    ' goes on to read servo data from the device.
                    clsIS.Purge_USB_Device_Out()
                    UpdateStatusListBox(0, "Output purge")
                    If clsIS.FT_Status = 0 Then
                        UpdateStatusListBox(1, "PASS")
                    Else
                        UpdateStatusListBox(1, "FAIL")
                        Exit Function
                    End If

                    'successful connection
                    'fill UI with defaults
                    UpdateStatusListBox(0, "")
                    ' For each of servos 0 to 7, activeServoMarker is set and the same index is
                    ' passed to two clsIS queries. Their return values are discarded, so any
                    ' effect happens inside clsIS or through the shared field.
                    For i = 0 To 7
                        activeServoMarker = i
                        Call clsIS.GetServoPositionDutyCycle(activeServoMarker)
                        Call clsIS.GetServoDutyChangeRate(activeServoMarker)
                    Next
                    ' The Select maps the loop index to one of eight fixed name boxes, so servo
                    ' i's name goes into txtServo{i}Name. A ninth servo would need both a new box
                    ' and a new Case.
                    For i = 0 To 7
                        activeServoMarker = i
                        Select Case activeServoMarker
                            Case 0 : txtServo0Name.Text = clsIS.GetServoName(activeServoMarker)
                            Case 1 : txtServo1Name.Text = clsIS.GetServoName(activeServoMarker)
                            Case 2 : txtServo2Name.Text = clsIS.GetServoName(activeServoMarker)
                            Case 3 : txtServo3Name.Text = clsIS.GetServoName(activeServoMarker)
                            Case 4 : txtServo4Name.Text = clsIS.GetServoName(activeServoMarker)
                            Case 5 : txtServo5Name.Text = clsIS.GetServoName(activeServoMarker)
                            Case 6 : txtServo6Name.Text = clsIS.GetServoName(activeServoMarker)
                            Case 7 : txtServo7Name.Text = clsIS.GetServoName(activeServoMarker)
                        End Select
                    Next
                    ' Refresh repaints the form at once, so the names appear while this handler
                    ' still holds the UI thread for the longer position-name loop below.
                    Me.Refresh()
                    ' The outer loop picks the servo and the inner loop picks the position,
                    ' filling 64 boxes. For example, j = 3 and k = 5 writes
                    ' GetServoPositionName(3, 5) into txtServo3Pos5Name.
                    For j = 0 To 7
                        activeServoMarker = j

                        ' The inner Select on activeServoMarker picks the servo's group of boxes,
                        ' and the nested Select on k picks the box within that group.
                        For k = 0 To 7
                            Select Case activeServoMarker
                                Case 0
                                    Select Case k
                                        Case 0 : txtServo0Pos0Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 1 : txtServo0Pos1Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 2 : txtServo0Pos2Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 3 : txtServo0Pos3Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 4 : txtServo0Pos4Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 5 : txtServo0Pos5Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 6 : txtServo0Pos6Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 7 : txtServo0Pos7Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                    End Select
                                Case 1
                                    Select Case k
                                        Case 0 : txtServo1Pos0Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 1 : txtServo1Pos1Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 2 : txtServo1Pos2Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 3 : txtServo1Pos3Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 4 : txtServo1Pos4Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 5 : txtServo1Pos5Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 6 : txtServo1Pos6Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 7 : txtServo1Pos7Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                    End Select
                                Case 2
                                    Select Case k
                                        Case 0 : txtServo2Pos0Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 1 : txtServo2Pos1Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 2 : txtServo2Pos2Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 3 : txtServo2Pos3Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 4 : txtServo2Pos4Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 5 : txtServo2Pos5Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 6 : txtServo2Pos6Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 7 : txtServo2Pos7Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                    End Select
                                Case 3
                                    Select Case k
                                        Case 0 : txtServo3Pos0Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 1 : txtServo3Pos1Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 2 : txtServo3Pos2Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 3 : txtServo3Pos3Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 4 : txtServo3Pos4Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 5 : txtServo3Pos5Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 6 : txtServo3Pos6Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 7 : txtServo3Pos7Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                    End Select
                                Case 4
                                    Select Case k
                                        Case 0 : txtServo4Pos0Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 1 : txtServo4Pos1Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 2 : txtServo4Pos2Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 3 : txtServo4Pos3Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 4 : txtServo4Pos4Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 5 : txtServo4Pos5Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 6 : txtServo4Pos6Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 7 : txtServo4Pos7Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                    End Select
                                Case 5
                                    Select Case k
                                        Case 0 : txtServo5Pos0Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 1 : txtServo5Pos1Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 2 : txtServo5Pos2Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 3 : txtServo5Pos3Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 4 : txtServo5Pos4Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 5 : txtServo5Pos5Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 6 : txtServo5Pos6Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 7 : txtServo5Pos7Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                    End Select
                                Case 6
                                    Select Case k
                                        Case 0 : txtServo6Pos0Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 1 : txtServo6Pos1Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 2 : txtServo6Pos2Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 3 : txtServo6Pos3Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 4 : txtServo6Pos4Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 5 : txtServo6Pos5Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 6 : txtServo6Pos6Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 7 : txtServo6Pos7Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                    End Select
                                Case 7
                                    Select Case k
                                        Case 0 : txtServo7Pos0Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 1 : txtServo7Pos1Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 2 : txtServo7Pos2Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 3 : txtServo7Pos3Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 4 : txtServo7Pos4Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 5 : txtServo7Pos5Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 6 : txtServo7Pos6Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                        Case 7 : txtServo7Pos7Name.Text = clsIS.GetServoPositionName(activeServoMarker, k)
                                    End Select
                            End Select
                        Next
                        ' The form is repainted after each servo's eight position names, so the
                        ' rows fill in one servo at a time instead of all at the end.
                        Me.Refresh()
                    Next
                    ' The loops above leave activeServoMarker at 7, so servo 0 is selected in the
                    ' radio buttons here and set as the active marker just below to keep the two
                    ' in step.
                    rboServo0.Checked = True
                    ' Servo 0 is queried again after the full sweep, so the most recent duty-cycle
                    ' and change-rate requests are for the servo that is now selected.
                    activeServoMarker = 0
                    Call clsIS.GetServoPositionDutyCycle(activeServoMarker)
                    Call clsIS.GetServoDutyChangeRate(activeServoMarker)
                    ' ConfigureUI runs only after every step above has completed, so an early exit
                    ' or exception skips it.
                    ConfigureUI()
                ' Disconnect follows the same pattern as connect: call the device, log the step,
                ' then check clsIS.FT_Status.
                Case 0
                    clsIS.Close_USB_Device()
                    UpdateStatusListBox(0, "Disconnect")
                    ' On a nonzero status the function exits before the timer line below, so
                    ' tmrRepeatInterval stays in whatever state it was in.
                    If clsIS.FT_Status = 0 Then
                        UpdateStatusListBox(1, "PASS")
                        btnDeviceConnection.ButtonText = "Connect"
                        ChangeButtonColor("OFF", btnDeviceConnection)
                    Else
                        UpdateStatusListBox(1, "FAIL")
                        Exit Function
                    End If
                    ' Stopping the repeat timer only after a successful close means it no longer
                    ' fires once the button has gone back to Connect.
                    tmrRepeatInterval.Enabled = False

            End Select
        Catch ex As Exception
            ' The exception is shown and not rethrown, so callers continue as if the call had
            ' returned normally.
            MsgBox(ex.Message + ControlChars.NewLine + ex.StackTrace)
        End Try
    End Function

    ''' <summary>
    ''' sigDigits is used as a count of decimal places, not significant digits. For example, data
    ''' 1.23456 with sigDigits 3 gives "1.235", and with sigDigits 0 gives "1". VB Format uses the
    ''' current culture, so the decimal separator follows the system settings.
    ''' </summary>
    Private Function FormatLength(ByVal sigDigits As Integer, ByVal data As Double) As String
        Try
            Dim outStr As String = String.Empty

            ' Each case uses a fixed custom pattern whose leading "0" always shows at least one
            ' integer digit. For example, 0.5 with two places gives "0.50", not ".50".
            Select Case sigDigits
                Case 0
                    outStr = Format(data, "0")
                Case 1
                    outStr = Format(data, "0.0")
                Case 2
                    outStr = Format(data, "0.00")
                Case 3
                    outStr = Format(data, "0.000")
                Case 4
                    outStr = Format(data, "0.0000")
                ' Any sigDigits value outside 0 to 4, whether negative or larger, falls back to
                ' four decimal places. For example, sigDigits 7 with 2.5 gives "2.5000".
                Case Else
                    outStr = Format(data, "0.0000")
            End Select

            ' Assigning to the function name sets the return value. If Format throws, the Catch
            ' shows a message and the function returns Nothing.
            FormatLength = outStr
        Catch ex As Exception
            MsgBox(ex.Message + ControlChars.NewLine + ex.StackTrace)
        End Try
    End Function

    ''' <summary>
    ''' Sends the text in txtCommand to the device through clsIS.SendISIS, or logs a status line
    ''' instead when the box is empty.
    ''' </summary>
    Private Sub SendTextBoxCommand()
        Try
            Dim strSend As String = txtCommand.Text
            ' Only the length is checked, so text made only of spaces is still sent.
            If strSend.Length > 0 Then
                ' The text is passed exactly as typed, with no trimming, together with fixed
                ' values for the other four arguments.
                clsIS.SendISIS(strSend, True, String.Empty, 0, 0)
            Else
                ' Writes the message with mode 0 only, so it stays as a line of its own with no
                ' PASS/FAIL suffix.
                UpdateStatusListBox(0, "cannot send null command")
            End If
        Catch ex As Exception
            MsgBox(ex.Message + ControlChars.NewLine + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Mode 0 appends strText as a new line and selects it. Mode 1 rewrites the last line as the
    ''' selected text padded with dots, followed by strText. Any other mode only repaints the list.
    ''' The two modes work as a pair, so a mode 1 call must come right after the mode 0 call whose
    ''' line it completes.
    ''' </summary>
    Public Sub UpdateStatusListBox(ByVal mode As Integer, ByVal strText As String)
        Try
            Select Case mode
                ' Selecting the new line also scrolls the list to show it and marks it as the line
                ' for the next mode 1 call.
                Case 0
                    lstStatus.Items.Add(strText)
                    ' In an empty list this sets the index to -1 before the first Add; after the
                    ' Add above, the count is at least 1.
                    lstStatus.SelectedIndex = lstStatus.Items.Count - 1
                ' Mode 1 reads the selected line but writes to the last line. These are the same
                ' line only when the mode 0 selection has not been changed in between.
                Case 1
                    Dim padChars As Integer
                    Dim strPadded As String

                    ' If nothing is selected, SelectedItem is Nothing and ToString throws. The
                    ' Catch then shows a message and the list is left unchanged.
                    strPadded = lstStatus.SelectedItem.ToString
                    ' A width of 50 makes the results line up in one column for labels shorter
                    ' than 50 characters. A label of 50 or more characters gets no dots, and
                    ' strText follows it directly.
                    padChars = 50
                    ' PadRight adds dots only up to the total width. For example, "Reset" (5
                    ' characters) gets 45 dots before "PASS", giving a 54-character line.
                    lstStatus.Items.Item(lstStatus.Items.Count - 1) = strPadded.PadRight(padChars, "."c) + strText
            End Select
            ' Refresh repaints the list right away, so each step shows during a long run on the UI
            ' thread, such as the connect sequence.
            lstStatus.Refresh()
        Catch ex As Exception
            MsgBox(ex.Message + ControlChars.NewLine + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the stored acceleration of one servo in the shared slider and text box, and in that
    ''' servo's own text box. For example, a stored value of 12 is shown as "12.000".
    ''' </summary>
    Public Sub UpdateStoredServoAccelerations(ByVal servo As Integer)
        Try
            ' The slider is set first. A value outside the slider's Minimum to Maximum range
            ' throws, and the Catch then leaves all three text boxes unchanged.
            hsbServoAcceleration.Value = servoStoredAccelerations(servo)
            ' The shared text box always gets three decimal places, the same as the per-servo
            ' boxes below.
            txtServoAcceleration.Text = FormatLength(3, servoStoredAccelerations(servo))

            ' Servo indexes outside 0 to 7 update only the shared slider and text box, and only if
            ' the array index itself is valid.
            Select Case servo
                Case 0
                    txtServo0Acceleration.Text = FormatLength(3, servoStoredAccelerations(servo))
                    txtServo0Acceleration.Refresh()
                Case 1
                    txtServo1Acceleration.Text = FormatLength(3, servoStoredAccelerations(servo))
                    txtServo1Acceleration.Refresh()
                Case 2
                    txtServo2Acceleration.Text = FormatLength(3, servoStoredAccelerations(servo))
                    txtServo2Acceleration.Refresh()
                Case 3
                    txtServo3Acceleration.Text = FormatLength(3, servoStoredAccelerations(servo))
                    txtServo3Acceleration.Refresh()
                Case 4
                    txtServo4Acceleration.Text = FormatLength(3, servoStoredAccelerations(servo))
                    txtServo4Acceleration.Refresh()
                Case 5
                    txtServo5Acceleration.Text = FormatLength(3, servoStoredAccelerations(servo))
                    txtServo5Acceleration.Refresh()
                Case 6
                    txtServo6Acceleration.Text = FormatLength(3, servoStoredAccelerations(servo))
                    txtServo6Acceleration.Refresh()
                Case 7
                    txtServo7Acceleration.Text = FormatLength(3, servoStoredAccelerations(servo))
                    txtServo7Acceleration.Refresh()
            End Select
        Catch ex As Exception
            MsgBox(ex.Message + ControlChars.NewLine + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Copies one servo's row of servoStoredDutyCycles, which is indexed as (servo, position), and
    ''' its stored acceleration into that servo's nine text boxes, each shown with three decimal
    ''' places. Unlike UpdateStoredServoAccelerations, it leaves the shared slider and text box
    ''' alone. A servo index outside 0 to 7 matches no Case and changes nothing.
    ''' </summary>
    Public Sub UpdateStoredServoPositions(ByVal servo As Integer)
        Try
            ' Each Case reads positions 0 to 7 of its own row. For example, servo 2 shows
            ' servoStoredDutyCycles(2, 5) in txtServo2DutyCycle5.
            Select Case servo
                Case 0
                    ' All nine values are formatted and assigned before any box is refreshed. An
                    ' exception partway through leaves the earlier boxes updated but not yet
                    ' repainted.
                    txtServo0DutyCycle0.Text = FormatLength(3, servoStoredDutyCycles(0, 0))
                    txtServo0DutyCycle1.Text = FormatLength(3, servoStoredDutyCycles(0, 1))
                    txtServo0DutyCycle2.Text = FormatLength(3, servoStoredDutyCycles(0, 2))
                    txtServo0DutyCycle3.Text = FormatLength(3, servoStoredDutyCycles(0, 3))
                    txtServo0DutyCycle4.Text = FormatLength(3, servoStoredDutyCycles(0, 4))
                    txtServo0DutyCycle5.Text = FormatLength(3, servoStoredDutyCycles(0, 5))
                    txtServo0DutyCycle6.Text = FormatLength(3, servoStoredDutyCycles(0, 6))
                    txtServo0DutyCycle7.Text = FormatLength(3, servoStoredDutyCycles(0, 7))
                    ' The acceleration box is filled here as well, so one call brings a servo's
                    ' whole column of boxes up to date.
                    txtServo0Acceleration.Text = FormatLength(3, servoStoredAccelerations(0))
                    ' Each box is refreshed on its own so it repaints at once, even when this
                    ' method is called from a loop on the UI thread.
                    txtServo0DutyCycle0.Refresh()
                    txtServo0DutyCycle1.Refresh()
                    txtServo0DutyCycle2.Refresh()
                    txtServo0DutyCycle3.Refresh()
                    txtServo0DutyCycle4.Refresh()
                    txtServo0DutyCycle5.Refresh()
                    txtServo0DutyCycle6.Refresh()
                    txtServo0DutyCycle7.Refresh()
                    txtServo0Acceleration.Refresh()
                Case 1
                    txtServo1DutyCycle0.Text = FormatLength(3, servoStoredDutyCycles(1, 0))
                    txtServo1DutyCycle1.Text = FormatLength(3, servoStoredDutyCycles(1, 1))
                    txtServo1DutyCycle2.Text = FormatLength(3, servoStoredDutyCycles(1, 2))
                    txtServo1DutyCycle3.Text = FormatLength(3, servoStoredDutyCycles(1, 3))
                    txtServo1DutyCycle4.Text = FormatLength(3, servoStoredDutyCycles(1, 4))
                    txtServo1DutyCycle5.Text = FormatLength(3, servoStoredDutyCycles(1, 5))
                    txtServo1DutyCycle6.Text = FormatLength(3, servoStoredDutyCycles(1, 6))
                    txtServo1DutyCycle7.Text = FormatLength(3, servoStoredDutyCycles(1, 7))
                    txtServo1Acceleration.Text = FormatLength(3, servoStoredAccelerations(1))
                    txtServo1DutyCycle0.Refresh()
                    txtServo1DutyCycle1.Refresh()
                    txtServo1DutyCycle2.Refresh()
                    txtServo1DutyCycle3.Refresh()
                    txtServo1DutyCycle4.Refresh()
                    txtServo1DutyCycle5.Refresh()
                    txtServo1DutyCycle6.Refresh()
                    txtServo1DutyCycle7.Refresh()
                    txtServo1Acceleration.Refresh()
                Case 2
                    txtServo2DutyCycle0.Text = FormatLength(3, servoStoredDutyCycles(2, 0))
                    txtServo2DutyCycle1.Text = FormatLength(3, servoStoredDutyCycles(2, 1))
                    txtServo2DutyCycle2.Text = FormatLength(3, servoStoredDutyCycles(2, 2))
                    txtServo2DutyCycle3.Text = FormatLength(3, servoStoredDutyCycles(2, 3))
                    txtServo2DutyCycle4.Text = FormatLength(3, servoStoredDutyCycles(2, 4))
                    txtServo2DutyCycle5.Text = FormatLength(3, servoStoredDutyCycles(2, 5))
                    txtServo2DutyCycle6.Text = FormatLength(3, servoStoredDutyCycles(2, 6))
                    txtServo2DutyCycle7.Text = FormatLength(3, servoStoredDutyCycles(2, 7))
                    txtServo2Acceleration.Text = FormatLength(3, servoStoredAccelerations(2))
                    txtServo2DutyCycle0.Refresh()
                    txtServo2DutyCycle1.Refresh()
                    txtServo2DutyCycle2.Refresh()
                    txtServo2DutyCycle3.Refresh()
                    txtServo2DutyCycle4.Refresh()
                    txtServo2DutyCycle5.Refresh()
                    txtServo2DutyCycle6.Refresh()
                    txtServo2DutyCycle7.Refresh()
                    txtServo2Acceleration.Refresh()
                Case 3
                    txtServo3DutyCycle0.Text = FormatLength(3, servoStoredDutyCycles(3, 0))
                    txtServo3DutyCycle1.Text = FormatLength(3, servoStoredDutyCycles(3, 1))
                    txtServo3DutyCycle2.Text = FormatLength(3, servoStoredDutyCycles(3, 2))
                    txtServo3DutyCycle3.Text = FormatLength(3, servoStoredDutyCycles(3, 3))
                    txtServo3DutyCycle4.Text = FormatLength(3, servoStoredDutyCycles(3, 4))
                    txtServo3DutyCycle5.Text = FormatLength(3, servoStoredDutyCycles(3, 5))
                    txtServo3DutyCycle6.Text = FormatLength(3, servoStoredDutyCycles(3, 6))
                    txtServo3DutyCycle7.Text = FormatLength(3, servoStoredDutyCycles(3, 7))
                    txtServo3Acceleration.Text = FormatLength(3, servoStoredAccelerations(3))
                    txtServo3DutyCycle0.Refresh()
                    txtServo3DutyCycle1.Refresh()
                    txtServo3DutyCycle2.Refresh()
                    txtServo3DutyCycle3.Refresh()
                    txtServo3DutyCycle4.Refresh()
                    txtServo3DutyCycle5.Refresh()
                    txtServo3DutyCycle6.Refresh()
                    txtServo3DutyCycle7.Refresh()
                    txtServo3Acceleration.Refresh()
                Case 4
                    txtServo4DutyCycle0.Text = FormatLength(3, servoStoredDutyCycles(4, 0))
                    txtServo4DutyCycle1.Text = FormatLength(3, servoStoredDutyCycles(4, 1))
                    txtServo4DutyCycle2.Text = FormatLength(3, servoStoredDutyCycles(4, 2))
                    txtServo4DutyCycle3.Text = FormatLength(3, servoStoredDutyCycles(4, 3))
                    txtServo4DutyCycle4.Text = FormatLength(3, servoStoredDutyCycles(4, 4))
                    txtServo4DutyCycle5.Text = FormatLength(3, servoStoredDutyCycles(4, 5))
                    txtServo4DutyCycle6.Text = FormatLength(3, servoStoredDutyCycles(4, 6))
                    txtServo4DutyCycle7.Text = FormatLength(3, servoStoredDutyCycles(4, 7))
                    txtServo4Acceleration.Text = FormatLength(3, servoStoredAccelerations(4))
                    txtServo4DutyCycle0.Refresh()
                    txtServo4DutyCycle1.Refresh()
                    txtServo4DutyCycle2.Refresh()
                    txtServo4DutyCycle3.Refresh()
                    txtServo4DutyCycle4.Refresh()
                    txtServo4DutyCycle5.Refresh()
                    txtServo4DutyCycle6.Refresh()
                    txtServo4DutyCycle7.Refresh()
                    txtServo4Acceleration.Refresh()
                Case 5
                    txtServo5DutyCycle0.Text = FormatLength(3, servoStoredDutyCycles(5, 0))
                    txtServo5DutyCycle1.Text = FormatLength(3, servoStoredDutyCycles(5, 1))
                    txtServo5DutyCycle2.Text = FormatLength(3, servoStoredDutyCycles(5, 2))
                    txtServo5DutyCycle3.Text = FormatLength(3, servoStoredDutyCycles(5, 3))
                    txtServo5DutyCycle4.Text = FormatLength(3, servoStoredDutyCycles(5, 4))
                    txtServo5DutyCycle5.Text = FormatLength(3, servoStoredDutyCycles(5, 5))
                    txtServo5DutyCycle6.Text = FormatLength(3, servoStoredDutyCycles(5, 6))
                    txtServo5DutyCycle7.Text = FormatLength(3, servoStoredDutyCycles(5, 7))
                    txtServo5Acceleration.Text = FormatLength(3, servoStoredAccelerations(5))
                    txtServo5DutyCycle0.Refresh()
                    txtServo5DutyCycle1.Refresh()
                    txtServo5DutyCycle2.Refresh()
                    txtServo5DutyCycle3.Refresh()
                    txtServo5DutyCycle4.Refresh()
                    txtServo5DutyCycle5.Refresh()
                    txtServo5DutyCycle6.Refresh()
                    txtServo5DutyCycle7.Refresh()
                    txtServo5Acceleration.Refresh()
                Case 6
                    txtServo6DutyCycle0.Text = FormatLength(3, servoStoredDutyCycles(6, 0))
                    txtServo6DutyCycle1.Text = FormatLength(3, servoStoredDutyCycles(6, 1))
                    txtServo6DutyCycle2.Text = FormatLength(3, servoStoredDutyCycles(6, 2))
                    txtServo6DutyCycle3.Text = FormatLength(3, servoStoredDutyCycles(6, 3))
                    txtServo6DutyCycle4.Text = FormatLength(3, servoStoredDutyCycles(6, 4))
                    txtServo6DutyCycle5.Text = FormatLength(3, servoStoredDutyCycles(6, 5))
                    txtServo6DutyCycle6.Text = FormatLength(3, servoStoredDutyCycles(6, 6))
                    txtServo6DutyCycle7.Text = FormatLength(3, servoStoredDutyCycles(6, 7))
                    txtServo6Acceleration.Text = FormatLength(3, servoStoredAccelerations(6))
                    txtServo6DutyCycle0.Refresh()
                    txtServo6DutyCycle1.Refresh()
                    txtServo6DutyCycle2.Refresh()
                    txtServo6DutyCycle3.Refresh()
                    txtServo6DutyCycle4.Refresh()
                    txtServo6DutyCycle5.Refresh()
                    txtServo6DutyCycle6.Refresh()
                    txtServo6DutyCycle7.Refresh()
                    txtServo6Acceleration.Refresh()
                Case 7
                    txtServo7DutyCycle0.Text = FormatLength(3, servoStoredDutyCycles(7, 0))
                    txtServo7DutyCycle1.Text = FormatLength(3, servoStoredDutyCycles(7, 1))
                    txtServo7DutyCycle2.Text = FormatLength(3, servoStoredDutyCycles(7, 2))
                    txtServo7DutyCycle3.Text = FormatLength(3, servoStoredDutyCycles(7, 3))
                    txtServo7DutyCycle4.Text = FormatLength(3, servoStoredDutyCycles(7, 4))
                    txtServo7DutyCycle5.Text = FormatLength(3, servoStoredDutyCycles(7, 5))
                    txtServo7DutyCycle6.Text = FormatLength(3, servoStoredDutyCycles(7, 6))
                    txtServo7DutyCycle7.Text = FormatLength(3, servoStoredDutyCycles(7, 7))
                    txtServo7Acceleration.Text = FormatLength(3, servoStoredAccelerations(7))
                    txtServo7DutyCycle0.Refresh()
                    txtServo7DutyCycle1.Refresh()
                    txtServo7DutyCycle2.Refresh()
                    txtServo7DutyCycle3.Refresh()
                    txtServo7DutyCycle4.Refresh()
                    txtServo7DutyCycle5.Refresh()
                    txtServo7DutyCycle6.Refresh()
                    txtServo7DutyCycle7.Refresh()
                    txtServo7Acceleration.Refresh()
            End Select
        Catch ex As Exception
            ' As in the other methods, the error is shown and not rethrown, so a failure for one
            ' servo does not stop the caller's loop.
            MsgBox(ex.Message + ControlChars.NewLine + ex.StackTrace)
        End Try
    End Sub

End Class
