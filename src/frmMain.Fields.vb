' Holds the main form's shared state: stored servo duty cycles and accelerations with their
' bounds, button colours and labels, and counters and flags, plus the designer constructor and
' disposal.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field initializers run before the constructor body, so this object receives the form before
    ''' InitializeComponent has created its controls.
    ''' </summary>
    Private clsIS As New clsISIS(Me)


    ''' <summary>
    ''' VB array bounds are inclusive, so this table runs 0 to 7 in each dimension, 8 by 8.
    ''' </summary>
    Public servoStoredDutyCycles(7, 7) As Double
    Public servoStoredAccelerations(7) As Double
    Public activeServoMarker As Integer = 0
    Dim servoDutyCycleMax As Double = 0.249
    Dim servoDutyCycleMin As Double = 0.0
    Dim servoAccelerationMax As Double = 0.249
    Dim servoAccelerationMin As Double = 0.001

    Private buttonGradientColor1 As Color = Color.White
    Private buttonGradientColor2 As Color = Color.LightGray
    Private btnStringRecall As String = "Recall"
    Private btnStringStore As String = "Store"

    Dim repeatCount As Integer = 0

    Dim blnReady As Boolean = False

    'Required by the Windows Form Designer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are released only on an explicit Dispose, not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
