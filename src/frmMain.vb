<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend WithEvents lets any handler in this class attach to the box with a Handles clause.
    ''' Assigning a different TextBox to the field at run time moves those Handles bindings to the
    ''' new control.
    ''' </summary>
    Friend WithEvents txtServo6Acceleration As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Duty-cycle boxes are named txtServo{servo}DutyCycle{index}, with index 0 to 7, and here
    ''' cover servos 6 and 7. They are declared in pairs from index 7 down to 0, with servo 7 before
    ''' servo 6 in each pair. Sixteen boxes in all (2 servos × 8 indexes). Look a box up by building
    ''' its name, not by its place in the list.
    ''' </summary>
    Friend WithEvents txtServo7DutyCycle7 As System.Windows.Forms.TextBox
    Friend WithEvents txtServo6DutyCycle7 As System.Windows.Forms.TextBox
    Friend WithEvents txtServo7DutyCycle6 As System.Windows.Forms.TextBox
    Friend WithEvents txtServo6DutyCycle6 As System.Windows.Forms.TextBox
    Friend WithEvents txtServo7DutyCycle5 As System.Windows.Forms.TextBox
    Friend WithEvents txtServo6DutyCycle5 As System.Windows.Forms.TextBox
    Friend WithEvents txtServo7DutyCycle4 As System.Windows.Forms.TextBox
    Friend WithEvents txtServo6DutyCycle4 As System.Windows.Forms.TextBox
    Friend WithEvents txtServo7DutyCycle3 As System.Windows.Forms.TextBox
    Friend WithEvents txtServo6DutyCycle3 As System.Windows.Forms.TextBox
    Friend WithEvents txtServo7DutyCycle2 As System.Windows.Forms.TextBox
    Friend WithEvents txtServo6DutyCycle2 As System.Windows.Forms.TextBox
    Friend WithEvents txtServo7DutyCycle1 As System.Windows.Forms.TextBox
    Friend WithEvents txtServo6DutyCycle1 As System.Windows.Forms.TextBox
    Friend WithEvents txtServo7DutyCycle0 As System.Windows.Forms.TextBox
    Friend WithEvents txtServo6DutyCycle0 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Declared WithEvents like the text boxes, so its events can be bound with Handles in the same
    ''' way; its type is dragonGL.dragonGL.
    ''' </summary>
    Friend WithEvents lblServoName As dragonGL.dragonGL
    ''' <summary>
    ''' Servo-name boxes, one for each servo 0 to 7, are declared in the order 0, 1, 7, 6, 5, 4, 3,
    ''' 2. Adding the eight position-name boxes per servo gives nine name boxes per servo: 8 + 8 × 8
    ''' = 72 for all eight servos.
    ''' </summary>
    Friend WithEvents txtServo0Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo1Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo7Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo6Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo5Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo4Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo3Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo2Name As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Position-name boxes are named txtServo{servo}Pos{position}Name, 0 to 7 each. They are
    ''' declared in servo order 0, 2, 1, then 3 to 7, so declaration order is no guide to servo
    ''' number here either.
    ''' </summary>
    Friend WithEvents txtServo0Pos7Name As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Within each servo, the position boxes run from Pos7 down to Pos0. Servo 0 position 6 is
    ''' therefore the second of its group of eight, and position 0 is the last.
    ''' </summary>
    Friend WithEvents txtServo0Pos6Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo0Pos5Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo0Pos4Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo0Pos3Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo0Pos2Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo0Pos1Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo0Pos0Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo2Pos7Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo2Pos6Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo2Pos5Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo2Pos4Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo2Pos3Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo2Pos2Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo2Pos1Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo2Pos0Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo1Pos7Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo1Pos6Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo1Pos5Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo1Pos4Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo1Pos3Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo1Pos2Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo1Pos1Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo1Pos0Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo3Pos7Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo3Pos6Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo3Pos5Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo3Pos4Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo3Pos3Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo3Pos2Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo3Pos1Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo3Pos0Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo4Pos7Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo4Pos6Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo4Pos5Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo4Pos4Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo4Pos3Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo4Pos2Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo4Pos1Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo4Pos0Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo5Pos7Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo5Pos6Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo5Pos5Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo5Pos4Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo5Pos3Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo5Pos2Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo5Pos1Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo5Pos0Name As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Servos 6 and 7 have eight position-name boxes here and also eight duty-cycle boxes. Both
    ''' sets use the same index range, 0 to 7, in their names.
    ''' </summary>
    Friend WithEvents txtServo6Pos7Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo6Pos6Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo6Pos5Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo6Pos4Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo6Pos3Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo6Pos2Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo6Pos1Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo6Pos0Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo7Pos7Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo7Pos6Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo7Pos5Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo7Pos4Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo7Pos3Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo7Pos2Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo7Pos1Name As System.Windows.Forms.TextBox
    Friend WithEvents txtServo7Pos0Name As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Declared WithEvents with type dragonGB.dragonGB, so a handler can bind to its events through
    ''' a Handles clause, like the other controls in this region.
    ''' </summary>
    Friend WithEvents btnServoName As dragonGB.dragonGB

#End Region

    ''' <summary>
    ''' Starts as TimeSpan.Zero.
    ''' </summary>
    Private repeatDuration As System.TimeSpan
    ''' <summary>
    ''' Both Date fields start at Date.MinValue until assigned. A difference taken against Now
    ''' before then is enormous rather than zero.
    ''' </summary>
    Private repeatLast As Date
    ''' <summary>
    ''' Subtracting one Date from another gives a TimeSpan, the same type as repeatDuration, so a
    ''' gap between these fields can be compared with or added to it directly.
    ''' </summary>
    Private repeatStart As Date

End Class
