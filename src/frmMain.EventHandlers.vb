' Event handlers and helpers for the main form, which drives eight servo channels through clsIS
' and can resend a typed command on a timer. The form-level activeServoMarker (0 to 7) holds the
' selected servo, and every servo action on the form is aimed at it. The recall/store radio pair
' decides what the position buttons do. In recall mode a button reads a stored duty cycle into the
' duty-cycle scroll bar; in store mode it writes the scroll bar value and a name into a slot.
' blnReady is set at the end of form load and gates the radio handlers until the form is ready.
' Every handler catches its own exceptions and shows the message and stack trace in a message box.
Option Strict Off
Option Explicit On

Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports System.IO.Ports

Imports dragonGB
Imports dragonGL
Imports dragonHSB

Partial Public Class frmMain
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' In recall mode, tells clsIS to set the active servo to slot 5, loads that slot's stored duty
  ''' cycle into the scroll bar and its text box, and refreshes the servo's slot-5 name box. In
  ''' store mode, sends the scroll bar value and the servo's slot-5 name box text to clsIS for slot
  ''' 5. With neither radio checked, only the focus moves.
  ''' </summary>
  Private Sub btnServoPosition5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServoPosition5.Click

    Try

      If rboServoRecallPosition.Checked = True Then

        clsIS.SetServoPosition(activeServoMarker, 5)

        ' The stored value comes from servoStoredDutyCycles(servo, slot). An activeServoMarker
        ' outside that array's bounds throws here, and the catch reports the error.
        hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 5)
        ' The text box is set directly because this path changes the bar in code, and only
        ' hsbServoDutyCycle_Scroll otherwise keeps the number in step.
        txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)

        ' Each servo has its own name box for every slot, so the box is chosen by servo number. A
        ' marker outside 0 to 7 matches no case and leaves all name boxes as they were.
        Select Case activeServoMarker
          Case Is = 0
            txtServo0Pos5Name.Text = clsIS.GetServoPositionName(activeServoMarker, 5)
          Case Is = 1
            txtServo1Pos5Name.Text = clsIS.GetServoPositionName(activeServoMarker, 5)
          Case Is = 2
            txtServo2Pos5Name.Text = clsIS.GetServoPositionName(activeServoMarker, 5)
          Case Is = 3
            txtServo3Pos5Name.Text = clsIS.GetServoPositionName(activeServoMarker, 5)
          Case Is = 4
            txtServo4Pos5Name.Text = clsIS.GetServoPositionName(activeServoMarker, 5)
          Case Is = 5
            txtServo5Pos5Name.Text = clsIS.GetServoPositionName(activeServoMarker, 5)
          Case Is = 6
            txtServo6Pos5Name.Text = clsIS.GetServoPositionName(activeServoMarker, 5)
          Case Is = 7
            txtServo7Pos5Name.Text = clsIS.GetServoPositionName(activeServoMarker, 5)
        End Select

      ElseIf rboServoStorePosition.Checked = True Then

        ' The duty cycle for the slot is stored before the name, using the scroll bar value as it
        ' stands now.
        clsIS.SetServoPositionDutyCycle(activeServoMarker, 5, hsbServoDutyCycle.Value)
        ' The same pair of Get calls that a servo radio button makes on selection is made again
        ' for the active servo after the store.
        clsIS.GetServoPositionDutyCycle(activeServoMarker)
        clsIS.GetServoDutyChangeRate(activeServoMarker)

        ' The name is read from the box that belongs to the active servo, so each servo keeps its
        ' own slot names.
        Select Case activeServoMarker
          Case Is = 0
            clsIS.SetServoPositionName(activeServoMarker, 5, txtServo0Pos5Name.Text)
          Case Is = 1
            clsIS.SetServoPositionName(activeServoMarker, 5, txtServo1Pos5Name.Text)
          Case Is = 2
            clsIS.SetServoPositionName(activeServoMarker, 5, txtServo2Pos5Name.Text)
          Case Is = 3
            clsIS.SetServoPositionName(activeServoMarker, 5, txtServo3Pos5Name.Text)
          Case Is = 4
            clsIS.SetServoPositionName(activeServoMarker, 5, txtServo4Pos5Name.Text)
          Case Is = 5
            clsIS.SetServoPositionName(activeServoMarker, 5, txtServo5Pos5Name.Text)
          Case Is = 6
            clsIS.SetServoPositionName(activeServoMarker, 5, txtServo6Pos5Name.Text)
          Case Is = 7
            clsIS.SetServoPositionName(activeServoMarker, 5, txtServo7Pos5Name.Text)
        End Select
      End If

      ' Focus goes to the status list so that the position button just used does not keep it.
      AvertControlFocus()

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' Same recall/store logic as slot 5, applied to slot 6 and the slot-6 name boxes.
  ''' </summary>
  Private Sub btnServoPosition6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServoPosition6.Click

    Try

      If rboServoRecallPosition.Checked = True Then

        clsIS.SetServoPosition(activeServoMarker, 6)

        hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 6)
        txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)

        Select Case activeServoMarker
          Case Is = 0
            txtServo0Pos6Name.Text = clsIS.GetServoPositionName(activeServoMarker, 6)
          Case Is = 1
            txtServo1Pos6Name.Text = clsIS.GetServoPositionName(activeServoMarker, 6)
          Case Is = 2
            txtServo2Pos6Name.Text = clsIS.GetServoPositionName(activeServoMarker, 6)
          Case Is = 3
            txtServo3Pos6Name.Text = clsIS.GetServoPositionName(activeServoMarker, 6)
          Case Is = 4
            txtServo4Pos6Name.Text = clsIS.GetServoPositionName(activeServoMarker, 6)
          Case Is = 5
            txtServo5Pos6Name.Text = clsIS.GetServoPositionName(activeServoMarker, 6)
          Case Is = 6
            txtServo6Pos6Name.Text = clsIS.GetServoPositionName(activeServoMarker, 6)
          Case Is = 7
            txtServo7Pos6Name.Text = clsIS.GetServoPositionName(activeServoMarker, 6)
        End Select

      ElseIf rboServoStorePosition.Checked = True Then

        clsIS.SetServoPositionDutyCycle(activeServoMarker, 6, hsbServoDutyCycle.Value)
        clsIS.GetServoPositionDutyCycle(activeServoMarker)
        clsIS.GetServoDutyChangeRate(activeServoMarker)

        Select Case activeServoMarker
          Case Is = 0
            clsIS.SetServoPositionName(activeServoMarker, 6, txtServo0Pos6Name.Text)
          Case Is = 1
            clsIS.SetServoPositionName(activeServoMarker, 6, txtServo1Pos6Name.Text)
          Case Is = 2
            clsIS.SetServoPositionName(activeServoMarker, 6, txtServo2Pos6Name.Text)
          Case Is = 3
            clsIS.SetServoPositionName(activeServoMarker, 6, txtServo3Pos6Name.Text)
          Case Is = 4
            clsIS.SetServoPositionName(activeServoMarker, 6, txtServo4Pos6Name.Text)
          Case Is = 5
            clsIS.SetServoPositionName(activeServoMarker, 6, txtServo5Pos6Name.Text)
          Case Is = 6
            clsIS.SetServoPositionName(activeServoMarker, 6, txtServo6Pos6Name.Text)
          Case Is = 7
            clsIS.SetServoPositionName(activeServoMarker, 6, txtServo7Pos6Name.Text)
        End Select
      End If

      AvertControlFocus()

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' Same recall/store logic as slot 5, applied to slot 7 and the slot-7 name boxes.
  ''' </summary>
  Private Sub btnServoPosition7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServoPosition7.Click

    Try

      If rboServoRecallPosition.Checked = True Then

        clsIS.SetServoPosition(activeServoMarker, 7)

        hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 7)
        txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)

        Select Case activeServoMarker
          Case Is = 0
            txtServo0Pos7Name.Text = clsIS.GetServoPositionName(activeServoMarker, 7)
          Case Is = 1
            txtServo1Pos7Name.Text = clsIS.GetServoPositionName(activeServoMarker, 7)
          Case Is = 2
            txtServo2Pos7Name.Text = clsIS.GetServoPositionName(activeServoMarker, 7)
          Case Is = 3
            txtServo3Pos7Name.Text = clsIS.GetServoPositionName(activeServoMarker, 7)
          Case Is = 4
            txtServo4Pos7Name.Text = clsIS.GetServoPositionName(activeServoMarker, 7)
          Case Is = 5
            txtServo5Pos7Name.Text = clsIS.GetServoPositionName(activeServoMarker, 7)
          Case Is = 6
            txtServo6Pos7Name.Text = clsIS.GetServoPositionName(activeServoMarker, 7)
          Case Is = 7
            txtServo7Pos7Name.Text = clsIS.GetServoPositionName(activeServoMarker, 7)
        End Select

      ElseIf rboServoStorePosition.Checked = True Then

        clsIS.SetServoPositionDutyCycle(activeServoMarker, 7, hsbServoDutyCycle.Value)
        clsIS.GetServoPositionDutyCycle(activeServoMarker)
        clsIS.GetServoDutyChangeRate(activeServoMarker)

        Select Case activeServoMarker
          Case Is = 0
            clsIS.SetServoPositionName(activeServoMarker, 7, txtServo0Pos7Name.Text)
          Case Is = 1
            clsIS.SetServoPositionName(activeServoMarker, 7, txtServo1Pos7Name.Text)
          Case Is = 2
            clsIS.SetServoPositionName(activeServoMarker, 7, txtServo2Pos7Name.Text)
          Case Is = 3
            clsIS.SetServoPositionName(activeServoMarker, 7, txtServo3Pos7Name.Text)
          Case Is = 4
            clsIS.SetServoPositionName(activeServoMarker, 7, txtServo4Pos7Name.Text)
          Case Is = 5
            clsIS.SetServoPositionName(activeServoMarker, 7, txtServo5Pos7Name.Text)
          Case Is = 6
            clsIS.SetServoPositionName(activeServoMarker, 7, txtServo6Pos7Name.Text)
          Case Is = 7
            clsIS.SetServoPositionName(activeServoMarker, 7, txtServo7Pos7Name.Text)
        End Select
      End If

      AvertControlFocus()

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' Changing the connection method here only moves focus; this handler changes no other state.
  ''' </summary>
  Private Sub cboConnectionMethod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboConnectionMethod.SelectedIndexChanged

    Try

      AvertControlFocus()

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' Sets the window title from the executing assembly's title, selects the first connection
  ''' method, and then marks the form ready.
  ''' </summary>
  Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    Try

      Dim myAssemblyInfo As AssemblyInfo

      myAssemblyInfo = New AssemblyInfo(System.Reflection.Assembly.GetExecutingAssembly())
      Me.Text = myAssemblyInfo.Title

      ' If this changes the index, it raises cboConnectionMethod_SelectedIndexChanged, which only
      ' moves focus.
      cboConnectionMethod.SelectedIndex = 0

      ' blnReady is set last. The radio CheckedChanged handlers test it, so check changes made
      ' before this point neither call clsIS nor relabel buttons.
      blnReady = True

      AvertControlFocus()

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' clsIS receives the duty cycle only when scrolling ends. The Scroll handler updates just the
  ''' text box, so one drag leads to a single SetServoDutyCycle call with the final value.
  ''' </summary>
  Private Sub hsbServoDutyCycle_EndScroll() Handles hsbServoDutyCycle.EndScroll

    Try

      clsIS.SetServoDutyCycle(activeServoMarker, hsbServoDutyCycle.Value)
      AvertControlFocus()

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  Private Sub hsbServoDutyCycle_Scroll() Handles hsbServoDutyCycle.Scroll

    Try

      txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
      AvertControlFocus()

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' Sends the acceleration value as the duty change rate for the selected servo, then reads the
  ''' rate back with GetServoDutyChangeRate.
  ''' </summary>
  Private Sub hsbServoAcceleration_EndScroll() Handles hsbServoAcceleration.EndScroll

    Try

      ' The marker is taken again from the radio buttons rather than from the stored value. The
      ' first checked radio wins, and if none is checked the marker keeps its previous value.
      If rboServo0.Checked = True Then
        activeServoMarker = 0
      ElseIf rboServo1.Checked = True Then
        activeServoMarker = 1
      ElseIf rboServo2.Checked = True Then
        activeServoMarker = 2
      ElseIf rboServo3.Checked = True Then
        activeServoMarker = 3
      ElseIf rboServo4.Checked = True Then
        activeServoMarker = 4
      ElseIf rboServo5.Checked = True Then
        activeServoMarker = 5
      ElseIf rboServo6.Checked = True Then
        activeServoMarker = 6
      ElseIf rboServo7.Checked = True Then
        activeServoMarker = 7
      End If

      clsIS.SetServoDutyChangeRate(activeServoMarker, hsbServoAcceleration.Value)
      clsIS.GetServoDutyChangeRate(activeServoMarker)
      AvertControlFocus()

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' Keeps the acceleration text in step while dragging. The value goes to clsIS only in
  ''' hsbServoAcceleration_EndScroll.
  ''' </summary>
  Private Sub hsbServoAcceleration_Scroll() Handles hsbServoAcceleration.Scroll

    Try

      txtServoAcceleration.Text = FormatLength(3, hsbServoAcceleration.Value)
      AvertControlFocus()

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' A value of 0 stops the repeat timer and leaves the count, start, last and duration boxes as
  ''' they were. Any other value starts a fresh run: the count resets to 0, the start time becomes
  ''' now, the last and duration boxes are cleared, and the timer is restarted with the new value as
  ''' its interval.
  ''' </summary>
  Private Sub numRepeatInterval_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRepeatInterval.ValueChanged

    Try

      ' Zero is handled before the interval is assigned, so the timer is never given an interval
      ' of 0.
      If numRepeatInterval.Value = 0 Then
        tmrRepeatInterval.Enabled = False
        Exit Sub
      End If

      repeatCount = 0
      repeatStart = Date.Now

      txtRepeatCount.Text = CStr(repeatCount)
      txtRepeatDuration.Text = ""
      txtRepeatLast.Text = ""
      txtRepeatStart.Text = CStr(repeatStart)

      ' Disabling the timer before setting Interval and enabling it again restarts the countdown
      ' from now. For example, a value of 250 gives a first tick 250 ms later and about four sends
      ' per second after that.
      tmrRepeatInterval.Enabled = False
      tmrRepeatInterval.Interval = CInt(numRepeatInterval.Value)
      tmrRepeatInterval.Enabled = True


    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' Acts only for the radio that became checked, and only after load. It relabels all eight
  ''' position buttons and the name button with btnStringRecall. The partner store radio's unchecked
  ''' event does nothing in its own handler.
  ''' </summary>
  Private Sub rboServoRecallPosition_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rboServoRecallPosition.CheckedChanged

    Try

      If blnReady = True Then

        If rboServoRecallPosition.Checked = True Then
          btnServoPosition0.ButtonText = btnStringRecall
          btnServoPosition1.ButtonText = btnStringRecall
          btnServoPosition2.ButtonText = btnStringRecall
          btnServoPosition3.ButtonText = btnStringRecall
          btnServoPosition4.ButtonText = btnStringRecall
          btnServoPosition5.ButtonText = btnStringRecall
          btnServoPosition6.ButtonText = btnStringRecall
          btnServoPosition7.ButtonText = btnStringRecall
          btnServoName.ButtonText = btnStringRecall
        End If

      End If

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' Mirror of the recall handler: once the store radio is checked after load, every position
  ''' button and the name button show btnStringStore.
  ''' </summary>
  Private Sub rboServoStorePosition_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rboServoStorePosition.CheckedChanged

    Try

      If blnReady = True Then

        If rboServoStorePosition.Checked = True Then
          btnServoPosition0.ButtonText = btnStringStore
          btnServoPosition1.ButtonText = btnStringStore
          btnServoPosition2.ButtonText = btnStringStore
          btnServoPosition3.ButtonText = btnStringStore
          btnServoPosition4.ButtonText = btnStringStore
          btnServoPosition5.ButtonText = btnStringStore
          btnServoPosition6.ButtonText = btnStringStore
          btnServoPosition7.ButtonText = btnStringStore
          btnServoName.ButtonText = btnStringStore
        End If

      End If

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' CheckedChanged fires both for the radio being cleared and for the one being set. The Checked
  ''' test means only the newly selected servo becomes active and has its position duty cycle and
  ''' change rate requested from clsIS.
  ''' </summary>
  Private Sub rboServo0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rboServo0.CheckedChanged

    Try

      If blnReady = True Then
        If rboServo0.Checked = True Then
          activeServoMarker = 0
          clsIS.GetServoPositionDutyCycle(activeServoMarker)
          clsIS.GetServoDutyChangeRate(activeServoMarker)
        End If
      End If

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' Same as rboServo0_CheckedChanged, for servo 1.
  ''' </summary>
  Private Sub rboServo1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rboServo1.CheckedChanged

    Try

      If blnReady = True Then
        If rboServo1.Checked = True Then
          activeServoMarker = 1
          clsIS.GetServoPositionDutyCycle(activeServoMarker)
          clsIS.GetServoDutyChangeRate(activeServoMarker)
        End If
      End If

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' Same as rboServo0_CheckedChanged, for servo 2.
  ''' </summary>
  Private Sub rboServo2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rboServo2.CheckedChanged

    Try

      If blnReady = True Then
        If rboServo2.Checked = True Then
          activeServoMarker = 2
          clsIS.GetServoPositionDutyCycle(activeServoMarker)
          clsIS.GetServoDutyChangeRate(activeServoMarker)
        End If
      End If

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' Same selection logic, for servo 3.
  ''' </summary>
  Private Sub rboServo3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rboServo3.CheckedChanged

    Try

      If blnReady = True Then
        If rboServo3.Checked = True Then
          activeServoMarker = 3
          clsIS.GetServoPositionDutyCycle(activeServoMarker)
          clsIS.GetServoDutyChangeRate(activeServoMarker)
        End If
      End If

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' Same selection logic, for servo 4.
  ''' </summary>
  Private Sub rboServo4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rboServo4.CheckedChanged

    Try

      If blnReady = True Then
        If rboServo4.Checked = True Then
          activeServoMarker = 4
          clsIS.GetServoPositionDutyCycle(activeServoMarker)
          clsIS.GetServoDutyChangeRate(activeServoMarker)
        End If
      End If

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' Same selection logic, for servo 5.
  ''' </summary>
  Private Sub rboServo5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rboServo5.CheckedChanged

    Try

      If blnReady = True Then
        If rboServo5.Checked = True Then
          activeServoMarker = 5
          clsIS.GetServoPositionDutyCycle(activeServoMarker)
          clsIS.GetServoDutyChangeRate(activeServoMarker)
        End If
      End If

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' Same selection logic, for servo 6.
  ''' </summary>
  Private Sub rboServo6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rboServo6.CheckedChanged

    Try

      If blnReady = True Then
        If rboServo6.Checked = True Then
          activeServoMarker = 6
          clsIS.GetServoPositionDutyCycle(activeServoMarker)
          clsIS.GetServoDutyChangeRate(activeServoMarker)
        End If
      End If

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' Same selection logic, for servo 7.
  ''' </summary>
  Private Sub rboServo7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rboServo7.CheckedChanged

    Try

      If blnReady = True Then
        If rboServo7.Checked = True Then
          activeServoMarker = 7
          clsIS.GetServoPositionDutyCycle(activeServoMarker)
          clsIS.GetServoDutyChangeRate(activeServoMarker)
        End If
      End If

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' Pressing Enter in the command box sends its text through SendTextBoxCommand; other keys do not
  ''' send anything.
  ''' </summary>
  Private Sub txtCommand_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCommand.KeyPress

    Try

      If e.KeyChar = ChrW(Keys.Enter) Then
        SendTextBoxCommand()
      End If

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' Each tick resends the command box text and then updates the run statistics. The send comes
  ''' first, so if it throws, the catch runs and the count and last time are not advanced.
  ''' </summary>
  Private Sub tmrRepeatInterval_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrRepeatInterval.Tick

    Try

      SendTextBoxCommand()

      repeatCount += 1
      repeatLast = Date.Now

      txtRepeatCount.Text = CStr(repeatCount)
      txtRepeatLast.Text = CStr(repeatLast)

      ' The duration is the time from repeatStart, which is set when the interval is changed, to
      ' this tick, shown in seconds. For example, a tick 2.5 seconds after the start shows 2.5.
      repeatDuration = repeatLast - repeatStart
      txtRepeatDuration.Text = CStr(repeatDuration.TotalSeconds)

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' Moves input focus to the status list. Most handlers call this last, so the control just used
  ''' does not stay focused.
  ''' </summary>
  Private Sub AvertControlFocus()

    Try

      lstStatus.Select()

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

  ''' <summary>
  ''' With "ON", sets the button's two gradient colours to a fixed pair. With "OFF", restores the
  ''' form-level buttonGradientColor1 and buttonGradientColor2. Any other string, including a
  ''' different letter case, leaves the button unchanged.
  ''' </summary>
  Private Sub ChangeButtonColor(ByVal strMode As String, ByRef btn As dragonGB.dragonGB)

    Try

      Select Case strMode

        Case Is = "ON"
          btn.ButtonGradientColor1 = Color.FromArgb(255, 199, 255, 203)
          btn.ButtonGradientColor2 = Color.FromArgb(255, 120, 206, 138)

        Case Is = "OFF"
          btn.ButtonGradientColor1 = buttonGradientColor1
          btn.ButtonGradientColor2 = buttonGradientColor2

      End Select

    Catch ex As Exception
      ' The mode string is added to the report so the error can be tied to the requested mode.
      MsgBox(ex.Message & vbCrLf & ex.StackTrace & vbCrLf & "Case Is = " & strMode)
    End Try

  End Sub

  ''' <summary>
  ''' Resets the form to servo 0 in recall mode, then sets both scroll bars' limits from the
  ''' form-level maximum and minimum values and shows each limit in its text box. Setting the radios
  ''' raises their CheckedChanged handlers, which act only if blnReady is already True.
  ''' </summary>
  Private Sub ConfigureUI()

    Try

      activeServoMarker = 0
      rboServo0.Checked = True
      rboServoRecallPosition.Checked = True

      hsbServoDutyCycle.Maximum = servoDutyCycleMax
      txtServoDutyCycleMax.Text = FormatLength(3, servoDutyCycleMax)
      hsbServoDutyCycle.Minimum = servoDutyCycleMin
      txtServoDutyCycleMin.Text = FormatLength(3, servoDutyCycleMin)
      ' The limits are set before the value, so the bar already has its new range when the value
      ' is assigned. The starting value is servo 0's stored duty cycle for slot 0.
      hsbServoDutyCycle.Value = servoStoredDutyCycles(0, 0)
      txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)

      hsbServoAcceleration.Maximum = servoAccelerationMax
      txtServoAccelerationMax.Text = FormatLength(3, servoAccelerationMax)
      hsbServoAcceleration.Minimum = servoAccelerationMin
      txtServoAccelerationMin.Text = FormatLength(3, servoAccelerationMin)
      ' Accelerations are stored one per servo, not per slot, so only servo 0's value is shown
      ' here.
      hsbServoAcceleration.Value = servoStoredAccelerations(0)
      txtServoAcceleration.Text = FormatLength(3, servoStoredAccelerations(0))

    Catch ex As Exception
      MsgBox(ex.Message & vbCrLf & ex.StackTrace)
    End Try

  End Sub

End Class
