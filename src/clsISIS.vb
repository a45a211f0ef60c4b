Imports System.Threading

Public Class clsISIS
    Inherits FTDIUSBDevice
    ' Firmware V1.08 beta
    ' IMPORTANT: use comma and not a period when indexing multi-dimensional arrays
    ' issued commands (I means Integer and D Double):
    ' V?(cc);									asks for firmware version (current build is V1.08 beta)
    ' Sn(ss II cUc);							sets the name for servo ss to cUc (words can be up to 33 characters long and do not have to be unique)
    ' Sg(ss);									gets the name for servo ss (cUc)
    ' Sp(ss);									turns on servo PWM signal for servo ss (cUc)
    ' Sb(ss II);								sets the position for servo ss to II (-1 = none, 0 - 7 are servo positions)
    ' Sr(ss);									gets the active duty cycle assigned to servo ss [I.DDD, e.g. 1.234]
    ' Se(ss II cUc);							sets the name cUc for position II of servo ss (servo must be inactive, i.e. Sb(ss,-1))
    ' Ge(ss II);								gets the name for position II of servo ss (cUc)
    ' Si(ss II DD.DDD);						sets the duty cycle DD.DDD for position II of servo ss (servo must be inactive, i.e. Sb(ss,-1))
    ' Ir(cc);									gets the output state of all control relays (II = logical state [0 = off, 1 = on])
    ' In(II);									set the output state of all control relays
    ' Lr;										specifies logic rules based on interlock keys (not implemented in software due to complexity)
    ' Ac(ss);									gets the duty cycle change rate for setting the assigned servo duty during an Sb command (I.DDD DC corresponds to 1 increment/sec)
    ' Ac(ss III.DDD);							sets the duty cycle change rate for servo ss to III.DDD (before its active duty cycle will change)
    Public Structure Cmd
        ''' <summary>
        ''' A Visual Basic structure needs at least one instance field, and constants do not count
        ''' as one.
        ''' </summary>
        Private Header As Integer
        Public Const GetFirmwareVersion As String = "V?"
        Public Const GetInterlockLogicRules As String = "Lr"
        Public Const GetInterlockState As String = "Ir"
        Public Const GetServoDutyChangeRate As String = "Ac"
        Public Const GetServoDutyCycle As String = "Sr"
        Public Const GetServoName As String = "Sg"
        Public Const GetServoPositionDutyCycle As String = "Si"
        Public Const GetServoPositionName As String = "Ge"
        Public Const SetControlOutputs As String = "In"
        Public Const SetInterlockLogicRules As String = "Lr"
        Public Const SetServoDutyChangeRate As String = "Ac"
        Public Const SetServoDutyCycle As String = "Sr"
        Public Const SetServoName As String = "Sn"
        Public Const SetServoPosition As String = "Sb"
        Public Const SetServoPositionDutyCycle As String = "Si"
        Public Const SetServoPositionName As String = "Se"
    End Structure
    Private clsFrmMain As frmMain
    Private intBytesInRxQueue As Integer = 0
    Private intBytesReceived As Integer = 0
    Private response As String = String.Empty
    ''' <summary>
    ''' Eight servo names cached by GetServoName, indexed 0 to 7.
    ''' </summary>
    Private servoNames() As String = {String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty}
    ''' <summary>
    ''' Position names cached by GetServoPositionName, indexed (servo, position), each 0 to 7.
    ''' </summary>
    Private servoPositionNames(,) As String = {{String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty},
                                               {String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty},
                                               {String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty},
                                               {String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty},
                                               {String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty},
                                               {String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty},
                                               {String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty},
                                               {String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty}}
    Public CommandBuffer() As Byte
    ''' <summary>
    ''' sigDigits is the number of decimal places, and any value outside 0 to 4 uses four. Format
    ''' rounds, so (3, 1.23456) gives "1.235". The decimal separator follows the current culture.
    ''' After an exception, Nothing is returned.
    ''' </summary>
    Private Function FormatLength(ByVal sigDigits As Integer, ByVal data As Double) As String
        Try
            Dim output As String = String.Empty

            Select Case sigDigits
                Case 0
                    output = Format(data, "0")
                Case 1
                    output = Format(data, "0.0")
                Case 2
                    output = Format(data, "0.00")
                Case 3
                    output = Format(data, "0.000")
                Case 4
                    output = Format(data, "0.0000")
                Case Else
                    output = Format(data, "0.0000")
            End Select

            Return output
        Catch ex As Exception
            MsgBox("FormatLength:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Function
    Public Sub GetFirmwareVersion()
        Try
            Dim command As String = Cmd.GetFirmwareVersion
            SendISIS(command, True, "GET")
        Catch ex As Exception
            MsgBox("GetFirmwareVersion:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub
    Public Sub New(ByVal frm As frmMain)
        Try
            Me.clsFrmMain = frm
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub
    Public Sub GetServoDutyChangeRate(ByVal servo As Integer)
        Try
            Dim command As String = Cmd.GetServoDutyChangeRate + " " + servo.ToString
            SendISIS(command, True, "GET")
        Catch ex As Exception
            MsgBox("GetServoDutyChangeRate:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub
    Public Sub GetServoDutyCycle(ByVal servo As Integer)
        Try
            Dim command As String = Cmd.GetServoDutyCycle + " " + servo.ToString
            SendISIS(command, True, "GET")
        Catch ex As Exception
            MsgBox("GetServoDutyCycle:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub
    Public Function GetServoName(ByVal servo As Integer) As String
        Try
            Dim command As String = Cmd.GetServoName + " " + servo.ToString
            SendISIS(command, True, "GET", servo)
            ' Returns the cache that ReadISIS filled during SendISIS. If no reply bytes arrived,
            ' it returns the earlier value, which starts as String.Empty. servo must be 0 to 7,
            ' otherwise "None" is returned after the message box.
            Return servoNames(servo)
        Catch ex As Exception
            MsgBox("GetServoName:" + ex.Message + vbCrLf + ex.StackTrace)
            Return "None"
        End Try
    End Function
    Public Sub GetServoPositionDutyCycle(ByVal servo As Integer)
        Try
            Dim command As String = Cmd.GetServoPositionDutyCycle + " " + servo.ToString
            SendISIS(command, True, "GET")
        Catch ex As Exception
            MsgBox("GetServoPositionDutyCycle:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub
    Public Function GetServoPositionName(ByVal servo As Integer, ByVal position As Integer) As String
        Try
            Dim command As String = Cmd.GetServoPositionName + " " + servo.ToString + " " + position.ToString
            SendISIS(command, True, "GET", servo, position)
            ' Uses the same caching as GetServoName. servo and position must each be 0 to 7.
            Return servoPositionNames(servo, position)
        Catch ex As Exception
            MsgBox("GetServoPositionName:" + ex.Message + vbCrLf + ex.StackTrace)
            Return "None"
        End Try
    End Function
    ''' <summary>
    ''' Reads whatever is queued on the device as a single reply and logs it. It stores values only
    ''' for Ac, Si, Sg and Ge replies. index1 and index2 pick the slot in the name caches.
    ''' </summary>
    Public Sub ReadISIS(ByVal command As String, ByVal gsMode As String, Optional ByVal index1 As Integer = 0, Optional ByVal index2 As Integer = 0)
        'Command                        Response
        'Ac(servo)                      DD.DDD
        'Sg(servo)                      string
        'Si(servo)                      NN. {NNNNN} for all 8 positions
        'Ge(servo,position)             string

        'IMPORTANT: cannot expect response from write following read in single frame
        ' or you end up clearing Out_Buffer before the write completes

        Try
            intBytesInRxQueue = Get_USB_Device_Queue_Status()
            intBytesReceived = Read_Data_Bytes(intBytesInRxQueue)

            If intBytesReceived > 0 Then
                response = String.Empty

                For n As Integer = 0 To intBytesReceived - 1 Step 1
                    ' Each received byte becomes one character through Chr.
                    response = response + Chr(FT_In_Buffer(n))
                Next

                frmMain.UpdateStatusListBox(0, "  response = " + response)

                ' Replies to codes without a branch here, such as Sr, Sb and Sn, are only logged.
                Select Case command.Substring(0, 2)
                    ' Set and get share "Ac", so a reply to SetServoDutyChangeRate also lands
                    ' here. Only the first five characters are parsed, so "1.234" gives 1.234. A
                    ' shorter reply throws, and the purges below are then skipped.
                    Case Cmd.GetServoDutyChangeRate
                        Dim acceleration As Double = CDbl(response.Substring(0, 5))
                        ' Values are stored under frmMain.activeServoMarker, not under the servo
                        ' that was sent. The caller must set the marker to that servo before the
                        ' request.
                        frmMain.servoStoredAccelerations(frmMain.activeServoMarker) = acceleration
                        frmMain.UpdateStoredServoAccelerations(frmMain.activeServoMarker)
                    ' Set and get share the code "Si", so the reply to SetServoPositionDutyCycle
                    ' is parsed here too and overwrites all eight stored duty cycles.
                    Case Cmd.GetServoPositionDutyCycle
                        Dim dutyCycle As Double = 0.0
                        Dim pointIndices(7) As Integer
                        Dim pointCount As Integer = -1

                        ' Records the index of every decimal point. A ninth point raises
                        ' IndexOutOfRangeException, since pointIndices has slots 0 to 7 only.
                        For n As Integer = 0 To response.Length - 1
                            If response.Substring(n, 1) = "." Then
                                pointCount = pointCount + 1
                                pointIndices(pointCount) = n
                            End If
                        Next

                        ' The reply must hold exactly eight decimal points, one per position, each
                        ' with one digit before and three after. A value such as "1.234" with its
                        ' point at index 1 is read by Substring(0, 5). With fewer points the
                        ' unused slots stay 0, and Substring(-1, 5) throws.
                        For n As Integer = 0 To 7
                            dutyCycle = CDbl(response.Substring(pointIndices(n) - 1, 5))
                            frmMain.servoStoredDutyCycles(frmMain.activeServoMarker, n) = dutyCycle
                        Next

                        frmMain.UpdateStoredServoPositions(frmMain.activeServoMarker)
                    Case Cmd.GetServoName
                        Dim servoName As String = response.Trim
                        ' A trimmed reply longer than three characters loses its last three, so a
                        ' 10-character reply keeps 7. A reply of three or fewer characters is kept
                        ' whole.
                        If servoName.Length > 3 Then servoName = servoName.Substring(0, servoName.Length - 3)
                        servoNames(index1) = servoName
                    Case Cmd.GetServoPositionName
                        Dim servoPositionName As String = response.Trim
                        If servoPositionName.Length > 3 Then servoPositionName = servoPositionName.Substring(0, servoPositionName.Length - 3)
                        servoPositionNames(index1, index2) = servoPositionName
                End Select
            End If

            ' Both queues are emptied after every read so leftover bytes do not join the next
            ' reply.
            Purge_USB_Device_In()
            Purge_USB_Device_Out()
        Catch ex As Exception
            MsgBox("ReadISIS:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub
    ''' <summary>
    ''' Sends the command as one byte per character followed by a zero byte. When isReadCommand is
    ''' True it waits and then reads the reply.
    ''' </summary>
    Public Sub SendISIS(ByVal command As String, ByVal isReadCommand As Boolean, ByVal gsMode As String, Optional ByVal index1 As Integer = 0, Optional ByVal index2 As Integer = 0)
        Try
            ' An upper bound of command.Length gives one byte more than the text, and that byte
            ' holds the terminating zero. "Sg 3" becomes 5 bytes.
            ReDim CommandBuffer(command.Length)
            For n As Integer = 0 To CommandBuffer.Length - 2
                CommandBuffer(n) = CByte(Asc(command.Substring(n, 1)))
            Next
            CommandBuffer(CommandBuffer.Length - 1) = 0

            FT_Out_Buffer = CommandBuffer

            frmMain.UpdateStatusListBox(0, "sending string '" + command + "'")

            Write_Data_Bytes(CommandBuffer.Length)

            If isReadCommand = True Then
                ' Fixed wait so the controller can answer. Only bytes queued within these 100 ms
                ' are read as the reply.
                Thread.Sleep(100)
                ReadISIS(command, gsMode, index1, index2)
            End If
        Catch ex As Exception
            MsgBox("SendISISCommand:" + "(" + command.Substring(0, 2) + ")" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub
    Public Sub SetServoDutyChangeRate(ByVal servo As Integer, ByVal dutyChangeRate As Double)
        Try
            ' The rate is sent with three decimals, so servo 2 at 0.5 sends "Ac 2 0.500".
            Dim command As String = Cmd.SetServoDutyChangeRate + " " + servo.ToString + " " + FormatLength(3, dutyChangeRate)
            SendISIS(command, True, "SET")
        Catch ex As Exception
            MsgBox("SetServoDutyChangeRate:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub
    Public Sub SetServoDutyCycle(ByVal servo As Integer, ByVal dutyCycle As Double)
        Try
            Dim command As String = Cmd.SetServoDutyCycle + " " + servo.ToString + " " + FormatLength(3, dutyCycle)
            SendISIS(command, True, "SET")
        Catch ex As Exception
            MsgBox("SetServoDutyCycle:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub
    Public Sub SetServoName(ByVal servo As Integer, ByVal name As String)
        Try
            Dim command As String = Cmd.SetServoName + " " + servo.ToString + " " + name
            SendISIS(command, True, "SET")
        Catch ex As Exception
            MsgBox("SetServoName:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub
    Public Sub SetServoPosition(ByVal servo As Integer, ByVal position As Integer)
        Try
            Dim command As String = Cmd.SetServoPosition + " " + servo.ToString + " " + position.ToString
            SendISIS(command, True, "SET")
        Catch ex As Exception
            MsgBox("SetServoPosition:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub
    Public Sub SetServoPositionDutyCycle(ByVal servo As Integer, ByVal position As Integer, Optional ByVal dutyCycle As Double = -1.0)
        Try
            Dim command As String = String.Empty
            ' -1.0 leaves out the duty value, so servo 2, position 5 sends "Si 2 5".
            If dutyCycle = -1.0 Then
                command = Cmd.SetServoPositionDutyCycle + " " + servo.ToString + " " + position.ToString
            Else
                command = Cmd.SetServoPositionDutyCycle + " " + servo.ToString + " " + position.ToString + " " + FormatLength(3, dutyCycle)
            End If
            SendISIS(command, True, "SET")
        Catch ex As Exception
            MsgBox("SetServoPositionDutyCycle:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub
    Public Sub SetServoPositionName(ByVal servo As Integer, ByVal position As Integer, ByVal name As String)
        Try
            Dim command As String = Cmd.SetServoPositionName + " " + servo.ToString + " " + position.ToString + " " + name
            SendISIS(command, True, "SET")
        Catch ex As Exception
            MsgBox("SetServoPositionName:" + ex.Message + vbCrLf + ex.StackTrace)
        End Try
    End Sub
    ''' <summary>
    ''' Field order and widths follow the FTDI driver's FT_PROGRAM_DATA layout. They must stay as
    ''' they are if the structure is passed to the driver.
    ''' </summary>
    Private Structure FT_PROGRAM_DATA
        Public Signature1 As Integer
        Public Signature2 As Integer
        Public Version As Integer
        Public VendorID As Short
        Public ProductID As Short
        Public Manufacturer As Integer
        Public ManufacturerID As Integer
        Public Description As Integer
        Public SerialNumber As Integer
        Public MaxPower As Short
        Public PnP As Short
        Public SelfPowered As Short
        Public RemoteWakeup As Short
        Public Rev4 As Byte
        Public IsoIn As Byte
        Public IsoOut As Byte
        Public PullDownEnable As Byte
        Public SerNumEnable As Byte
        Public USBVersionEnable As Byte
        Public USBVersion As Short
        '  ; /* FT2232C extensions */
        Public Rev5 As Byte                  '  /* Non-zero if type is FT2232C */
        Public IsoInA As Byte                '  /* Non-zero if in endpoint is isochronous */
        Public IsoInB As Byte                '  /* Non-zero if in endpoint is isochronous */
        Public IsoOutA As Byte               '  /* Non-zero if out endpoint is isochronous */
        Public IsoOutB As Byte               '  /* Non-zero if out endpoint is isochronous */
        Public PullDownEnable5 As Byte       '  /* Non-zero if pull down enabled */
        Public SerNumEnable5 As Byte         '  /* Non-zero if serial number to be used */
        Public USBVersionEnable5 As Byte     '  /* Non-zero if chip uses USBVersion */
        Public USBVersion5 As Short          '  /* BCD (0x0200 => USB2) */
        '  /* FT2232C Property data (NB These are only used in 240EEPROM programming (dwDriverVer>=0x00020800) */
        Public AIsHighCurrent As Byte        '  /* Non-zero if interface is high current */
        Public BIsHighCurrent As Byte        '  /* Non-zero if interface is high current */
        Public IFAIsFifo As Byte
        Public IFAIsFifoTar As Byte
        Public IFAIsFastSer As Byte
        Public AIsVCP As Byte
        Public IFBIsFifo As Byte
        Public IFBIsFifoTar As Byte
        Public IFBIsFastSer As Byte
        Public BIsVCP As Byte
    End Structure
End Class
