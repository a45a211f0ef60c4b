' Click handlers for the main form send button actions to the connection routine and to the clsIS
' object. They copy servo names and duty cycles between clsIS, the servoStoredDutyCycles table,
' the form's text boxes and the duty-cycle scroll bar. Every servo handler depends on the shared
' activeServoMarker field, whose handled values are 0 to 7, and on which of two radio buttons is
' checked: Recall loads stored data into the controls, and Store sends the controls' values to
' clsIS. Each click handler ends by calling AvertControlFocus and shows any exception in a message
' box instead of letting it leave the event.
Option Strict Off
Option Explicit On

Imports System
Imports Microsoft.VisualBasic
Imports VB = Microsoft.VisualBasic
Imports dragonGL.dragonMath
Imports dragonGL.dragonGLDefines
Imports dragonGL.dragonGLDeclarations
Imports dragonGL.dragonGLGlobals
Imports dragonGL.dragonGLKeys
Imports dragonGL.dragonGLFunctions
Imports dragonGL.dragonGLInputEvents
Imports dragonGL.dragonGLPhysics
Imports dragonGL.dragonGLText
Imports dragonGL.dragonGLTexture
Imports dragonGL.dragonGLLight
Imports dragonGL.dragonGLTile
Imports dragonGL.dragonGLModel
Imports dragonGB.dragonGB
Imports dragonHSB.dragonHSB

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes both arguments as Object, so callers that hold untyped values can use it. The first is
    ''' converted with CInt and the second with CStr before UpdateStatusListBox runs.
    ''' </summary>
    Public Sub DelegateUpdateStatusListBox(ByVal objData1 As Object, ByVal objData2 As Object)
        ' CInt rounds half to even, so 2.5 becomes 2 and 3.5 becomes 4, and it turns Nothing into
        ' 0. A value that cannot convert, such as the string "abc", throws InvalidCastException,
        ' and nothing in this method catches it.
        Call UpdateStatusListBox(CInt(objData1), CStr(objData2))
    End Sub

    ''' <summary>
    ''' Toggles the USB link based on the caption the button shows at the moment: "Connect" calls
    ''' ConnectUSB with 1 and "Disconnect" calls it with 0.
    ''' </summary>
    Private Sub btnDeviceConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeviceConnection.Click
        Try
            ' The caption must match one of the two strings. Any other caption skips both cases,
            ' so no connection call is made, but focus is still moved.
            Select Case btnDeviceConnection.ButtonText
                Case "Connect"
                    Call ConnectUSB(1)
                Case "Disconnect"
                    Call ConnectUSB(0)
            End Select
            ' Runs after either branch and also when no case matched. It is skipped only when
            ' ConnectUSB throws, because control then jumps to the Catch.
            Call AvertControlFocus()
        Catch ex As Exception
            ' Shows the message and stack trace, then the handler returns normally. A failed
            ' connect or disconnect leaves the form running with whatever state ConnectUSB had
            ' reached before the throw.
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the active servo's name between clsIS and that servo's name text box. The direction
    ''' comes from the Recall and Store radio buttons, not from this button.
    ''' </summary>
    Private Sub btnServoName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServoName.Click
        Try
            ' Recall: the name from clsIS replaces the text in the box for the servo selected by
            ' activeServoMarker. For example, 5 updates txtServo5Name only.
            If rboServoRecallPosition.Checked = True Then
                ' Only the values 0 through 7 have a case. Any other index matches nothing, so no
                ' text box changes and clsIS is not queried.
                Select Case activeServoMarker
                    Case = 0
                        txtServo0Name.Text = clsIS.GetServoName(activeServoMarker)
                    Case = 1
                        txtServo1Name.Text = clsIS.GetServoName(activeServoMarker)
                    Case = 2
                        txtServo2Name.Text = clsIS.GetServoName(activeServoMarker)
                    Case = 3
                        txtServo3Name.Text = clsIS.GetServoName(activeServoMarker)
                    Case = 4
                        txtServo4Name.Text = clsIS.GetServoName(activeServoMarker)
                    Case = 5
                        txtServo5Name.Text = clsIS.GetServoName(activeServoMarker)
                    Case = 6
                        txtServo6Name.Text = clsIS.GetServoName(activeServoMarker)
                    Case = 7
                        txtServo7Name.Text = clsIS.GetServoName(activeServoMarker)
                End Select
            ElseIf rboServoStorePosition.Checked = True Then
                ' Store: the text in the matching box is passed unchanged to clsIS.SetServoName
                ' under the same index. An index outside 0 to 7 stores nothing.
                Select Case activeServoMarker
                    Case = 0
                        clsIS.SetServoName(activeServoMarker, txtServo0Name.Text)
                    Case = 1
                        clsIS.SetServoName(activeServoMarker, txtServo1Name.Text)
                    Case = 2
                        clsIS.SetServoName(activeServoMarker, txtServo2Name.Text)
                    Case = 3
                        clsIS.SetServoName(activeServoMarker, txtServo3Name.Text)
                    Case = 4
                        clsIS.SetServoName(activeServoMarker, txtServo4Name.Text)
                    Case = 5
                        clsIS.SetServoName(activeServoMarker, txtServo5Name.Text)
                    Case = 6
                        clsIS.SetServoName(activeServoMarker, txtServo6Name.Text)
                    Case = 7
                        clsIS.SetServoName(activeServoMarker, txtServo7Name.Text)
                End Select
            End If
            ' Also reached when neither radio button is checked. In that case the click changes
            ' nothing except focus.
            Call AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' First of five position handlers (indexes 0 to 4) that differ only in the position index and
    ''' the text box names, so a change to one normally has to be repeated in the other four. Recall
    ''' applies stored position 0 of the active servo, and Store saves the scroll bar's duty cycle
    ''' and the typed name as position 0.
    ''' </summary>
    Private Sub btnServoPosition0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServoPosition0.Click
        Try
            If rboServoRecallPosition.Checked = True Then
                ' The position selection goes to clsIS first. The scroll bar, duty text and name
                ' box are updated afterwards.
                Call clsIS.SetServoPosition(activeServoMarker, 0)
                ' servoStoredDutyCycles is indexed by servo, then position. With activeServoMarker
                ' = 2, this reads element (2, 0).
                hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 0)
                ' Reads the value back from the scroll bar rather than from the table, so the text
                ' box always matches what the control holds.
                txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
                ' Fills only the position-0 name box of the active servo; for example, servo 2
                ' fills txtServo2Pos0Name. An index outside 0 to 7 updates no name box, although
                ' the two steps above have already run.
                Select Case activeServoMarker
                    Case = 0
                        txtServo0Pos0Name.Text = clsIS.GetServoPositionName(activeServoMarker, 0)
                    Case = 1
                        txtServo1Pos0Name.Text = clsIS.GetServoPositionName(activeServoMarker, 0)
                    Case = 2
                        txtServo2Pos0Name.Text = clsIS.GetServoPositionName(activeServoMarker, 0)
                    Case = 3
                        txtServo3Pos0Name.Text = clsIS.GetServoPositionName(activeServoMarker, 0)
                    Case = 4
                        txtServo4Pos0Name.Text = clsIS.GetServoPositionName(activeServoMarker, 0)
                    Case = 5
                        txtServo5Pos0Name.Text = clsIS.GetServoPositionName(activeServoMarker, 0)
                    Case = 6
                        txtServo6Pos0Name.Text = clsIS.GetServoPositionName(activeServoMarker, 0)
                    Case = 7
                        txtServo7Pos0Name.Text = clsIS.GetServoPositionName(activeServoMarker, 0)
                End Select
            ElseIf rboServoStorePosition.Checked = True Then
                ' Store: the current scroll bar value becomes the duty cycle for position 0 of the
                ' active servo.
                Call clsIS.SetServoPositionDutyCycle(activeServoMarker, 0, hsbServoDutyCycle.Value)
                ' Both Get calls run only after the new duty cycle has been passed to clsIS. This
                ' handler reads no value from either call.
                Call clsIS.GetServoPositionDutyCycle(activeServoMarker)
                Call clsIS.GetServoDutyChangeRate(activeServoMarker)
                ' The name is saved after the duty cycle, so if an earlier clsIS call throws, the
                ' typed name of position 0 is not stored.
                Select Case activeServoMarker
                    Case = 0
                        clsIS.SetServoPositionName(activeServoMarker, 0, txtServo0Pos0Name.Text)
                    Case = 1
                        clsIS.SetServoPositionName(activeServoMarker, 0, txtServo1Pos0Name.Text)
                    Case = 2
                        clsIS.SetServoPositionName(activeServoMarker, 0, txtServo2Pos0Name.Text)
                    Case = 3
                        clsIS.SetServoPositionName(activeServoMarker, 0, txtServo3Pos0Name.Text)
                    Case = 4
                        clsIS.SetServoPositionName(activeServoMarker, 0, txtServo4Pos0Name.Text)
                    Case = 5
                        clsIS.SetServoPositionName(activeServoMarker, 0, txtServo5Pos0Name.Text)
                    Case = 6
                        clsIS.SetServoPositionName(activeServoMarker, 0, txtServo6Pos0Name.Text)
                    Case = 7
                        clsIS.SetServoPositionName(activeServoMarker, 0, txtServo7Pos0Name.Text)
                End Select
            End If
            ' Runs in both modes and also when neither radio button is checked.
            Call AvertControlFocus()
        Catch ex As Exception
            ' Any failure ends here with a message box, including an index that the table or clsIS
            ' rejects. Steps completed before the failure, such as SetServoPosition, are not
            ' undone.
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as position 0, with position index 1 throughout: Recall selects and shows
    ''' position 1, and Store saves it.
    ''' </summary>
    Private Sub btnServoPosition1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServoPosition1.Click
        Try
            If rboServoRecallPosition.Checked = True Then
                Call clsIS.SetServoPosition(activeServoMarker, 1)
                ' With activeServoMarker = 4, this loads element (4, 1) into the scroll bar.
                hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 1)
                ' Formats the scroll bar's value with FormatLength and a length argument of 3, the
                ' same call used by every position handler.
                txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
                Select Case activeServoMarker
                    Case = 0
                        txtServo0Pos1Name.Text = clsIS.GetServoPositionName(activeServoMarker, 1)
                    Case = 1
                        txtServo1Pos1Name.Text = clsIS.GetServoPositionName(activeServoMarker, 1)
                    Case = 2
                        txtServo2Pos1Name.Text = clsIS.GetServoPositionName(activeServoMarker, 1)
                    Case = 3
                        txtServo3Pos1Name.Text = clsIS.GetServoPositionName(activeServoMarker, 1)
                    Case = 4
                        txtServo4Pos1Name.Text = clsIS.GetServoPositionName(activeServoMarker, 1)
                    Case = 5
                        txtServo5Pos1Name.Text = clsIS.GetServoPositionName(activeServoMarker, 1)
                    Case = 6
                        txtServo6Pos1Name.Text = clsIS.GetServoPositionName(activeServoMarker, 1)
                    Case = 7
                        txtServo7Pos1Name.Text = clsIS.GetServoPositionName(activeServoMarker, 1)
                End Select
            ElseIf rboServoStorePosition.Checked = True Then
                ' Stores the scroll bar value as position 1's duty cycle before the two Get calls
                ' and before the name is saved.
                Call clsIS.SetServoPositionDutyCycle(activeServoMarker, 1, hsbServoDutyCycle.Value)
                Call clsIS.GetServoPositionDutyCycle(activeServoMarker)
                Call clsIS.GetServoDutyChangeRate(activeServoMarker)
                ' Writes only the Pos1 name box that belongs to the active servo; no other servo's
                ' names are touched.
                Select Case activeServoMarker
                    Case = 0
                        clsIS.SetServoPositionName(activeServoMarker, 1, txtServo0Pos1Name.Text)
                    Case = 1
                        clsIS.SetServoPositionName(activeServoMarker, 1, txtServo1Pos1Name.Text)
                    Case = 2
                        clsIS.SetServoPositionName(activeServoMarker, 1, txtServo2Pos1Name.Text)
                    Case = 3
                        clsIS.SetServoPositionName(activeServoMarker, 1, txtServo3Pos1Name.Text)
                    Case = 4
                        clsIS.SetServoPositionName(activeServoMarker, 1, txtServo4Pos1Name.Text)
                    Case = 5
                        clsIS.SetServoPositionName(activeServoMarker, 1, txtServo5Pos1Name.Text)
                    Case = 6
                        clsIS.SetServoPositionName(activeServoMarker, 1, txtServo6Pos1Name.Text)
                    Case = 7
                        clsIS.SetServoPositionName(activeServoMarker, 1, txtServo7Pos1Name.Text)
                End Select
            End If
            Call AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Position index 2 version of the handler. Every literal 2 in the clsIS calls and the table
    ''' lookup must stay in step with the Pos2 box names.
    ''' </summary>
    Private Sub btnServoPosition2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServoPosition2.Click
        Try
            If rboServoRecallPosition.Checked = True Then
                Call clsIS.SetServoPosition(activeServoMarker, 2)
                ' For example, servo 7 at position 2 reads element (7, 2) of
                ' servoStoredDutyCycles.
                hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 2)
                txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
                Select Case activeServoMarker
                    Case = 0
                        txtServo0Pos2Name.Text = clsIS.GetServoPositionName(activeServoMarker, 2)
                    Case = 1
                        txtServo1Pos2Name.Text = clsIS.GetServoPositionName(activeServoMarker, 2)
                    Case = 2
                        txtServo2Pos2Name.Text = clsIS.GetServoPositionName(activeServoMarker, 2)
                    Case = 3
                        txtServo3Pos2Name.Text = clsIS.GetServoPositionName(activeServoMarker, 2)
                    Case = 4
                        txtServo4Pos2Name.Text = clsIS.GetServoPositionName(activeServoMarker, 2)
                    Case = 5
                        txtServo5Pos2Name.Text = clsIS.GetServoPositionName(activeServoMarker, 2)
                    Case = 6
                        txtServo6Pos2Name.Text = clsIS.GetServoPositionName(activeServoMarker, 2)
                    Case = 7
                        txtServo7Pos2Name.Text = clsIS.GetServoPositionName(activeServoMarker, 2)
                End Select
            ElseIf rboServoStorePosition.Checked = True Then
                ' Saves the scroll bar value as position 2's duty cycle, even if it was never
                ' changed after the last recall.
                Call clsIS.SetServoPositionDutyCycle(activeServoMarker, 2, hsbServoDutyCycle.Value)
                Call clsIS.GetServoPositionDutyCycle(activeServoMarker)
                Call clsIS.GetServoDutyChangeRate(activeServoMarker)
                ' The same eight-way choice as in Recall mode; an index outside 0 to 7 leaves the
                ' position-2 name unsaved.
                Select Case activeServoMarker
                    Case = 0
                        clsIS.SetServoPositionName(activeServoMarker, 2, txtServo0Pos2Name.Text)
                    Case = 1
                        clsIS.SetServoPositionName(activeServoMarker, 2, txtServo1Pos2Name.Text)
                    Case = 2
                        clsIS.SetServoPositionName(activeServoMarker, 2, txtServo2Pos2Name.Text)
                    Case = 3
                        clsIS.SetServoPositionName(activeServoMarker, 2, txtServo3Pos2Name.Text)
                    Case = 4
                        clsIS.SetServoPositionName(activeServoMarker, 2, txtServo4Pos2Name.Text)
                    Case = 5
                        clsIS.SetServoPositionName(activeServoMarker, 2, txtServo5Pos2Name.Text)
                    Case = 6
                        clsIS.SetServoPositionName(activeServoMarker, 2, txtServo6Pos2Name.Text)
                    Case = 7
                        clsIS.SetServoPositionName(activeServoMarker, 2, txtServo7Pos2Name.Text)
                End Select
            End If
            Call AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Position index 3 version: Recall loads position 3 into the controls, and Store saves the
    ''' controls as position 3.
    ''' </summary>
    Private Sub btnServoPosition3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServoPosition3.Click
        Try
            If rboServoRecallPosition.Checked = True Then
                Call clsIS.SetServoPosition(activeServoMarker, 3)
                ' With activeServoMarker = 0, this reads element (0, 3), and txtServo0Pos3Name is
                ' filled next.
                hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 3)
                txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
                Select Case activeServoMarker
                    Case = 0
                        txtServo0Pos3Name.Text = clsIS.GetServoPositionName(activeServoMarker, 3)
                    Case = 1
                        txtServo1Pos3Name.Text = clsIS.GetServoPositionName(activeServoMarker, 3)
                    Case = 2
                        txtServo2Pos3Name.Text = clsIS.GetServoPositionName(activeServoMarker, 3)
                    Case = 3
                        txtServo3Pos3Name.Text = clsIS.GetServoPositionName(activeServoMarker, 3)
                    Case = 4
                        txtServo4Pos3Name.Text = clsIS.GetServoPositionName(activeServoMarker, 3)
                    Case = 5
                        txtServo5Pos3Name.Text = clsIS.GetServoPositionName(activeServoMarker, 3)
                    Case = 6
                        txtServo6Pos3Name.Text = clsIS.GetServoPositionName(activeServoMarker, 3)
                    Case = 7
                        txtServo7Pos3Name.Text = clsIS.GetServoPositionName(activeServoMarker, 3)
                End Select
            ElseIf rboServoStorePosition.Checked = True Then
                ' Stores position 3's duty cycle from the scroll bar, then runs the same two Get
                ' calls as the other position handlers.
                Call clsIS.SetServoPositionDutyCycle(activeServoMarker, 3, hsbServoDutyCycle.Value)
                Call clsIS.GetServoPositionDutyCycle(activeServoMarker)
                Call clsIS.GetServoDutyChangeRate(activeServoMarker)
                ' Takes the name from the Pos3 box of the active servo only.
                Select Case activeServoMarker
                    Case = 0
                        clsIS.SetServoPositionName(activeServoMarker, 3, txtServo0Pos3Name.Text)
                    Case = 1
                        clsIS.SetServoPositionName(activeServoMarker, 3, txtServo1Pos3Name.Text)
                    Case = 2
                        clsIS.SetServoPositionName(activeServoMarker, 3, txtServo2Pos3Name.Text)
                    Case = 3
                        clsIS.SetServoPositionName(activeServoMarker, 3, txtServo3Pos3Name.Text)
                    Case = 4
                        clsIS.SetServoPositionName(activeServoMarker, 3, txtServo4Pos3Name.Text)
                    Case = 5
                        clsIS.SetServoPositionName(activeServoMarker, 3, txtServo5Pos3Name.Text)
                    Case = 6
                        clsIS.SetServoPositionName(activeServoMarker, 3, txtServo6Pos3Name.Text)
                    Case = 7
                        clsIS.SetServoPositionName(activeServoMarker, 3, txtServo7Pos3Name.Text)
                End Select
            End If
            ' Focus is moved once the chosen mode's work finishes, or immediately if neither mode
            ' is checked.
            Call AvertControlFocus()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Position index 4 version, the last of the five position handlers, following the same Recall
    ''' and Store steps.
    ''' </summary>
    Private Sub btnServoPosition4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServoPosition4.Click
        Try
            If rboServoRecallPosition.Checked = True Then
                Call clsIS.SetServoPosition(activeServoMarker, 4)
                ' With activeServoMarker = 6, this loads element (6, 4) into the scroll bar before
                ' the text box is refreshed.
                hsbServoDutyCycle.Value = servoStoredDutyCycles(activeServoMarker, 4)
                txtServoDutyCycle.Text = FormatLength(3, hsbServoDutyCycle.Value)
                Select Case activeServoMarker
                    Case = 0
                        txtServo0Pos4Name.Text = clsIS.GetServoPositionName(activeServoMarker, 4)
                    Case = 1
                        txtServo1Pos4Name.Text = clsIS.GetServoPositionName(activeServoMarker, 4)
                    Case = 2
                        txtServo2Pos4Name.Text = clsIS.GetServoPositionName(activeServoMarker, 4)
                    Case = 3
                        txtServo3Pos4Name.Text = clsIS.GetServoPositionName(activeServoMarker, 4)
                    Case = 4
                        txtServo4Pos4Name.Text = clsIS.GetServoPositionName(activeServoMarker, 4)
                    Case = 5
                        txtServo5Pos4Name.Text = clsIS.GetServoPositionName(activeServoMarker, 4)
                    Case = 6
                        txtServo6Pos4Name.Text = clsIS.GetServoPositionName(activeServoMarker, 4)
                    Case = 7
                        txtServo7Pos4Name.Text = clsIS.GetServoPositionName(activeServoMarker, 4)
                End Select
            ElseIf rboServoStorePosition.Checked = True Then
                ' Saves the scroll bar value as position 4's duty cycle for the active servo.
                Call clsIS.SetServoPositionDutyCycle(activeServoMarker, 4, hsbServoDutyCycle.Value)
                Call clsIS.GetServoPositionDutyCycle(activeServoMarker)
                Call clsIS.GetServoDutyChangeRate(activeServoMarker)
                ' Saves the Pos4 name of the active servo after the duty cycle and the two Get
                ' calls.
                Select Case activeServoMarker
                    Case = 0
                        clsIS.SetServoPositionName(activeServoMarker, 4, txtServo0Pos4Name.Text)
                    Case = 1
                        clsIS.SetServoPositionName(activeServoMarker, 4, txtServo1Pos4Name.Text)
                    Case = 2
                        clsIS.SetServoPositionName(activeServoMarker, 4, txtServo2Pos4Name.Text)
                    Case = 3
                        clsIS.SetServoPositionName(activeServoMarker, 4, txtServo3Pos4Name.Text)
                    Case = 4
                        clsIS.SetServoPositionName(activeServoMarker, 4, txtServo4Pos4Name.Text)
                    Case = 5
                        clsIS.SetServoPositionName(activeServoMarker, 4, txtServo5Pos4Name.Text)
                    Case = 6
                        clsIS.SetServoPositionName(activeServoMarker, 4, txtServo6Pos4Name.Text)
                    Case = 7
                        clsIS.SetServoPositionName(activeServoMarker, 4, txtServo7Pos4Name.Text)
                End Select
            End If
            ' Reached after either mode, or directly when no radio button is checked.
            Call AvertControlFocus()
        Catch ex As Exception
            ' Same reporting as in the other handlers: the message and stack trace are shown, and
            ' the form keeps running.
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub

End Class
