' Stand-in for FTDIUSBDevice, the FTDI USB (D2XX) link to the ISIS servo controller board. Neither
' the driver nor the board can be had here, so this is a plain stand-in for that device: one USB
' link, described as "ISIS_0" at index 0, with a simulated ISIS controller (firmware V1.08 beta)
' behind it. Only the members that ISIS Control calls are here.

Public Class FTDIUSBDevice

    Private Const DeviceOK As Integer = 0
    Private Const DeviceNotFound As Integer = 2
    Private Const DeviceNotOpened As Integer = 3
    Private Const BoardDescription As String = "ISIS_0"
    Private Const ServoCount As Integer = 8
    Private Const PositionCount As Integer = 8
    Private Const NameLength As Integer = 33

    ''' <summary>0 after a call that worked, else 2 (device not found) or 3 (device not opened).</summary>
    Public FT_Status As Integer
    ''' <summary>The bytes that Write_Data_Bytes sends.</summary>
    Public FT_Out_Buffer() As Byte
    ''' <summary>The bytes that Read_Data_Bytes received.</summary>
    Public FT_In_Buffer() As Byte = New Byte() {}

    Private isOpen As Boolean = False
    Private ReadOnly received As New List(Of Byte)
    Private ReadOnly replies As New Queue(Of Byte)

    ' The board's state, kept for the life of the program.
    Private ReadOnly servoNames(ServoCount - 1) As String
    Private ReadOnly positionNames(ServoCount - 1, PositionCount - 1) As String
    Private ReadOnly positionDutyCycles(ServoCount - 1, PositionCount - 1) As Double
    Private ReadOnly dutyChangeRates(ServoCount - 1) As Double
    Private ReadOnly activePositions(ServoCount - 1) As Integer
    Private ReadOnly activeDutyCycles(ServoCount - 1) As Double
    Private ReadOnly outputsOn(ServoCount - 1) As Boolean
    Private relayOutputs As Integer = 0

    Public Sub New()
        For servo As Integer = 0 To ServoCount - 1
            servoNames(servo) = "Servo" & servo
            dutyChangeRates(servo) = 0.01
            activePositions(servo) = -1
            For position As Integer = 0 To PositionCount - 1
                positionNames(servo, position) = "Pos" & position
            Next
        Next
    End Sub

    Public Sub Open_USB_Device_By_Description(ByVal description As String)
        Open(description = BoardDescription)
    End Sub

    Public Sub Open_USB_Device_By_Index(ByVal index As Integer)
        Open(index = 0)
    End Sub

    Private Sub Open(ByVal found As Boolean)
        If found Then isOpen = True
        FT_Status = If(found, DeviceOK, DeviceNotFound)
    End Sub

    Public Sub Reset_USB_Device()
        SetStatus()
    End Sub

    ''' <summary>Drops the replies that are waiting to be read.</summary>
    Public Sub Purge_USB_Device_In()
        If SetStatus() Then replies.Clear()
    End Sub

    ''' <summary>Drops a command that has been sent only in part.</summary>
    Public Sub Purge_USB_Device_Out()
        If SetStatus() Then received.Clear()
    End Sub

    Public Sub Close_USB_Device()
        If SetStatus() Then
            isOpen = False
            received.Clear()
            replies.Clear()
        End If
    End Sub

    ''' <summary>Sets FT_Status for a call on the open device, and says whether it is open.</summary>
    Private Function SetStatus() As Boolean
        FT_Status = If(isOpen, DeviceOK, DeviceNotOpened)
        Return isOpen
    End Function

    ''' <summary>
    ''' The board receives the first count bytes of FT_Out_Buffer. Each zero byte ends a command,
    ''' which the board runs at once, queueing its reply.
    ''' </summary>
    Public Sub Write_Data_Bytes(ByVal count As Integer)
        If Not SetStatus() Then Return
        For n As Integer = 0 To Math.Min(count, FT_Out_Buffer.Length) - 1
            If FT_Out_Buffer(n) <> 0 Then
                received.Add(FT_Out_Buffer(n))
            Else
                For Each b As Byte In Text.Encoding.ASCII.GetBytes(Run(Text.Encoding.ASCII.GetString(received.ToArray())))
                    replies.Enqueue(b)
                Next
                received.Clear()
            End If
        Next
    End Sub

    ''' <summary>How many reply bytes wait to be read.</summary>
    Public Function Get_USB_Device_Queue_Status() As Integer
        SetStatus()
        Return replies.Count
    End Function

    ''' <summary>Moves up to count waiting bytes into FT_In_Buffer and returns how many it moved.</summary>
    Public Function Read_Data_Bytes(ByVal count As Integer) As Integer
        Dim taken As Integer = If(SetStatus(), Math.Max(0, Math.Min(count, replies.Count)), 0)
        FT_In_Buffer = New Byte(taken - 1) {}
        For n As Integer = 0 To taken - 1
            FT_In_Buffer(n) = replies.Dequeue()
        Next
        Return taken
    End Function

    ''' <summary>
    ''' Runs one command of the board's protocol (see clsISIS) and returns its reply: the value
    ''' followed by " OK", or "ERR" for a command it doesn't know or a servo or position out of
    ''' range.
    ''' </summary>
    Private Function Run(ByVal command As String) As String
        Dim words() As String = command.Split(" "c)
        Dim servo As Integer
        Dim position As Integer
        Dim number As Double
        Dim hasServo As Boolean = words.Length > 1 AndAlso ParseIndex(words(1), ServoCount, servo)
        Dim hasPosition As Boolean = hasServo AndAlso words.Length > 2 AndAlso ParseIndex(words(2), PositionCount, position)

        Select Case words(0)
            Case "V?"
                If words.Length = 1 Then Return "V1.08 beta OK"
            Case "Ir"
                If words.Length = 1 Then Return relayOutputs & " OK"
            Case "In"
                Dim outputs As Integer
                If words.Length = 2 AndAlso Integer.TryParse(words(1), outputs) Then
                    relayOutputs = outputs
                    Return relayOutputs & " OK"
                End If
            Case "Sn"
                If hasServo AndAlso words.Length > 2 Then
                    servoNames(servo) = NameFrom(command, 3)
                    Return servoNames(servo) & " OK"
                End If
            Case "Sg"
                If hasServo AndAlso words.Length = 2 Then Return servoNames(servo) & " OK"
            Case "Se"
                If hasPosition AndAlso words.Length > 3 Then
                    positionNames(servo, position) = NameFrom(command, 4)
                    Return positionNames(servo, position) & " OK"
                End If
            Case "Ge"
                If hasPosition AndAlso words.Length = 3 Then Return positionNames(servo, position) & " OK"
            Case "Si"
                If hasPosition AndAlso words.Length = 4 AndAlso ParseNumber(words(3), number) Then
                    positionDutyCycles(servo, position) = number
                ElseIf Not (hasServo AndAlso words.Length = 2) Then
                    Return "ERR"
                End If
                Dim dutyCycles(PositionCount - 1) As String
                For p As Integer = 0 To PositionCount - 1
                    dutyCycles(p) = Formatted(positionDutyCycles(servo, p))
                Next
                Return String.Join(" ", dutyCycles) & " OK"
            Case "Ac"
                Return SetOrReply(dutyChangeRates, hasServo, servo, words)
            Case "Sb"
                If words.Length = 3 AndAlso (hasPosition OrElse (hasServo AndAlso words(2) = "-1")) Then
                    activePositions(servo) = If(hasPosition, position, -1)
                    If hasPosition Then activeDutyCycles(servo) = positionDutyCycles(servo, position)
                    Return Formatted(activeDutyCycles(servo)) & " OK"
                End If
            Case "Sr"
                Return SetOrReply(activeDutyCycles, hasServo, servo, words)
            Case "Sp"
                If hasServo AndAlso words.Length = 2 Then
                    outputsOn(servo) = True
                    Return "OK"
                End If
        End Select
        Return "ERR"
    End Function

    ''' <summary>Sets the servo's value from the command's third word, where it has one, and replies the value.</summary>
    Private Shared Function SetOrReply(ByVal values() As Double, ByVal hasServo As Boolean, ByVal servo As Integer, ByVal words() As String) As String
        Dim number As Double
        If hasServo AndAlso words.Length = 3 AndAlso ParseNumber(words(2), number) Then
            values(servo) = number
        ElseIf Not (hasServo AndAlso words.Length = 2) Then
            Return "ERR"
        End If
        Return Formatted(values(servo)) & " OK"
    End Function

    ''' <summary>What follows the command's first count - 1 words, cut to the name length.</summary>
    Private Shared Function NameFrom(ByVal command As String, ByVal count As Integer) As String
        Dim name As String = command.Split(New Char() {" "c}, count)(count - 1)
        Return name.Substring(0, Math.Min(NameLength, name.Length))
    End Function

    Private Shared Function ParseIndex(ByVal text As String, ByVal count As Integer, ByRef index As Integer) As Boolean
        Return Integer.TryParse(text, index) AndAlso index >= 0 AndAlso index < count
    End Function

    Private Shared Function ParseNumber(ByVal text As String, ByRef number As Double) As Boolean
        Return Double.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, number)
    End Function

    Private Shared Function Formatted(ByVal number As Double) As String
        Return number.ToString("0.000", CultureInfo.InvariantCulture)
    End Function

End Class
