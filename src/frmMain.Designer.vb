Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.grpServoControl = New System.Windows.Forms.GroupBox
        Me.btnServoName = New dragonGB.dragonGB
        Me.txtServo7Pos7Name = New System.Windows.Forms.TextBox
        Me.txtServo7Pos6Name = New System.Windows.Forms.TextBox
        Me.txtServo7Pos5Name = New System.Windows.Forms.TextBox
        Me.txtServo7Pos4Name = New System.Windows.Forms.TextBox
        Me.txtServo7Pos3Name = New System.Windows.Forms.TextBox
        Me.txtServo7Pos2Name = New System.Windows.Forms.TextBox
        Me.txtServo7Pos1Name = New System.Windows.Forms.TextBox
        Me.txtServo7Pos0Name = New System.Windows.Forms.TextBox
        Me.txtServo6Pos7Name = New System.Windows.Forms.TextBox
        Me.txtServo6Pos6Name = New System.Windows.Forms.TextBox
        Me.txtServo6Pos5Name = New System.Windows.Forms.TextBox
        Me.txtServo6Pos4Name = New System.Windows.Forms.TextBox
        Me.txtServo6Pos3Name = New System.Windows.Forms.TextBox
        Me.txtServo6Pos2Name = New System.Windows.Forms.TextBox
        Me.txtServo6Pos1Name = New System.Windows.Forms.TextBox
        Me.txtServo6Pos0Name = New System.Windows.Forms.TextBox
        Me.txtServo5Pos7Name = New System.Windows.Forms.TextBox
        Me.txtServo5Pos6Name = New System.Windows.Forms.TextBox
        Me.txtServo5Pos5Name = New System.Windows.Forms.TextBox
        Me.txtServo5Pos4Name = New System.Windows.Forms.TextBox
        Me.txtServo5Pos3Name = New System.Windows.Forms.TextBox
        Me.txtServo5Pos2Name = New System.Windows.Forms.TextBox
        Me.txtServo5Pos1Name = New System.Windows.Forms.TextBox
        Me.txtServo5Pos0Name = New System.Windows.Forms.TextBox
        Me.txtServo4Pos7Name = New System.Windows.Forms.TextBox
        Me.txtServo4Pos6Name = New System.Windows.Forms.TextBox
        Me.txtServo4Pos5Name = New System.Windows.Forms.TextBox
        Me.txtServo4Pos4Name = New System.Windows.Forms.TextBox
        Me.txtServo4Pos3Name = New System.Windows.Forms.TextBox
        Me.txtServo4Pos2Name = New System.Windows.Forms.TextBox
        Me.txtServo4Pos1Name = New System.Windows.Forms.TextBox
        Me.txtServo4Pos0Name = New System.Windows.Forms.TextBox
        Me.txtServo3Pos7Name = New System.Windows.Forms.TextBox
        Me.txtServo3Pos6Name = New System.Windows.Forms.TextBox
        Me.txtServo3Pos5Name = New System.Windows.Forms.TextBox
        Me.txtServo3Pos4Name = New System.Windows.Forms.TextBox
        Me.txtServo3Pos3Name = New System.Windows.Forms.TextBox
        Me.txtServo3Pos2Name = New System.Windows.Forms.TextBox
        Me.txtServo3Pos1Name = New System.Windows.Forms.TextBox
        Me.txtServo3Pos0Name = New System.Windows.Forms.TextBox
        Me.txtServo2Pos7Name = New System.Windows.Forms.TextBox
        Me.txtServo2Pos6Name = New System.Windows.Forms.TextBox
        Me.txtServo2Pos5Name = New System.Windows.Forms.TextBox
        Me.txtServo2Pos4Name = New System.Windows.Forms.TextBox
        Me.txtServo2Pos3Name = New System.Windows.Forms.TextBox
        Me.txtServo2Pos2Name = New System.Windows.Forms.TextBox
        Me.txtServo2Pos1Name = New System.Windows.Forms.TextBox
        Me.txtServo2Pos0Name = New System.Windows.Forms.TextBox
        Me.txtServo1Pos7Name = New System.Windows.Forms.TextBox
        Me.txtServo1Pos6Name = New System.Windows.Forms.TextBox
        Me.txtServo1Pos5Name = New System.Windows.Forms.TextBox
        Me.txtServo1Pos4Name = New System.Windows.Forms.TextBox
        Me.txtServo1Pos3Name = New System.Windows.Forms.TextBox
        Me.txtServo1Pos2Name = New System.Windows.Forms.TextBox
        Me.txtServo1Pos1Name = New System.Windows.Forms.TextBox
        Me.txtServo1Pos0Name = New System.Windows.Forms.TextBox
        Me.txtServo0Pos7Name = New System.Windows.Forms.TextBox
        Me.txtServo0Pos6Name = New System.Windows.Forms.TextBox
        Me.txtServo0Pos5Name = New System.Windows.Forms.TextBox
        Me.txtServo0Pos4Name = New System.Windows.Forms.TextBox
        Me.txtServo0Pos3Name = New System.Windows.Forms.TextBox
        Me.txtServo0Pos2Name = New System.Windows.Forms.TextBox
        Me.txtServo0Pos1Name = New System.Windows.Forms.TextBox
        Me.txtServo0Pos0Name = New System.Windows.Forms.TextBox
        Me.txtServo7Name = New System.Windows.Forms.TextBox
        Me.txtServo6Name = New System.Windows.Forms.TextBox
        Me.txtServo5Name = New System.Windows.Forms.TextBox
        Me.txtServo4Name = New System.Windows.Forms.TextBox
        Me.txtServo3Name = New System.Windows.Forms.TextBox
        Me.txtServo2Name = New System.Windows.Forms.TextBox
        Me.txtServo1Name = New System.Windows.Forms.TextBox
        Me.lblServoName = New dragonGL.dragonGL
        Me.txtServo0Name = New System.Windows.Forms.TextBox
        Me.txtServo7Acceleration = New System.Windows.Forms.TextBox
        Me.txtServo6Acceleration = New System.Windows.Forms.TextBox
        Me.txtServo7DutyCycle7 = New System.Windows.Forms.TextBox
        Me.txtServo6DutyCycle7 = New System.Windows.Forms.TextBox
        Me.txtServo7DutyCycle6 = New System.Windows.Forms.TextBox
        Me.txtServo6DutyCycle6 = New System.Windows.Forms.TextBox
        Me.txtServo7DutyCycle5 = New System.Windows.Forms.TextBox
        Me.txtServo6DutyCycle5 = New System.Windows.Forms.TextBox
        Me.txtServo7DutyCycle4 = New System.Windows.Forms.TextBox
        Me.txtServo6DutyCycle4 = New System.Windows.Forms.TextBox
        Me.txtServo7DutyCycle3 = New System.Windows.Forms.TextBox
        Me.txtServo6DutyCycle3 = New System.Windows.Forms.TextBox
        Me.txtServo7DutyCycle2 = New System.Windows.Forms.TextBox
        Me.txtServo6DutyCycle2 = New System.Windows.Forms.TextBox
        Me.txtServo7DutyCycle1 = New System.Windows.Forms.TextBox
        Me.txtServo6DutyCycle1 = New System.Windows.Forms.TextBox
        Me.txtServo7DutyCycle0 = New System.Windows.Forms.TextBox
        Me.txtServo6DutyCycle0 = New System.Windows.Forms.TextBox
        Me.lblServo7 = New dragonGL.dragonGL
        Me.lblServo6 = New dragonGL.dragonGL
        Me.lblServoSelect = New dragonGL.dragonGL
        Me.lblServoAccelerationMax = New dragonGL.dragonGL
        Me.lblServoDutyCycleMax = New dragonGL.dragonGL
        Me.lblServoAccelerationMin = New dragonGL.dragonGL
        Me.lblServoDutyCycleMin = New dragonGL.dragonGL
        Me.grpServoSelect = New System.Windows.Forms.GroupBox
        Me.rboServo7 = New System.Windows.Forms.RadioButton
        Me.rboServo6 = New System.Windows.Forms.RadioButton
        Me.rboServo1 = New System.Windows.Forms.RadioButton
        Me.rboServo2 = New System.Windows.Forms.RadioButton
        Me.rboServo0 = New System.Windows.Forms.RadioButton
        Me.rboServo3 = New System.Windows.Forms.RadioButton
        Me.rboServo4 = New System.Windows.Forms.RadioButton
        Me.rboServo5 = New System.Windows.Forms.RadioButton
        Me.txtServoAccelerationMin = New System.Windows.Forms.TextBox
        Me.txtServoDutyCycleMin = New System.Windows.Forms.TextBox
        Me.txtServoAccelerationMax = New System.Windows.Forms.TextBox
        Me.txtServoDutyCycleMax = New System.Windows.Forms.TextBox
        Me.lblServoDutyCycle = New dragonGL.dragonGL
        Me.hsbServoDutyCycle = New dragonHSB.dragonHSB
        Me.txtServoDutyCycle = New System.Windows.Forms.TextBox
        Me.hsbServoAcceleration = New dragonHSB.dragonHSB
        Me.txtServoAcceleration = New System.Windows.Forms.TextBox
        Me.lblServoAcceleration = New dragonGL.dragonGL
        Me.btnServoPosition6 = New dragonGB.dragonGB
        Me.btnServoPosition7 = New dragonGB.dragonGB
        Me.btnServoPosition5 = New dragonGB.dragonGB
        Me.btnServoPosition4 = New dragonGB.dragonGB
        Me.btnServoPosition2 = New dragonGB.dragonGB
        Me.btnServoPosition3 = New dragonGB.dragonGB
        Me.btnServoPosition1 = New dragonGB.dragonGB
        Me.btnServoPosition0 = New dragonGB.dragonGB
        Me.lblAcceleration = New dragonGL.dragonGL
        Me.lblServoPosition7 = New dragonGL.dragonGL
        Me.lblServoPosition6 = New dragonGL.dragonGL
        Me.lblServoPosition5 = New dragonGL.dragonGL
        Me.lblServoPosition4 = New dragonGL.dragonGL
        Me.lblServoPosition3 = New dragonGL.dragonGL
        Me.lblServoPosition2 = New dragonGL.dragonGL
        Me.lblServoPosition1 = New dragonGL.dragonGL
        Me.lblServoPosition0 = New dragonGL.dragonGL
        Me.txtServo5Acceleration = New System.Windows.Forms.TextBox
        Me.txtServo4Acceleration = New System.Windows.Forms.TextBox
        Me.txtServo5DutyCycle7 = New System.Windows.Forms.TextBox
        Me.txtServo4DutyCycle7 = New System.Windows.Forms.TextBox
        Me.txtServo5DutyCycle6 = New System.Windows.Forms.TextBox
        Me.txtServo4DutyCycle6 = New System.Windows.Forms.TextBox
        Me.txtServo5DutyCycle5 = New System.Windows.Forms.TextBox
        Me.txtServo4DutyCycle5 = New System.Windows.Forms.TextBox
        Me.txtServo5DutyCycle4 = New System.Windows.Forms.TextBox
        Me.txtServo4DutyCycle4 = New System.Windows.Forms.TextBox
        Me.txtServo3DutyCycle7 = New System.Windows.Forms.TextBox
        Me.txtServo2DutyCycle7 = New System.Windows.Forms.TextBox
        Me.txtServo1DutyCycle7 = New System.Windows.Forms.TextBox
        Me.txtServo0DutyCycle7 = New System.Windows.Forms.TextBox
        Me.txtServo3DutyCycle6 = New System.Windows.Forms.TextBox
        Me.txtServo2DutyCycle6 = New System.Windows.Forms.TextBox
        Me.txtServo1DutyCycle6 = New System.Windows.Forms.TextBox
        Me.txtServo0DutyCycle6 = New System.Windows.Forms.TextBox
        Me.txtServo3DutyCycle5 = New System.Windows.Forms.TextBox
        Me.txtServo2DutyCycle5 = New System.Windows.Forms.TextBox
        Me.txtServo1DutyCycle5 = New System.Windows.Forms.TextBox
        Me.txtServo0DutyCycle5 = New System.Windows.Forms.TextBox
        Me.txtServo3DutyCycle4 = New System.Windows.Forms.TextBox
        Me.txtServo2DutyCycle4 = New System.Windows.Forms.TextBox
        Me.txtServo1DutyCycle4 = New System.Windows.Forms.TextBox
        Me.txtServo0DutyCycle4 = New System.Windows.Forms.TextBox
        Me.txtServo5DutyCycle3 = New System.Windows.Forms.TextBox
        Me.txtServo4DutyCycle3 = New System.Windows.Forms.TextBox
        Me.txtServo5DutyCycle2 = New System.Windows.Forms.TextBox
        Me.txtServo4DutyCycle2 = New System.Windows.Forms.TextBox
        Me.txtServo5DutyCycle1 = New System.Windows.Forms.TextBox
        Me.txtServo4DutyCycle1 = New System.Windows.Forms.TextBox
        Me.txtServo5DutyCycle0 = New System.Windows.Forms.TextBox
        Me.lblServo5 = New dragonGL.dragonGL
        Me.lblServo4 = New dragonGL.dragonGL
        Me.txtServo4DutyCycle0 = New System.Windows.Forms.TextBox
        Me.txtServo3Acceleration = New System.Windows.Forms.TextBox
        Me.txtServo2Acceleration = New System.Windows.Forms.TextBox
        Me.txtServo1Acceleration = New System.Windows.Forms.TextBox
        Me.txtServo0Acceleration = New System.Windows.Forms.TextBox
        Me.txtServo3DutyCycle3 = New System.Windows.Forms.TextBox
        Me.txtServo2DutyCycle3 = New System.Windows.Forms.TextBox
        Me.txtServo1DutyCycle3 = New System.Windows.Forms.TextBox
        Me.txtServo0DutyCycle3 = New System.Windows.Forms.TextBox
        Me.txtServo3DutyCycle2 = New System.Windows.Forms.TextBox
        Me.txtServo2DutyCycle2 = New System.Windows.Forms.TextBox
        Me.txtServo1DutyCycle2 = New System.Windows.Forms.TextBox
        Me.txtServo0DutyCycle2 = New System.Windows.Forms.TextBox
        Me.txtServo3DutyCycle1 = New System.Windows.Forms.TextBox
        Me.txtServo2DutyCycle1 = New System.Windows.Forms.TextBox
        Me.txtServo1DutyCycle1 = New System.Windows.Forms.TextBox
        Me.txtServo0DutyCycle1 = New System.Windows.Forms.TextBox
        Me.txtServo3DutyCycle0 = New System.Windows.Forms.TextBox
        Me.txtServo2DutyCycle0 = New System.Windows.Forms.TextBox
        Me.txtServo1DutyCycle0 = New System.Windows.Forms.TextBox
        Me.lblServo3 = New dragonGL.dragonGL
        Me.lblServo2 = New dragonGL.dragonGL
        Me.lblServo1 = New dragonGL.dragonGL
        Me.lblServo0 = New dragonGL.dragonGL
        Me.txtServo0DutyCycle0 = New System.Windows.Forms.TextBox
        Me.grpServoPositionMode = New System.Windows.Forms.GroupBox
        Me.rboServoStorePosition = New System.Windows.Forms.RadioButton
        Me.rboServoRecallPosition = New System.Windows.Forms.RadioButton
        Me.txtRepeatLast = New System.Windows.Forms.TextBox
        Me.lblRepeatLast = New dragonGL.dragonGL
        Me.txtRepeatDuration = New System.Windows.Forms.TextBox
        Me.lblRepeatDuration = New dragonGL.dragonGL
        Me.txtRepeatStart = New System.Windows.Forms.TextBox
        Me.txtRepeatCount = New System.Windows.Forms.TextBox
        Me.lblRepeatStart = New dragonGL.dragonGL
        Me.lblRepeatCount = New dragonGL.dragonGL
        Me.lblRepeatInterval = New dragonGL.dragonGL
        Me.numRepeatInterval = New System.Windows.Forms.NumericUpDown
        Me.lblCommand = New dragonGL.dragonGL
        Me.txtCommand = New System.Windows.Forms.TextBox
        Me.cboConnectionMethod = New System.Windows.Forms.ComboBox
        Me.btnDeviceConnection = New dragonGB.dragonGB
        Me.lblStatus = New dragonGL.dragonGL
        Me.lstStatus = New System.Windows.Forms.ListBox
        Me.tmrRepeatInterval = New System.Windows.Forms.Timer(Me.components)
        Me.grpServoControl.SuspendLayout()
        Me.grpServoSelect.SuspendLayout()
        Me.grpServoPositionMode.SuspendLayout()
        CType(Me.numRepeatInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpServoControl
        '
        Me.grpServoControl.Controls.Add(Me.btnServoName)
        Me.grpServoControl.Controls.Add(Me.txtServo7Pos7Name)
        Me.grpServoControl.Controls.Add(Me.txtServo7Pos6Name)
        Me.grpServoControl.Controls.Add(Me.txtServo7Pos5Name)
        Me.grpServoControl.Controls.Add(Me.txtServo7Pos4Name)
        Me.grpServoControl.Controls.Add(Me.txtServo7Pos3Name)
        Me.grpServoControl.Controls.Add(Me.txtServo7Pos2Name)
        Me.grpServoControl.Controls.Add(Me.txtServo7Pos1Name)
        Me.grpServoControl.Controls.Add(Me.txtServo7Pos0Name)
        Me.grpServoControl.Controls.Add(Me.txtServo6Pos7Name)
        Me.grpServoControl.Controls.Add(Me.txtServo6Pos6Name)
        Me.grpServoControl.Controls.Add(Me.txtServo6Pos5Name)
        Me.grpServoControl.Controls.Add(Me.txtServo6Pos4Name)
        Me.grpServoControl.Controls.Add(Me.txtServo6Pos3Name)
        Me.grpServoControl.Controls.Add(Me.txtServo6Pos2Name)
        Me.grpServoControl.Controls.Add(Me.txtServo6Pos1Name)
        Me.grpServoControl.Controls.Add(Me.txtServo6Pos0Name)
        Me.grpServoControl.Controls.Add(Me.txtServo5Pos7Name)
        Me.grpServoControl.Controls.Add(Me.txtServo5Pos6Name)
        Me.grpServoControl.Controls.Add(Me.txtServo5Pos5Name)
        Me.grpServoControl.Controls.Add(Me.txtServo5Pos4Name)
        Me.grpServoControl.Controls.Add(Me.txtServo5Pos3Name)
        Me.grpServoControl.Controls.Add(Me.txtServo5Pos2Name)
        Me.grpServoControl.Controls.Add(Me.txtServo5Pos1Name)
        Me.grpServoControl.Controls.Add(Me.txtServo5Pos0Name)
        Me.grpServoControl.Controls.Add(Me.txtServo4Pos7Name)
        Me.grpServoControl.Controls.Add(Me.txtServo4Pos6Name)
        Me.grpServoControl.Controls.Add(Me.txtServo4Pos5Name)
        Me.grpServoControl.Controls.Add(Me.txtServo4Pos4Name)
        Me.grpServoControl.Controls.Add(Me.txtServo4Pos3Name)
        Me.grpServoControl.Controls.Add(Me.txtServo4Pos2Name)
        Me.grpServoControl.Controls.Add(Me.txtServo4Pos1Name)
        Me.grpServoControl.Controls.Add(Me.txtServo4Pos0Name)
        Me.grpServoControl.Controls.Add(Me.txtServo3Pos7Name)
        Me.grpServoControl.Controls.Add(Me.txtServo3Pos6Name)
        Me.grpServoControl.Controls.Add(Me.txtServo3Pos5Name)
        Me.grpServoControl.Controls.Add(Me.txtServo3Pos4Name)
        Me.grpServoControl.Controls.Add(Me.txtServo3Pos3Name)
        Me.grpServoControl.Controls.Add(Me.txtServo3Pos2Name)
        Me.grpServoControl.Controls.Add(Me.txtServo3Pos1Name)
        Me.grpServoControl.Controls.Add(Me.txtServo3Pos0Name)
        Me.grpServoControl.Controls.Add(Me.txtServo2Pos7Name)
        Me.grpServoControl.Controls.Add(Me.txtServo2Pos6Name)
        Me.grpServoControl.Controls.Add(Me.txtServo2Pos5Name)
        Me.grpServoControl.Controls.Add(Me.txtServo2Pos4Name)
        Me.grpServoControl.Controls.Add(Me.txtServo2Pos3Name)
        Me.grpServoControl.Controls.Add(Me.txtServo2Pos2Name)
        Me.grpServoControl.Controls.Add(Me.txtServo2Pos1Name)
        Me.grpServoControl.Controls.Add(Me.txtServo2Pos0Name)
        Me.grpServoControl.Controls.Add(Me.txtServo1Pos7Name)
        Me.grpServoControl.Controls.Add(Me.txtServo1Pos6Name)
        Me.grpServoControl.Controls.Add(Me.txtServo1Pos5Name)
        Me.grpServoControl.Controls.Add(Me.txtServo1Pos4Name)
        Me.grpServoControl.Controls.Add(Me.txtServo1Pos3Name)
        Me.grpServoControl.Controls.Add(Me.txtServo1Pos2Name)
        Me.grpServoControl.Controls.Add(Me.txtServo1Pos1Name)
        Me.grpServoControl.Controls.Add(Me.txtServo1Pos0Name)
        Me.grpServoControl.Controls.Add(Me.txtServo0Pos7Name)
        Me.grpServoControl.Controls.Add(Me.txtServo0Pos6Name)
        Me.grpServoControl.Controls.Add(Me.txtServo0Pos5Name)
        Me.grpServoControl.Controls.Add(Me.txtServo0Pos4Name)
        Me.grpServoControl.Controls.Add(Me.txtServo0Pos3Name)
        Me.grpServoControl.Controls.Add(Me.txtServo0Pos2Name)
        Me.grpServoControl.Controls.Add(Me.txtServo0Pos1Name)
        Me.grpServoControl.Controls.Add(Me.txtServo0Pos0Name)
        Me.grpServoControl.Controls.Add(Me.txtServo7Name)
        Me.grpServoControl.Controls.Add(Me.txtServo6Name)
        Me.grpServoControl.Controls.Add(Me.txtServo5Name)
        Me.grpServoControl.Controls.Add(Me.txtServo4Name)
        Me.grpServoControl.Controls.Add(Me.txtServo3Name)
        Me.grpServoControl.Controls.Add(Me.txtServo2Name)
        Me.grpServoControl.Controls.Add(Me.txtServo1Name)
        Me.grpServoControl.Controls.Add(Me.lblServoName)
        Me.grpServoControl.Controls.Add(Me.txtServo0Name)
        Me.grpServoControl.Controls.Add(Me.txtServo7Acceleration)
        Me.grpServoControl.Controls.Add(Me.txtServo6Acceleration)
        Me.grpServoControl.Controls.Add(Me.txtServo7DutyCycle7)
        Me.grpServoControl.Controls.Add(Me.txtServo6DutyCycle7)
        Me.grpServoControl.Controls.Add(Me.txtServo7DutyCycle6)
        Me.grpServoControl.Controls.Add(Me.txtServo6DutyCycle6)
        Me.grpServoControl.Controls.Add(Me.txtServo7DutyCycle5)
        Me.grpServoControl.Controls.Add(Me.txtServo6DutyCycle5)
        Me.grpServoControl.Controls.Add(Me.txtServo7DutyCycle4)
        Me.grpServoControl.Controls.Add(Me.txtServo6DutyCycle4)
        Me.grpServoControl.Controls.Add(Me.txtServo7DutyCycle3)
        Me.grpServoControl.Controls.Add(Me.txtServo6DutyCycle3)
        Me.grpServoControl.Controls.Add(Me.txtServo7DutyCycle2)
        Me.grpServoControl.Controls.Add(Me.txtServo6DutyCycle2)
        Me.grpServoControl.Controls.Add(Me.txtServo7DutyCycle1)
        Me.grpServoControl.Controls.Add(Me.txtServo6DutyCycle1)
        Me.grpServoControl.Controls.Add(Me.txtServo7DutyCycle0)
        Me.grpServoControl.Controls.Add(Me.txtServo6DutyCycle0)
        Me.grpServoControl.Controls.Add(Me.lblServo7)
        Me.grpServoControl.Controls.Add(Me.lblServo6)
        Me.grpServoControl.Controls.Add(Me.lblServoSelect)
        Me.grpServoControl.Controls.Add(Me.lblServoAccelerationMax)
        Me.grpServoControl.Controls.Add(Me.lblServoDutyCycleMax)
        Me.grpServoControl.Controls.Add(Me.lblServoAccelerationMin)
        Me.grpServoControl.Controls.Add(Me.lblServoDutyCycleMin)
        Me.grpServoControl.Controls.Add(Me.grpServoSelect)
        Me.grpServoControl.Controls.Add(Me.txtServoAccelerationMin)
        Me.grpServoControl.Controls.Add(Me.txtServoDutyCycleMin)
        Me.grpServoControl.Controls.Add(Me.txtServoAccelerationMax)
        Me.grpServoControl.Controls.Add(Me.txtServoDutyCycleMax)
        Me.grpServoControl.Controls.Add(Me.lblServoDutyCycle)
        Me.grpServoControl.Controls.Add(Me.hsbServoDutyCycle)
        Me.grpServoControl.Controls.Add(Me.txtServoDutyCycle)
        Me.grpServoControl.Controls.Add(Me.hsbServoAcceleration)
        Me.grpServoControl.Controls.Add(Me.txtServoAcceleration)
        Me.grpServoControl.Controls.Add(Me.lblServoAcceleration)
        Me.grpServoControl.Controls.Add(Me.btnServoPosition6)
        Me.grpServoControl.Controls.Add(Me.btnServoPosition7)
        Me.grpServoControl.Controls.Add(Me.btnServoPosition5)
        Me.grpServoControl.Controls.Add(Me.btnServoPosition4)
        Me.grpServoControl.Controls.Add(Me.btnServoPosition2)
        Me.grpServoControl.Controls.Add(Me.btnServoPosition3)
        Me.grpServoControl.Controls.Add(Me.btnServoPosition1)
        Me.grpServoControl.Controls.Add(Me.btnServoPosition0)
        Me.grpServoControl.Controls.Add(Me.lblAcceleration)
        Me.grpServoControl.Controls.Add(Me.lblServoPosition7)
        Me.grpServoControl.Controls.Add(Me.lblServoPosition6)
        Me.grpServoControl.Controls.Add(Me.lblServoPosition5)
        Me.grpServoControl.Controls.Add(Me.lblServoPosition4)
        Me.grpServoControl.Controls.Add(Me.lblServoPosition3)
        Me.grpServoControl.Controls.Add(Me.lblServoPosition2)
        Me.grpServoControl.Controls.Add(Me.lblServoPosition1)
        Me.grpServoControl.Controls.Add(Me.lblServoPosition0)
        Me.grpServoControl.Controls.Add(Me.txtServo5Acceleration)
        Me.grpServoControl.Controls.Add(Me.txtServo4Acceleration)
        Me.grpServoControl.Controls.Add(Me.txtServo5DutyCycle7)
        Me.grpServoControl.Controls.Add(Me.txtServo4DutyCycle7)
        Me.grpServoControl.Controls.Add(Me.txtServo5DutyCycle6)
        Me.grpServoControl.Controls.Add(Me.txtServo4DutyCycle6)
        Me.grpServoControl.Controls.Add(Me.txtServo5DutyCycle5)
        Me.grpServoControl.Controls.Add(Me.txtServo4DutyCycle5)
        Me.grpServoControl.Controls.Add(Me.txtServo5DutyCycle4)
        Me.grpServoControl.Controls.Add(Me.txtServo4DutyCycle4)
        Me.grpServoControl.Controls.Add(Me.txtServo3DutyCycle7)
        Me.grpServoControl.Controls.Add(Me.txtServo2DutyCycle7)
        Me.grpServoControl.Controls.Add(Me.txtServo1DutyCycle7)
        Me.grpServoControl.Controls.Add(Me.txtServo0DutyCycle7)
        Me.grpServoControl.Controls.Add(Me.txtServo3DutyCycle6)
        Me.grpServoControl.Controls.Add(Me.txtServo2DutyCycle6)
        Me.grpServoControl.Controls.Add(Me.txtServo1DutyCycle6)
        Me.grpServoControl.Controls.Add(Me.txtServo0DutyCycle6)
        Me.grpServoControl.Controls.Add(Me.txtServo3DutyCycle5)
        Me.grpServoControl.Controls.Add(Me.txtServo2DutyCycle5)
        Me.grpServoControl.Controls.Add(Me.txtServo1DutyCycle5)
        Me.grpServoControl.Controls.Add(Me.txtServo0DutyCycle5)
        Me.grpServoControl.Controls.Add(Me.txtServo3DutyCycle4)
        Me.grpServoControl.Controls.Add(Me.txtServo2DutyCycle4)
        Me.grpServoControl.Controls.Add(Me.txtServo1DutyCycle4)
        Me.grpServoControl.Controls.Add(Me.txtServo0DutyCycle4)
        Me.grpServoControl.Controls.Add(Me.txtServo5DutyCycle3)
        Me.grpServoControl.Controls.Add(Me.txtServo4DutyCycle3)
        Me.grpServoControl.Controls.Add(Me.txtServo5DutyCycle2)
        Me.grpServoControl.Controls.Add(Me.txtServo4DutyCycle2)
        Me.grpServoControl.Controls.Add(Me.txtServo5DutyCycle1)
        Me.grpServoControl.Controls.Add(Me.txtServo4DutyCycle1)
        Me.grpServoControl.Controls.Add(Me.txtServo5DutyCycle0)
        Me.grpServoControl.Controls.Add(Me.lblServo5)
        Me.grpServoControl.Controls.Add(Me.lblServo4)
        Me.grpServoControl.Controls.Add(Me.txtServo4DutyCycle0)
        Me.grpServoControl.Controls.Add(Me.txtServo3Acceleration)
        Me.grpServoControl.Controls.Add(Me.txtServo2Acceleration)
        Me.grpServoControl.Controls.Add(Me.txtServo1Acceleration)
        Me.grpServoControl.Controls.Add(Me.txtServo0Acceleration)
        Me.grpServoControl.Controls.Add(Me.txtServo3DutyCycle3)
        Me.grpServoControl.Controls.Add(Me.txtServo2DutyCycle3)
        Me.grpServoControl.Controls.Add(Me.txtServo1DutyCycle3)
        Me.grpServoControl.Controls.Add(Me.txtServo0DutyCycle3)
        Me.grpServoControl.Controls.Add(Me.txtServo3DutyCycle2)
        Me.grpServoControl.Controls.Add(Me.txtServo2DutyCycle2)
        Me.grpServoControl.Controls.Add(Me.txtServo1DutyCycle2)
        Me.grpServoControl.Controls.Add(Me.txtServo0DutyCycle2)
        Me.grpServoControl.Controls.Add(Me.txtServo3DutyCycle1)
        Me.grpServoControl.Controls.Add(Me.txtServo2DutyCycle1)
        Me.grpServoControl.Controls.Add(Me.txtServo1DutyCycle1)
        Me.grpServoControl.Controls.Add(Me.txtServo0DutyCycle1)
        Me.grpServoControl.Controls.Add(Me.txtServo3DutyCycle0)
        Me.grpServoControl.Controls.Add(Me.txtServo2DutyCycle0)
        Me.grpServoControl.Controls.Add(Me.txtServo1DutyCycle0)
        Me.grpServoControl.Controls.Add(Me.lblServo3)
        Me.grpServoControl.Controls.Add(Me.lblServo2)
        Me.grpServoControl.Controls.Add(Me.lblServo1)
        Me.grpServoControl.Controls.Add(Me.lblServo0)
        Me.grpServoControl.Controls.Add(Me.txtServo0DutyCycle0)
        Me.grpServoControl.Controls.Add(Me.grpServoPositionMode)
        Me.grpServoControl.Location = New System.Drawing.Point(4, 203)
        Me.grpServoControl.Name = "grpServoControl"
        Me.grpServoControl.Size = New System.Drawing.Size(909, 500)
        Me.grpServoControl.TabIndex = 613
        Me.grpServoControl.TabStop = False
        Me.grpServoControl.Text = "Servo Control"
        '
        'btnServoName
        '
        Me.btnServoName.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnServoName.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnServoName.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnServoName.ButtonImage = Nothing
        Me.btnServoName.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnServoName.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnServoName.ButtonStateLock = False
        Me.btnServoName.ButtonText = "Recall"
        Me.btnServoName.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnServoName.Location = New System.Drawing.Point(73, 397)
        Me.btnServoName.Name = "btnServoName"
        Me.btnServoName.Size = New System.Drawing.Size(116, 19)
        Me.btnServoName.TabIndex = 707
        '
        'txtServo7Pos7Name
        '
        Me.txtServo7Pos7Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo7Pos7Name.Location = New System.Drawing.Point(747, 399)
        Me.txtServo7Pos7Name.Name = "txtServo7Pos7Name"
        Me.txtServo7Pos7Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo7Pos7Name.TabIndex = 706
        Me.txtServo7Pos7Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo7Pos6Name
        '
        Me.txtServo7Pos6Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo7Pos6Name.Location = New System.Drawing.Point(676, 399)
        Me.txtServo7Pos6Name.Name = "txtServo7Pos6Name"
        Me.txtServo7Pos6Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo7Pos6Name.TabIndex = 705
        Me.txtServo7Pos6Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo7Pos5Name
        '
        Me.txtServo7Pos5Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo7Pos5Name.Location = New System.Drawing.Point(605, 399)
        Me.txtServo7Pos5Name.Name = "txtServo7Pos5Name"
        Me.txtServo7Pos5Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo7Pos5Name.TabIndex = 704
        Me.txtServo7Pos5Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo7Pos4Name
        '
        Me.txtServo7Pos4Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo7Pos4Name.Location = New System.Drawing.Point(534, 399)
        Me.txtServo7Pos4Name.Name = "txtServo7Pos4Name"
        Me.txtServo7Pos4Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo7Pos4Name.TabIndex = 703
        Me.txtServo7Pos4Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo7Pos3Name
        '
        Me.txtServo7Pos3Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo7Pos3Name.Location = New System.Drawing.Point(463, 399)
        Me.txtServo7Pos3Name.Name = "txtServo7Pos3Name"
        Me.txtServo7Pos3Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo7Pos3Name.TabIndex = 702
        Me.txtServo7Pos3Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo7Pos2Name
        '
        Me.txtServo7Pos2Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo7Pos2Name.Location = New System.Drawing.Point(392, 399)
        Me.txtServo7Pos2Name.Name = "txtServo7Pos2Name"
        Me.txtServo7Pos2Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo7Pos2Name.TabIndex = 701
        Me.txtServo7Pos2Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo7Pos1Name
        '
        Me.txtServo7Pos1Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo7Pos1Name.Location = New System.Drawing.Point(321, 399)
        Me.txtServo7Pos1Name.Name = "txtServo7Pos1Name"
        Me.txtServo7Pos1Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo7Pos1Name.TabIndex = 700
        Me.txtServo7Pos1Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo7Pos0Name
        '
        Me.txtServo7Pos0Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo7Pos0Name.Location = New System.Drawing.Point(250, 399)
        Me.txtServo7Pos0Name.Name = "txtServo7Pos0Name"
        Me.txtServo7Pos0Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo7Pos0Name.TabIndex = 699
        Me.txtServo7Pos0Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo6Pos7Name
        '
        Me.txtServo6Pos7Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo6Pos7Name.Location = New System.Drawing.Point(747, 351)
        Me.txtServo6Pos7Name.Name = "txtServo6Pos7Name"
        Me.txtServo6Pos7Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo6Pos7Name.TabIndex = 698
        Me.txtServo6Pos7Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo6Pos6Name
        '
        Me.txtServo6Pos6Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo6Pos6Name.Location = New System.Drawing.Point(676, 351)
        Me.txtServo6Pos6Name.Name = "txtServo6Pos6Name"
        Me.txtServo6Pos6Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo6Pos6Name.TabIndex = 697
        Me.txtServo6Pos6Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo6Pos5Name
        '
        Me.txtServo6Pos5Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo6Pos5Name.Location = New System.Drawing.Point(605, 351)
        Me.txtServo6Pos5Name.Name = "txtServo6Pos5Name"
        Me.txtServo6Pos5Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo6Pos5Name.TabIndex = 696
        Me.txtServo6Pos5Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo6Pos4Name
        '
        Me.txtServo6Pos4Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo6Pos4Name.Location = New System.Drawing.Point(534, 351)
        Me.txtServo6Pos4Name.Name = "txtServo6Pos4Name"
        Me.txtServo6Pos4Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo6Pos4Name.TabIndex = 695
        Me.txtServo6Pos4Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo6Pos3Name
        '
        Me.txtServo6Pos3Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo6Pos3Name.Location = New System.Drawing.Point(463, 351)
        Me.txtServo6Pos3Name.Name = "txtServo6Pos3Name"
        Me.txtServo6Pos3Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo6Pos3Name.TabIndex = 694
        Me.txtServo6Pos3Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo6Pos2Name
        '
        Me.txtServo6Pos2Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo6Pos2Name.Location = New System.Drawing.Point(392, 351)
        Me.txtServo6Pos2Name.Name = "txtServo6Pos2Name"
        Me.txtServo6Pos2Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo6Pos2Name.TabIndex = 693
        Me.txtServo6Pos2Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo6Pos1Name
        '
        Me.txtServo6Pos1Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo6Pos1Name.Location = New System.Drawing.Point(321, 351)
        Me.txtServo6Pos1Name.Name = "txtServo6Pos1Name"
        Me.txtServo6Pos1Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo6Pos1Name.TabIndex = 692
        Me.txtServo6Pos1Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo6Pos0Name
        '
        Me.txtServo6Pos0Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo6Pos0Name.Location = New System.Drawing.Point(250, 351)
        Me.txtServo6Pos0Name.Name = "txtServo6Pos0Name"
        Me.txtServo6Pos0Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo6Pos0Name.TabIndex = 691
        Me.txtServo6Pos0Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5Pos7Name
        '
        Me.txtServo5Pos7Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5Pos7Name.Location = New System.Drawing.Point(747, 303)
        Me.txtServo5Pos7Name.Name = "txtServo5Pos7Name"
        Me.txtServo5Pos7Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5Pos7Name.TabIndex = 690
        Me.txtServo5Pos7Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5Pos6Name
        '
        Me.txtServo5Pos6Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5Pos6Name.Location = New System.Drawing.Point(676, 303)
        Me.txtServo5Pos6Name.Name = "txtServo5Pos6Name"
        Me.txtServo5Pos6Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5Pos6Name.TabIndex = 689
        Me.txtServo5Pos6Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5Pos5Name
        '
        Me.txtServo5Pos5Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5Pos5Name.Location = New System.Drawing.Point(605, 303)
        Me.txtServo5Pos5Name.Name = "txtServo5Pos5Name"
        Me.txtServo5Pos5Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5Pos5Name.TabIndex = 688
        Me.txtServo5Pos5Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5Pos4Name
        '
        Me.txtServo5Pos4Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5Pos4Name.Location = New System.Drawing.Point(534, 303)
        Me.txtServo5Pos4Name.Name = "txtServo5Pos4Name"
        Me.txtServo5Pos4Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5Pos4Name.TabIndex = 687
        Me.txtServo5Pos4Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5Pos3Name
        '
        Me.txtServo5Pos3Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5Pos3Name.Location = New System.Drawing.Point(463, 303)
        Me.txtServo5Pos3Name.Name = "txtServo5Pos3Name"
        Me.txtServo5Pos3Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5Pos3Name.TabIndex = 686
        Me.txtServo5Pos3Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5Pos2Name
        '
        Me.txtServo5Pos2Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5Pos2Name.Location = New System.Drawing.Point(392, 303)
        Me.txtServo5Pos2Name.Name = "txtServo5Pos2Name"
        Me.txtServo5Pos2Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5Pos2Name.TabIndex = 685
        Me.txtServo5Pos2Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5Pos1Name
        '
        Me.txtServo5Pos1Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5Pos1Name.Location = New System.Drawing.Point(321, 303)
        Me.txtServo5Pos1Name.Name = "txtServo5Pos1Name"
        Me.txtServo5Pos1Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5Pos1Name.TabIndex = 684
        Me.txtServo5Pos1Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5Pos0Name
        '
        Me.txtServo5Pos0Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5Pos0Name.Location = New System.Drawing.Point(250, 303)
        Me.txtServo5Pos0Name.Name = "txtServo5Pos0Name"
        Me.txtServo5Pos0Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5Pos0Name.TabIndex = 683
        Me.txtServo5Pos0Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4Pos7Name
        '
        Me.txtServo4Pos7Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo4Pos7Name.Location = New System.Drawing.Point(747, 255)
        Me.txtServo4Pos7Name.Name = "txtServo4Pos7Name"
        Me.txtServo4Pos7Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4Pos7Name.TabIndex = 682
        Me.txtServo4Pos7Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4Pos6Name
        '
        Me.txtServo4Pos6Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo4Pos6Name.Location = New System.Drawing.Point(676, 255)
        Me.txtServo4Pos6Name.Name = "txtServo4Pos6Name"
        Me.txtServo4Pos6Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4Pos6Name.TabIndex = 681
        Me.txtServo4Pos6Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4Pos5Name
        '
        Me.txtServo4Pos5Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo4Pos5Name.Location = New System.Drawing.Point(605, 255)
        Me.txtServo4Pos5Name.Name = "txtServo4Pos5Name"
        Me.txtServo4Pos5Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4Pos5Name.TabIndex = 680
        Me.txtServo4Pos5Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4Pos4Name
        '
        Me.txtServo4Pos4Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo4Pos4Name.Location = New System.Drawing.Point(534, 255)
        Me.txtServo4Pos4Name.Name = "txtServo4Pos4Name"
        Me.txtServo4Pos4Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4Pos4Name.TabIndex = 679
        Me.txtServo4Pos4Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4Pos3Name
        '
        Me.txtServo4Pos3Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo4Pos3Name.Location = New System.Drawing.Point(463, 255)
        Me.txtServo4Pos3Name.Name = "txtServo4Pos3Name"
        Me.txtServo4Pos3Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4Pos3Name.TabIndex = 678
        Me.txtServo4Pos3Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4Pos2Name
        '
        Me.txtServo4Pos2Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo4Pos2Name.Location = New System.Drawing.Point(392, 255)
        Me.txtServo4Pos2Name.Name = "txtServo4Pos2Name"
        Me.txtServo4Pos2Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4Pos2Name.TabIndex = 677
        Me.txtServo4Pos2Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4Pos1Name
        '
        Me.txtServo4Pos1Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo4Pos1Name.Location = New System.Drawing.Point(321, 255)
        Me.txtServo4Pos1Name.Name = "txtServo4Pos1Name"
        Me.txtServo4Pos1Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4Pos1Name.TabIndex = 676
        Me.txtServo4Pos1Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4Pos0Name
        '
        Me.txtServo4Pos0Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo4Pos0Name.Location = New System.Drawing.Point(250, 255)
        Me.txtServo4Pos0Name.Name = "txtServo4Pos0Name"
        Me.txtServo4Pos0Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4Pos0Name.TabIndex = 675
        Me.txtServo4Pos0Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3Pos7Name
        '
        Me.txtServo3Pos7Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3Pos7Name.Location = New System.Drawing.Point(748, 207)
        Me.txtServo3Pos7Name.Name = "txtServo3Pos7Name"
        Me.txtServo3Pos7Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3Pos7Name.TabIndex = 674
        Me.txtServo3Pos7Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3Pos6Name
        '
        Me.txtServo3Pos6Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3Pos6Name.Location = New System.Drawing.Point(677, 207)
        Me.txtServo3Pos6Name.Name = "txtServo3Pos6Name"
        Me.txtServo3Pos6Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3Pos6Name.TabIndex = 673
        Me.txtServo3Pos6Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3Pos5Name
        '
        Me.txtServo3Pos5Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3Pos5Name.Location = New System.Drawing.Point(606, 207)
        Me.txtServo3Pos5Name.Name = "txtServo3Pos5Name"
        Me.txtServo3Pos5Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3Pos5Name.TabIndex = 672
        Me.txtServo3Pos5Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3Pos4Name
        '
        Me.txtServo3Pos4Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3Pos4Name.Location = New System.Drawing.Point(535, 207)
        Me.txtServo3Pos4Name.Name = "txtServo3Pos4Name"
        Me.txtServo3Pos4Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3Pos4Name.TabIndex = 671
        Me.txtServo3Pos4Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3Pos3Name
        '
        Me.txtServo3Pos3Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3Pos3Name.Location = New System.Drawing.Point(464, 207)
        Me.txtServo3Pos3Name.Name = "txtServo3Pos3Name"
        Me.txtServo3Pos3Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3Pos3Name.TabIndex = 670
        Me.txtServo3Pos3Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3Pos2Name
        '
        Me.txtServo3Pos2Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3Pos2Name.Location = New System.Drawing.Point(393, 207)
        Me.txtServo3Pos2Name.Name = "txtServo3Pos2Name"
        Me.txtServo3Pos2Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3Pos2Name.TabIndex = 669
        Me.txtServo3Pos2Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3Pos1Name
        '
        Me.txtServo3Pos1Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3Pos1Name.Location = New System.Drawing.Point(322, 207)
        Me.txtServo3Pos1Name.Name = "txtServo3Pos1Name"
        Me.txtServo3Pos1Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3Pos1Name.TabIndex = 668
        Me.txtServo3Pos1Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3Pos0Name
        '
        Me.txtServo3Pos0Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3Pos0Name.Location = New System.Drawing.Point(251, 207)
        Me.txtServo3Pos0Name.Name = "txtServo3Pos0Name"
        Me.txtServo3Pos0Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3Pos0Name.TabIndex = 667
        Me.txtServo3Pos0Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2Pos7Name
        '
        Me.txtServo2Pos7Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo2Pos7Name.Location = New System.Drawing.Point(748, 159)
        Me.txtServo2Pos7Name.Name = "txtServo2Pos7Name"
        Me.txtServo2Pos7Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2Pos7Name.TabIndex = 666
        Me.txtServo2Pos7Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2Pos6Name
        '
        Me.txtServo2Pos6Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo2Pos6Name.Location = New System.Drawing.Point(677, 159)
        Me.txtServo2Pos6Name.Name = "txtServo2Pos6Name"
        Me.txtServo2Pos6Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2Pos6Name.TabIndex = 665
        Me.txtServo2Pos6Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2Pos5Name
        '
        Me.txtServo2Pos5Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo2Pos5Name.Location = New System.Drawing.Point(606, 159)
        Me.txtServo2Pos5Name.Name = "txtServo2Pos5Name"
        Me.txtServo2Pos5Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2Pos5Name.TabIndex = 664
        Me.txtServo2Pos5Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2Pos4Name
        '
        Me.txtServo2Pos4Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo2Pos4Name.Location = New System.Drawing.Point(535, 159)
        Me.txtServo2Pos4Name.Name = "txtServo2Pos4Name"
        Me.txtServo2Pos4Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2Pos4Name.TabIndex = 663
        Me.txtServo2Pos4Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2Pos3Name
        '
        Me.txtServo2Pos3Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo2Pos3Name.Location = New System.Drawing.Point(464, 159)
        Me.txtServo2Pos3Name.Name = "txtServo2Pos3Name"
        Me.txtServo2Pos3Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2Pos3Name.TabIndex = 662
        Me.txtServo2Pos3Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2Pos2Name
        '
        Me.txtServo2Pos2Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo2Pos2Name.Location = New System.Drawing.Point(393, 159)
        Me.txtServo2Pos2Name.Name = "txtServo2Pos2Name"
        Me.txtServo2Pos2Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2Pos2Name.TabIndex = 661
        Me.txtServo2Pos2Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2Pos1Name
        '
        Me.txtServo2Pos1Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo2Pos1Name.Location = New System.Drawing.Point(322, 159)
        Me.txtServo2Pos1Name.Name = "txtServo2Pos1Name"
        Me.txtServo2Pos1Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2Pos1Name.TabIndex = 660
        Me.txtServo2Pos1Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2Pos0Name
        '
        Me.txtServo2Pos0Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo2Pos0Name.Location = New System.Drawing.Point(251, 159)
        Me.txtServo2Pos0Name.Name = "txtServo2Pos0Name"
        Me.txtServo2Pos0Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2Pos0Name.TabIndex = 659
        Me.txtServo2Pos0Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1Pos7Name
        '
        Me.txtServo1Pos7Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1Pos7Name.Location = New System.Drawing.Point(748, 112)
        Me.txtServo1Pos7Name.Name = "txtServo1Pos7Name"
        Me.txtServo1Pos7Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1Pos7Name.TabIndex = 658
        Me.txtServo1Pos7Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1Pos6Name
        '
        Me.txtServo1Pos6Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1Pos6Name.Location = New System.Drawing.Point(677, 112)
        Me.txtServo1Pos6Name.Name = "txtServo1Pos6Name"
        Me.txtServo1Pos6Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1Pos6Name.TabIndex = 657
        Me.txtServo1Pos6Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1Pos5Name
        '
        Me.txtServo1Pos5Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1Pos5Name.Location = New System.Drawing.Point(606, 112)
        Me.txtServo1Pos5Name.Name = "txtServo1Pos5Name"
        Me.txtServo1Pos5Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1Pos5Name.TabIndex = 656
        Me.txtServo1Pos5Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1Pos4Name
        '
        Me.txtServo1Pos4Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1Pos4Name.Location = New System.Drawing.Point(535, 112)
        Me.txtServo1Pos4Name.Name = "txtServo1Pos4Name"
        Me.txtServo1Pos4Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1Pos4Name.TabIndex = 655
        Me.txtServo1Pos4Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1Pos3Name
        '
        Me.txtServo1Pos3Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1Pos3Name.Location = New System.Drawing.Point(464, 112)
        Me.txtServo1Pos3Name.Name = "txtServo1Pos3Name"
        Me.txtServo1Pos3Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1Pos3Name.TabIndex = 653
        Me.txtServo1Pos3Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1Pos2Name
        '
        Me.txtServo1Pos2Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1Pos2Name.Location = New System.Drawing.Point(393, 112)
        Me.txtServo1Pos2Name.Name = "txtServo1Pos2Name"
        Me.txtServo1Pos2Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1Pos2Name.TabIndex = 652
        Me.txtServo1Pos2Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1Pos1Name
        '
        Me.txtServo1Pos1Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1Pos1Name.Location = New System.Drawing.Point(322, 112)
        Me.txtServo1Pos1Name.Name = "txtServo1Pos1Name"
        Me.txtServo1Pos1Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1Pos1Name.TabIndex = 651
        Me.txtServo1Pos1Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1Pos0Name
        '
        Me.txtServo1Pos0Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1Pos0Name.Location = New System.Drawing.Point(251, 112)
        Me.txtServo1Pos0Name.Name = "txtServo1Pos0Name"
        Me.txtServo1Pos0Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1Pos0Name.TabIndex = 650
        Me.txtServo1Pos0Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0Pos7Name
        '
        Me.txtServo0Pos7Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo0Pos7Name.Location = New System.Drawing.Point(748, 66)
        Me.txtServo0Pos7Name.Name = "txtServo0Pos7Name"
        Me.txtServo0Pos7Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0Pos7Name.TabIndex = 649
        Me.txtServo0Pos7Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0Pos6Name
        '
        Me.txtServo0Pos6Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo0Pos6Name.Location = New System.Drawing.Point(677, 66)
        Me.txtServo0Pos6Name.Name = "txtServo0Pos6Name"
        Me.txtServo0Pos6Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0Pos6Name.TabIndex = 648
        Me.txtServo0Pos6Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0Pos5Name
        '
        Me.txtServo0Pos5Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo0Pos5Name.Location = New System.Drawing.Point(606, 66)
        Me.txtServo0Pos5Name.Name = "txtServo0Pos5Name"
        Me.txtServo0Pos5Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0Pos5Name.TabIndex = 647
        Me.txtServo0Pos5Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0Pos4Name
        '
        Me.txtServo0Pos4Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo0Pos4Name.Location = New System.Drawing.Point(535, 66)
        Me.txtServo0Pos4Name.Name = "txtServo0Pos4Name"
        Me.txtServo0Pos4Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0Pos4Name.TabIndex = 646
        Me.txtServo0Pos4Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0Pos3Name
        '
        Me.txtServo0Pos3Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo0Pos3Name.Location = New System.Drawing.Point(464, 66)
        Me.txtServo0Pos3Name.Name = "txtServo0Pos3Name"
        Me.txtServo0Pos3Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0Pos3Name.TabIndex = 644
        Me.txtServo0Pos3Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0Pos2Name
        '
        Me.txtServo0Pos2Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo0Pos2Name.Location = New System.Drawing.Point(393, 66)
        Me.txtServo0Pos2Name.Name = "txtServo0Pos2Name"
        Me.txtServo0Pos2Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0Pos2Name.TabIndex = 643
        Me.txtServo0Pos2Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0Pos1Name
        '
        Me.txtServo0Pos1Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo0Pos1Name.Location = New System.Drawing.Point(322, 66)
        Me.txtServo0Pos1Name.Name = "txtServo0Pos1Name"
        Me.txtServo0Pos1Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0Pos1Name.TabIndex = 642
        Me.txtServo0Pos1Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0Pos0Name
        '
        Me.txtServo0Pos0Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo0Pos0Name.Location = New System.Drawing.Point(251, 66)
        Me.txtServo0Pos0Name.Name = "txtServo0Pos0Name"
        Me.txtServo0Pos0Name.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0Pos0Name.TabIndex = 641
        Me.txtServo0Pos0Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo7Name
        '
        Me.txtServo7Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo7Name.Location = New System.Drawing.Point(72, 375)
        Me.txtServo7Name.Name = "txtServo7Name"
        Me.txtServo7Name.Size = New System.Drawing.Size(117, 20)
        Me.txtServo7Name.TabIndex = 640
        Me.txtServo7Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo6Name
        '
        Me.txtServo6Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo6Name.Location = New System.Drawing.Point(72, 326)
        Me.txtServo6Name.Name = "txtServo6Name"
        Me.txtServo6Name.Size = New System.Drawing.Size(117, 20)
        Me.txtServo6Name.TabIndex = 639
        Me.txtServo6Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5Name
        '
        Me.txtServo5Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5Name.Location = New System.Drawing.Point(72, 279)
        Me.txtServo5Name.Name = "txtServo5Name"
        Me.txtServo5Name.Size = New System.Drawing.Size(117, 20)
        Me.txtServo5Name.TabIndex = 638
        Me.txtServo5Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4Name
        '
        Me.txtServo4Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo4Name.Location = New System.Drawing.Point(72, 232)
        Me.txtServo4Name.Name = "txtServo4Name"
        Me.txtServo4Name.Size = New System.Drawing.Size(117, 20)
        Me.txtServo4Name.TabIndex = 637
        Me.txtServo4Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3Name
        '
        Me.txtServo3Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3Name.Location = New System.Drawing.Point(72, 183)
        Me.txtServo3Name.Name = "txtServo3Name"
        Me.txtServo3Name.Size = New System.Drawing.Size(117, 20)
        Me.txtServo3Name.TabIndex = 636
        Me.txtServo3Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2Name
        '
        Me.txtServo2Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo2Name.Location = New System.Drawing.Point(72, 133)
        Me.txtServo2Name.Name = "txtServo2Name"
        Me.txtServo2Name.Size = New System.Drawing.Size(117, 20)
        Me.txtServo2Name.TabIndex = 635
        Me.txtServo2Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1Name
        '
        Me.txtServo1Name.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1Name.Location = New System.Drawing.Point(72, 88)
        Me.txtServo1Name.Name = "txtServo1Name"
        Me.txtServo1Name.Size = New System.Drawing.Size(117, 20)
        Me.txtServo1Name.TabIndex = 634
        Me.txtServo1Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblServoName
        '
        Me.lblServoName.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoName.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoName.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoName.LabelText = "Servo Name"
        Me.lblServoName.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoName.Location = New System.Drawing.Point(72, 15)
        Me.lblServoName.Name = "lblServoName"
        Me.lblServoName.Size = New System.Drawing.Size(117, 28)
        Me.lblServoName.TabIndex = 633
        '
        'txtServo0Name
        '
        Me.txtServo0Name.BackColor = System.Drawing.SystemColors.Control
        Me.txtServo0Name.Location = New System.Drawing.Point(72, 45)
        Me.txtServo0Name.Name = "txtServo0Name"
        Me.txtServo0Name.Size = New System.Drawing.Size(117, 20)
        Me.txtServo0Name.TabIndex = 632
        Me.txtServo0Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo7Acceleration
        '
        Me.txtServo7Acceleration.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo7Acceleration.Location = New System.Drawing.Point(818, 375)
        Me.txtServo7Acceleration.Name = "txtServo7Acceleration"
        Me.txtServo7Acceleration.ReadOnly = True
        Me.txtServo7Acceleration.Size = New System.Drawing.Size(75, 20)
        Me.txtServo7Acceleration.TabIndex = 631
        Me.txtServo7Acceleration.Text = "0.000"
        Me.txtServo7Acceleration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo6Acceleration
        '
        Me.txtServo6Acceleration.Location = New System.Drawing.Point(819, 327)
        Me.txtServo6Acceleration.Name = "txtServo6Acceleration"
        Me.txtServo6Acceleration.ReadOnly = True
        Me.txtServo6Acceleration.Size = New System.Drawing.Size(75, 20)
        Me.txtServo6Acceleration.TabIndex = 630
        Me.txtServo6Acceleration.Text = "0.000"
        Me.txtServo6Acceleration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo7DutyCycle7
        '
        Me.txtServo7DutyCycle7.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo7DutyCycle7.Location = New System.Drawing.Point(747, 375)
        Me.txtServo7DutyCycle7.Name = "txtServo7DutyCycle7"
        Me.txtServo7DutyCycle7.ReadOnly = True
        Me.txtServo7DutyCycle7.Size = New System.Drawing.Size(65, 20)
        Me.txtServo7DutyCycle7.TabIndex = 629
        Me.txtServo7DutyCycle7.Text = "0.000"
        Me.txtServo7DutyCycle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo6DutyCycle7
        '
        Me.txtServo6DutyCycle7.Location = New System.Drawing.Point(748, 327)
        Me.txtServo6DutyCycle7.Name = "txtServo6DutyCycle7"
        Me.txtServo6DutyCycle7.ReadOnly = True
        Me.txtServo6DutyCycle7.Size = New System.Drawing.Size(65, 20)
        Me.txtServo6DutyCycle7.TabIndex = 628
        Me.txtServo6DutyCycle7.Text = "0.000"
        Me.txtServo6DutyCycle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo7DutyCycle6
        '
        Me.txtServo7DutyCycle6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo7DutyCycle6.Location = New System.Drawing.Point(676, 375)
        Me.txtServo7DutyCycle6.Name = "txtServo7DutyCycle6"
        Me.txtServo7DutyCycle6.ReadOnly = True
        Me.txtServo7DutyCycle6.Size = New System.Drawing.Size(65, 20)
        Me.txtServo7DutyCycle6.TabIndex = 627
        Me.txtServo7DutyCycle6.Text = "0.000"
        Me.txtServo7DutyCycle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo6DutyCycle6
        '
        Me.txtServo6DutyCycle6.Location = New System.Drawing.Point(677, 327)
        Me.txtServo6DutyCycle6.Name = "txtServo6DutyCycle6"
        Me.txtServo6DutyCycle6.ReadOnly = True
        Me.txtServo6DutyCycle6.Size = New System.Drawing.Size(65, 20)
        Me.txtServo6DutyCycle6.TabIndex = 626
        Me.txtServo6DutyCycle6.Text = "0.000"
        Me.txtServo6DutyCycle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo7DutyCycle5
        '
        Me.txtServo7DutyCycle5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo7DutyCycle5.Location = New System.Drawing.Point(605, 375)
        Me.txtServo7DutyCycle5.Name = "txtServo7DutyCycle5"
        Me.txtServo7DutyCycle5.ReadOnly = True
        Me.txtServo7DutyCycle5.Size = New System.Drawing.Size(65, 20)
        Me.txtServo7DutyCycle5.TabIndex = 625
        Me.txtServo7DutyCycle5.Text = "0.000"
        Me.txtServo7DutyCycle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo6DutyCycle5
        '
        Me.txtServo6DutyCycle5.Location = New System.Drawing.Point(606, 327)
        Me.txtServo6DutyCycle5.Name = "txtServo6DutyCycle5"
        Me.txtServo6DutyCycle5.ReadOnly = True
        Me.txtServo6DutyCycle5.Size = New System.Drawing.Size(65, 20)
        Me.txtServo6DutyCycle5.TabIndex = 624
        Me.txtServo6DutyCycle5.Text = "0.000"
        Me.txtServo6DutyCycle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo7DutyCycle4
        '
        Me.txtServo7DutyCycle4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo7DutyCycle4.Location = New System.Drawing.Point(534, 375)
        Me.txtServo7DutyCycle4.Name = "txtServo7DutyCycle4"
        Me.txtServo7DutyCycle4.ReadOnly = True
        Me.txtServo7DutyCycle4.Size = New System.Drawing.Size(65, 20)
        Me.txtServo7DutyCycle4.TabIndex = 623
        Me.txtServo7DutyCycle4.Text = "0.000"
        Me.txtServo7DutyCycle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo6DutyCycle4
        '
        Me.txtServo6DutyCycle4.Location = New System.Drawing.Point(535, 327)
        Me.txtServo6DutyCycle4.Name = "txtServo6DutyCycle4"
        Me.txtServo6DutyCycle4.ReadOnly = True
        Me.txtServo6DutyCycle4.Size = New System.Drawing.Size(65, 20)
        Me.txtServo6DutyCycle4.TabIndex = 622
        Me.txtServo6DutyCycle4.Text = "0.000"
        Me.txtServo6DutyCycle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo7DutyCycle3
        '
        Me.txtServo7DutyCycle3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo7DutyCycle3.Location = New System.Drawing.Point(463, 375)
        Me.txtServo7DutyCycle3.Name = "txtServo7DutyCycle3"
        Me.txtServo7DutyCycle3.ReadOnly = True
        Me.txtServo7DutyCycle3.Size = New System.Drawing.Size(65, 20)
        Me.txtServo7DutyCycle3.TabIndex = 621
        Me.txtServo7DutyCycle3.Text = "0.000"
        Me.txtServo7DutyCycle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo6DutyCycle3
        '
        Me.txtServo6DutyCycle3.Location = New System.Drawing.Point(464, 327)
        Me.txtServo6DutyCycle3.Name = "txtServo6DutyCycle3"
        Me.txtServo6DutyCycle3.ReadOnly = True
        Me.txtServo6DutyCycle3.Size = New System.Drawing.Size(65, 20)
        Me.txtServo6DutyCycle3.TabIndex = 620
        Me.txtServo6DutyCycle3.Text = "0.000"
        Me.txtServo6DutyCycle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo7DutyCycle2
        '
        Me.txtServo7DutyCycle2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo7DutyCycle2.Location = New System.Drawing.Point(392, 375)
        Me.txtServo7DutyCycle2.Name = "txtServo7DutyCycle2"
        Me.txtServo7DutyCycle2.ReadOnly = True
        Me.txtServo7DutyCycle2.Size = New System.Drawing.Size(65, 20)
        Me.txtServo7DutyCycle2.TabIndex = 619
        Me.txtServo7DutyCycle2.Text = "0.000"
        Me.txtServo7DutyCycle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo6DutyCycle2
        '
        Me.txtServo6DutyCycle2.Location = New System.Drawing.Point(393, 327)
        Me.txtServo6DutyCycle2.Name = "txtServo6DutyCycle2"
        Me.txtServo6DutyCycle2.ReadOnly = True
        Me.txtServo6DutyCycle2.Size = New System.Drawing.Size(65, 20)
        Me.txtServo6DutyCycle2.TabIndex = 618
        Me.txtServo6DutyCycle2.Text = "0.000"
        Me.txtServo6DutyCycle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo7DutyCycle1
        '
        Me.txtServo7DutyCycle1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo7DutyCycle1.Location = New System.Drawing.Point(321, 375)
        Me.txtServo7DutyCycle1.Name = "txtServo7DutyCycle1"
        Me.txtServo7DutyCycle1.ReadOnly = True
        Me.txtServo7DutyCycle1.Size = New System.Drawing.Size(65, 20)
        Me.txtServo7DutyCycle1.TabIndex = 617
        Me.txtServo7DutyCycle1.Text = "0.000"
        Me.txtServo7DutyCycle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo6DutyCycle1
        '
        Me.txtServo6DutyCycle1.Location = New System.Drawing.Point(322, 327)
        Me.txtServo6DutyCycle1.Name = "txtServo6DutyCycle1"
        Me.txtServo6DutyCycle1.ReadOnly = True
        Me.txtServo6DutyCycle1.Size = New System.Drawing.Size(65, 20)
        Me.txtServo6DutyCycle1.TabIndex = 616
        Me.txtServo6DutyCycle1.Text = "0.000"
        Me.txtServo6DutyCycle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo7DutyCycle0
        '
        Me.txtServo7DutyCycle0.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo7DutyCycle0.Location = New System.Drawing.Point(250, 375)
        Me.txtServo7DutyCycle0.Name = "txtServo7DutyCycle0"
        Me.txtServo7DutyCycle0.ReadOnly = True
        Me.txtServo7DutyCycle0.Size = New System.Drawing.Size(65, 20)
        Me.txtServo7DutyCycle0.TabIndex = 615
        Me.txtServo7DutyCycle0.Text = "0.000"
        Me.txtServo7DutyCycle0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo6DutyCycle0
        '
        Me.txtServo6DutyCycle0.Location = New System.Drawing.Point(251, 327)
        Me.txtServo6DutyCycle0.Name = "txtServo6DutyCycle0"
        Me.txtServo6DutyCycle0.ReadOnly = True
        Me.txtServo6DutyCycle0.Size = New System.Drawing.Size(65, 20)
        Me.txtServo6DutyCycle0.TabIndex = 614
        Me.txtServo6DutyCycle0.Text = "0.000"
        Me.txtServo6DutyCycle0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblServo7
        '
        Me.lblServo7.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServo7.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServo7.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServo7.LabelText = "Servo 7"
        Me.lblServo7.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServo7.Location = New System.Drawing.Point(6, 375)
        Me.lblServo7.Name = "lblServo7"
        Me.lblServo7.Size = New System.Drawing.Size(60, 20)
        Me.lblServo7.TabIndex = 613
        '
        'lblServo6
        '
        Me.lblServo6.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServo6.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServo6.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServo6.LabelText = "Servo 6"
        Me.lblServo6.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServo6.Location = New System.Drawing.Point(6, 326)
        Me.lblServo6.Name = "lblServo6"
        Me.lblServo6.Size = New System.Drawing.Size(60, 20)
        Me.lblServo6.TabIndex = 612
        '
        'lblServoSelect
        '
        Me.lblServoSelect.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoSelect.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoSelect.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoSelect.LabelText = "Servo Select"
        Me.lblServoSelect.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoSelect.Location = New System.Drawing.Point(195, 15)
        Me.lblServoSelect.Name = "lblServoSelect"
        Me.lblServoSelect.Size = New System.Drawing.Size(50, 28)
        Me.lblServoSelect.TabIndex = 611
        '
        'lblServoAccelerationMax
        '
        Me.lblServoAccelerationMax.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoAccelerationMax.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoAccelerationMax.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoAccelerationMax.LabelText = "Max"
        Me.lblServoAccelerationMax.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoAccelerationMax.Location = New System.Drawing.Point(702, 450)
        Me.lblServoAccelerationMax.Name = "lblServoAccelerationMax"
        Me.lblServoAccelerationMax.Size = New System.Drawing.Size(40, 20)
        Me.lblServoAccelerationMax.TabIndex = 434
        '
        'lblServoDutyCycleMax
        '
        Me.lblServoDutyCycleMax.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoDutyCycleMax.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoDutyCycleMax.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoDutyCycleMax.LabelText = "Max"
        Me.lblServoDutyCycleMax.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoDutyCycleMax.Location = New System.Drawing.Point(407, 450)
        Me.lblServoDutyCycleMax.Name = "lblServoDutyCycleMax"
        Me.lblServoDutyCycleMax.Size = New System.Drawing.Size(40, 20)
        Me.lblServoDutyCycleMax.TabIndex = 433
        '
        'lblServoAccelerationMin
        '
        Me.lblServoAccelerationMin.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoAccelerationMin.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoAccelerationMin.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoAccelerationMin.LabelText = "Min"
        Me.lblServoAccelerationMin.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoAccelerationMin.Location = New System.Drawing.Point(467, 450)
        Me.lblServoAccelerationMin.Name = "lblServoAccelerationMin"
        Me.lblServoAccelerationMin.Size = New System.Drawing.Size(40, 20)
        Me.lblServoAccelerationMin.TabIndex = 432
        '
        'lblServoDutyCycleMin
        '
        Me.lblServoDutyCycleMin.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoDutyCycleMin.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoDutyCycleMin.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoDutyCycleMin.LabelText = "Min"
        Me.lblServoDutyCycleMin.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoDutyCycleMin.Location = New System.Drawing.Point(172, 450)
        Me.lblServoDutyCycleMin.Name = "lblServoDutyCycleMin"
        Me.lblServoDutyCycleMin.Size = New System.Drawing.Size(40, 20)
        Me.lblServoDutyCycleMin.TabIndex = 431
        '
        'grpServoSelect
        '
        Me.grpServoSelect.Controls.Add(Me.rboServo7)
        Me.grpServoSelect.Controls.Add(Me.rboServo6)
        Me.grpServoSelect.Controls.Add(Me.rboServo1)
        Me.grpServoSelect.Controls.Add(Me.rboServo2)
        Me.grpServoSelect.Controls.Add(Me.rboServo0)
        Me.grpServoSelect.Controls.Add(Me.rboServo3)
        Me.grpServoSelect.Controls.Add(Me.rboServo4)
        Me.grpServoSelect.Controls.Add(Me.rboServo5)
        Me.grpServoSelect.Location = New System.Drawing.Point(195, 39)
        Me.grpServoSelect.Name = "grpServoSelect"
        Me.grpServoSelect.Size = New System.Drawing.Size(50, 380)
        Me.grpServoSelect.TabIndex = 602
        Me.grpServoSelect.TabStop = False
        '
        'rboServo7
        '
        Me.rboServo7.AutoSize = True
        Me.rboServo7.Location = New System.Drawing.Point(18, 339)
        Me.rboServo7.Name = "rboServo7"
        Me.rboServo7.Size = New System.Drawing.Size(14, 13)
        Me.rboServo7.TabIndex = 420
        Me.rboServo7.UseVisualStyleBackColor = True
        '
        'rboServo6
        '
        Me.rboServo6.AutoSize = True
        Me.rboServo6.Location = New System.Drawing.Point(19, 291)
        Me.rboServo6.Name = "rboServo6"
        Me.rboServo6.Size = New System.Drawing.Size(14, 13)
        Me.rboServo6.TabIndex = 419
        Me.rboServo6.UseVisualStyleBackColor = True
        '
        'rboServo1
        '
        Me.rboServo1.AutoSize = True
        Me.rboServo1.Location = New System.Drawing.Point(18, 53)
        Me.rboServo1.Name = "rboServo1"
        Me.rboServo1.Size = New System.Drawing.Size(14, 13)
        Me.rboServo1.TabIndex = 414
        Me.rboServo1.UseVisualStyleBackColor = True
        '
        'rboServo2
        '
        Me.rboServo2.AutoSize = True
        Me.rboServo2.Location = New System.Drawing.Point(18, 99)
        Me.rboServo2.Name = "rboServo2"
        Me.rboServo2.Size = New System.Drawing.Size(14, 13)
        Me.rboServo2.TabIndex = 415
        Me.rboServo2.UseVisualStyleBackColor = True
        '
        'rboServo0
        '
        Me.rboServo0.AutoSize = True
        Me.rboServo0.Checked = True
        Me.rboServo0.Location = New System.Drawing.Point(18, 9)
        Me.rboServo0.Name = "rboServo0"
        Me.rboServo0.Size = New System.Drawing.Size(14, 13)
        Me.rboServo0.TabIndex = 413
        Me.rboServo0.TabStop = True
        Me.rboServo0.UseVisualStyleBackColor = True
        '
        'rboServo3
        '
        Me.rboServo3.AutoSize = True
        Me.rboServo3.Location = New System.Drawing.Point(18, 147)
        Me.rboServo3.Name = "rboServo3"
        Me.rboServo3.Size = New System.Drawing.Size(14, 13)
        Me.rboServo3.TabIndex = 416
        Me.rboServo3.UseVisualStyleBackColor = True
        '
        'rboServo4
        '
        Me.rboServo4.AutoSize = True
        Me.rboServo4.Location = New System.Drawing.Point(18, 196)
        Me.rboServo4.Name = "rboServo4"
        Me.rboServo4.Size = New System.Drawing.Size(14, 13)
        Me.rboServo4.TabIndex = 417
        Me.rboServo4.UseVisualStyleBackColor = True
        '
        'rboServo5
        '
        Me.rboServo5.AutoSize = True
        Me.rboServo5.Location = New System.Drawing.Point(19, 243)
        Me.rboServo5.Name = "rboServo5"
        Me.rboServo5.Size = New System.Drawing.Size(14, 13)
        Me.rboServo5.TabIndex = 418
        Me.rboServo5.UseVisualStyleBackColor = True
        '
        'txtServoAccelerationMin
        '
        Me.txtServoAccelerationMin.Location = New System.Drawing.Point(467, 471)
        Me.txtServoAccelerationMin.Name = "txtServoAccelerationMin"
        Me.txtServoAccelerationMin.ReadOnly = True
        Me.txtServoAccelerationMin.Size = New System.Drawing.Size(40, 20)
        Me.txtServoAccelerationMin.TabIndex = 430
        Me.txtServoAccelerationMin.Text = "0.000"
        '
        'txtServoDutyCycleMin
        '
        Me.txtServoDutyCycleMin.Location = New System.Drawing.Point(172, 471)
        Me.txtServoDutyCycleMin.Name = "txtServoDutyCycleMin"
        Me.txtServoDutyCycleMin.ReadOnly = True
        Me.txtServoDutyCycleMin.Size = New System.Drawing.Size(40, 20)
        Me.txtServoDutyCycleMin.TabIndex = 429
        Me.txtServoDutyCycleMin.Text = "0.000"
        '
        'txtServoAccelerationMax
        '
        Me.txtServoAccelerationMax.Location = New System.Drawing.Point(702, 471)
        Me.txtServoAccelerationMax.Name = "txtServoAccelerationMax"
        Me.txtServoAccelerationMax.ReadOnly = True
        Me.txtServoAccelerationMax.Size = New System.Drawing.Size(40, 20)
        Me.txtServoAccelerationMax.TabIndex = 428
        Me.txtServoAccelerationMax.Text = "0.000"
        '
        'txtServoDutyCycleMax
        '
        Me.txtServoDutyCycleMax.Location = New System.Drawing.Point(407, 471)
        Me.txtServoDutyCycleMax.Name = "txtServoDutyCycleMax"
        Me.txtServoDutyCycleMax.ReadOnly = True
        Me.txtServoDutyCycleMax.Size = New System.Drawing.Size(40, 20)
        Me.txtServoDutyCycleMax.TabIndex = 427
        Me.txtServoDutyCycleMax.Text = "0.000"
        '
        'lblServoDutyCycle
        '
        Me.lblServoDutyCycle.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoDutyCycle.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoDutyCycle.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoDutyCycle.LabelText = "Servo Position"
        Me.lblServoDutyCycle.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoDutyCycle.Location = New System.Drawing.Point(214, 450)
        Me.lblServoDutyCycle.Name = "lblServoDutyCycle"
        Me.lblServoDutyCycle.Size = New System.Drawing.Size(191, 20)
        Me.lblServoDutyCycle.TabIndex = 422
        '
        'hsbServoDutyCycle
        '
        Me.hsbServoDutyCycle.CursorPosition = 0
        Me.hsbServoDutyCycle.CursorValue = 0.0R
        Me.hsbServoDutyCycle.LargeChange = 0.01
        Me.hsbServoDutyCycle.Location = New System.Drawing.Point(214, 471)
        Me.hsbServoDutyCycle.Maximum = 0.249
        Me.hsbServoDutyCycle.Minimum = 0.0R
        Me.hsbServoDutyCycle.Name = "hsbServoDutyCycle"
        Me.hsbServoDutyCycle.Size = New System.Drawing.Size(145, 20)
        Me.hsbServoDutyCycle.SmallChange = 0.001
        Me.hsbServoDutyCycle.TabIndex = 421
        Me.hsbServoDutyCycle.Value = 0.0R
        '
        'txtServoDutyCycle
        '
        Me.txtServoDutyCycle.Location = New System.Drawing.Point(365, 471)
        Me.txtServoDutyCycle.Name = "txtServoDutyCycle"
        Me.txtServoDutyCycle.ReadOnly = True
        Me.txtServoDutyCycle.Size = New System.Drawing.Size(40, 20)
        Me.txtServoDutyCycle.TabIndex = 423
        Me.txtServoDutyCycle.Text = "0.000"
        '
        'hsbServoAcceleration
        '
        Me.hsbServoAcceleration.CursorPosition = 0
        Me.hsbServoAcceleration.CursorValue = 0.0R
        Me.hsbServoAcceleration.LargeChange = 0.01
        Me.hsbServoAcceleration.Location = New System.Drawing.Point(509, 471)
        Me.hsbServoAcceleration.Maximum = 0.249
        Me.hsbServoAcceleration.Minimum = 0.001
        Me.hsbServoAcceleration.Name = "hsbServoAcceleration"
        Me.hsbServoAcceleration.Size = New System.Drawing.Size(145, 20)
        Me.hsbServoAcceleration.SmallChange = 0.001
        Me.hsbServoAcceleration.TabIndex = 424
        Me.hsbServoAcceleration.Value = 0.001
        '
        'txtServoAcceleration
        '
        Me.txtServoAcceleration.Location = New System.Drawing.Point(660, 471)
        Me.txtServoAcceleration.Name = "txtServoAcceleration"
        Me.txtServoAcceleration.ReadOnly = True
        Me.txtServoAcceleration.Size = New System.Drawing.Size(40, 20)
        Me.txtServoAcceleration.TabIndex = 426
        Me.txtServoAcceleration.Text = "0.000"
        '
        'lblServoAcceleration
        '
        Me.lblServoAcceleration.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoAcceleration.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoAcceleration.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoAcceleration.LabelText = "Servo Acceleration"
        Me.lblServoAcceleration.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoAcceleration.Location = New System.Drawing.Point(509, 450)
        Me.lblServoAcceleration.Name = "lblServoAcceleration"
        Me.lblServoAcceleration.Size = New System.Drawing.Size(191, 20)
        Me.lblServoAcceleration.TabIndex = 425
        '
        'btnServoPosition6
        '
        Me.btnServoPosition6.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnServoPosition6.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnServoPosition6.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnServoPosition6.ButtonImage = Nothing
        Me.btnServoPosition6.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnServoPosition6.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnServoPosition6.ButtonStateLock = False
        Me.btnServoPosition6.ButtonText = "Recall"
        Me.btnServoPosition6.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnServoPosition6.Location = New System.Drawing.Point(678, 423)
        Me.btnServoPosition6.Name = "btnServoPosition6"
        Me.btnServoPosition6.Size = New System.Drawing.Size(64, 19)
        Me.btnServoPosition6.TabIndex = 444
        '
        'btnServoPosition7
        '
        Me.btnServoPosition7.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnServoPosition7.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnServoPosition7.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnServoPosition7.ButtonImage = Nothing
        Me.btnServoPosition7.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnServoPosition7.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnServoPosition7.ButtonStateLock = False
        Me.btnServoPosition7.ButtonText = "Recall"
        Me.btnServoPosition7.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnServoPosition7.Location = New System.Drawing.Point(749, 423)
        Me.btnServoPosition7.Name = "btnServoPosition7"
        Me.btnServoPosition7.Size = New System.Drawing.Size(64, 19)
        Me.btnServoPosition7.TabIndex = 443
        '
        'btnServoPosition5
        '
        Me.btnServoPosition5.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnServoPosition5.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnServoPosition5.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnServoPosition5.ButtonImage = Nothing
        Me.btnServoPosition5.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnServoPosition5.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnServoPosition5.ButtonStateLock = False
        Me.btnServoPosition5.ButtonText = "Recall"
        Me.btnServoPosition5.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnServoPosition5.Location = New System.Drawing.Point(607, 423)
        Me.btnServoPosition5.Name = "btnServoPosition5"
        Me.btnServoPosition5.Size = New System.Drawing.Size(64, 19)
        Me.btnServoPosition5.TabIndex = 442
        '
        'btnServoPosition4
        '
        Me.btnServoPosition4.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnServoPosition4.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnServoPosition4.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnServoPosition4.ButtonImage = Nothing
        Me.btnServoPosition4.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnServoPosition4.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnServoPosition4.ButtonStateLock = False
        Me.btnServoPosition4.ButtonText = "Recall"
        Me.btnServoPosition4.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnServoPosition4.Location = New System.Drawing.Point(536, 423)
        Me.btnServoPosition4.Name = "btnServoPosition4"
        Me.btnServoPosition4.Size = New System.Drawing.Size(64, 19)
        Me.btnServoPosition4.TabIndex = 441
        '
        'btnServoPosition2
        '
        Me.btnServoPosition2.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnServoPosition2.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnServoPosition2.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnServoPosition2.ButtonImage = Nothing
        Me.btnServoPosition2.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnServoPosition2.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnServoPosition2.ButtonStateLock = False
        Me.btnServoPosition2.ButtonText = "Recall"
        Me.btnServoPosition2.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnServoPosition2.Location = New System.Drawing.Point(394, 423)
        Me.btnServoPosition2.Name = "btnServoPosition2"
        Me.btnServoPosition2.Size = New System.Drawing.Size(64, 19)
        Me.btnServoPosition2.TabIndex = 440
        '
        'btnServoPosition3
        '
        Me.btnServoPosition3.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnServoPosition3.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnServoPosition3.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnServoPosition3.ButtonImage = Nothing
        Me.btnServoPosition3.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnServoPosition3.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnServoPosition3.ButtonStateLock = False
        Me.btnServoPosition3.ButtonText = "Recall"
        Me.btnServoPosition3.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnServoPosition3.Location = New System.Drawing.Point(465, 423)
        Me.btnServoPosition3.Name = "btnServoPosition3"
        Me.btnServoPosition3.Size = New System.Drawing.Size(64, 19)
        Me.btnServoPosition3.TabIndex = 439
        '
        'btnServoPosition1
        '
        Me.btnServoPosition1.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnServoPosition1.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnServoPosition1.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnServoPosition1.ButtonImage = Nothing
        Me.btnServoPosition1.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnServoPosition1.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnServoPosition1.ButtonStateLock = False
        Me.btnServoPosition1.ButtonText = "Recall"
        Me.btnServoPosition1.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnServoPosition1.Location = New System.Drawing.Point(324, 423)
        Me.btnServoPosition1.Name = "btnServoPosition1"
        Me.btnServoPosition1.Size = New System.Drawing.Size(64, 19)
        Me.btnServoPosition1.TabIndex = 438
        '
        'btnServoPosition0
        '
        Me.btnServoPosition0.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnServoPosition0.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnServoPosition0.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnServoPosition0.ButtonImage = Nothing
        Me.btnServoPosition0.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnServoPosition0.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnServoPosition0.ButtonStateLock = False
        Me.btnServoPosition0.ButtonText = "Recall"
        Me.btnServoPosition0.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnServoPosition0.Location = New System.Drawing.Point(252, 423)
        Me.btnServoPosition0.Name = "btnServoPosition0"
        Me.btnServoPosition0.Size = New System.Drawing.Size(64, 19)
        Me.btnServoPosition0.TabIndex = 437
        '
        'lblAcceleration
        '
        Me.lblAcceleration.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblAcceleration.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblAcceleration.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblAcceleration.LabelText = "Acceleration"
        Me.lblAcceleration.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAcceleration.Location = New System.Drawing.Point(819, 15)
        Me.lblAcceleration.Name = "lblAcceleration"
        Me.lblAcceleration.Size = New System.Drawing.Size(75, 28)
        Me.lblAcceleration.TabIndex = 407
        '
        'lblServoPosition7
        '
        Me.lblServoPosition7.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoPosition7.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoPosition7.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoPosition7.LabelText = "Position 7: Pos | Name"
        Me.lblServoPosition7.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoPosition7.Location = New System.Drawing.Point(748, 15)
        Me.lblServoPosition7.Name = "lblServoPosition7"
        Me.lblServoPosition7.Size = New System.Drawing.Size(65, 28)
        Me.lblServoPosition7.TabIndex = 454
        '
        'lblServoPosition6
        '
        Me.lblServoPosition6.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoPosition6.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoPosition6.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoPosition6.LabelText = "Position 6: Pos | Name"
        Me.lblServoPosition6.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoPosition6.Location = New System.Drawing.Point(677, 15)
        Me.lblServoPosition6.Name = "lblServoPosition6"
        Me.lblServoPosition6.Size = New System.Drawing.Size(65, 28)
        Me.lblServoPosition6.TabIndex = 453
        '
        'lblServoPosition5
        '
        Me.lblServoPosition5.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoPosition5.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoPosition5.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoPosition5.LabelText = "Position 5: Pos | Name"
        Me.lblServoPosition5.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoPosition5.Location = New System.Drawing.Point(606, 15)
        Me.lblServoPosition5.Name = "lblServoPosition5"
        Me.lblServoPosition5.Size = New System.Drawing.Size(65, 28)
        Me.lblServoPosition5.TabIndex = 452
        '
        'lblServoPosition4
        '
        Me.lblServoPosition4.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoPosition4.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoPosition4.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoPosition4.LabelText = "Position 4: Pos | Name"
        Me.lblServoPosition4.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoPosition4.Location = New System.Drawing.Point(535, 15)
        Me.lblServoPosition4.Name = "lblServoPosition4"
        Me.lblServoPosition4.Size = New System.Drawing.Size(65, 28)
        Me.lblServoPosition4.TabIndex = 451
        '
        'lblServoPosition3
        '
        Me.lblServoPosition3.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoPosition3.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoPosition3.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoPosition3.LabelText = "Position 3: Pos | Name"
        Me.lblServoPosition3.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoPosition3.Location = New System.Drawing.Point(464, 15)
        Me.lblServoPosition3.Name = "lblServoPosition3"
        Me.lblServoPosition3.Size = New System.Drawing.Size(65, 28)
        Me.lblServoPosition3.TabIndex = 406
        '
        'lblServoPosition2
        '
        Me.lblServoPosition2.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoPosition2.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoPosition2.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoPosition2.LabelText = "Position 2: Pos | Name"
        Me.lblServoPosition2.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoPosition2.Location = New System.Drawing.Point(393, 15)
        Me.lblServoPosition2.Name = "lblServoPosition2"
        Me.lblServoPosition2.Size = New System.Drawing.Size(65, 28)
        Me.lblServoPosition2.TabIndex = 405
        '
        'lblServoPosition1
        '
        Me.lblServoPosition1.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoPosition1.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoPosition1.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoPosition1.LabelText = "Position 1: Pos | Name"
        Me.lblServoPosition1.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoPosition1.Location = New System.Drawing.Point(322, 15)
        Me.lblServoPosition1.Name = "lblServoPosition1"
        Me.lblServoPosition1.Size = New System.Drawing.Size(65, 28)
        Me.lblServoPosition1.TabIndex = 404
        '
        'lblServoPosition0
        '
        Me.lblServoPosition0.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServoPosition0.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServoPosition0.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServoPosition0.LabelText = "Position 0: Pos | Name"
        Me.lblServoPosition0.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServoPosition0.Location = New System.Drawing.Point(251, 15)
        Me.lblServoPosition0.Name = "lblServoPosition0"
        Me.lblServoPosition0.Size = New System.Drawing.Size(65, 28)
        Me.lblServoPosition0.TabIndex = 403
        '
        'txtServo5Acceleration
        '
        Me.txtServo5Acceleration.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5Acceleration.Location = New System.Drawing.Point(819, 279)
        Me.txtServo5Acceleration.Name = "txtServo5Acceleration"
        Me.txtServo5Acceleration.ReadOnly = True
        Me.txtServo5Acceleration.Size = New System.Drawing.Size(75, 20)
        Me.txtServo5Acceleration.TabIndex = 487
        Me.txtServo5Acceleration.Text = "0.000"
        Me.txtServo5Acceleration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4Acceleration
        '
        Me.txtServo4Acceleration.Location = New System.Drawing.Point(819, 231)
        Me.txtServo4Acceleration.Name = "txtServo4Acceleration"
        Me.txtServo4Acceleration.ReadOnly = True
        Me.txtServo4Acceleration.Size = New System.Drawing.Size(75, 20)
        Me.txtServo4Acceleration.TabIndex = 486
        Me.txtServo4Acceleration.Text = "0.000"
        Me.txtServo4Acceleration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5DutyCycle7
        '
        Me.txtServo5DutyCycle7.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5DutyCycle7.Location = New System.Drawing.Point(748, 279)
        Me.txtServo5DutyCycle7.Name = "txtServo5DutyCycle7"
        Me.txtServo5DutyCycle7.ReadOnly = True
        Me.txtServo5DutyCycle7.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5DutyCycle7.TabIndex = 483
        Me.txtServo5DutyCycle7.Text = "0.000"
        Me.txtServo5DutyCycle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4DutyCycle7
        '
        Me.txtServo4DutyCycle7.Location = New System.Drawing.Point(748, 231)
        Me.txtServo4DutyCycle7.Name = "txtServo4DutyCycle7"
        Me.txtServo4DutyCycle7.ReadOnly = True
        Me.txtServo4DutyCycle7.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4DutyCycle7.TabIndex = 482
        Me.txtServo4DutyCycle7.Text = "0.000"
        Me.txtServo4DutyCycle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5DutyCycle6
        '
        Me.txtServo5DutyCycle6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5DutyCycle6.Location = New System.Drawing.Point(677, 279)
        Me.txtServo5DutyCycle6.Name = "txtServo5DutyCycle6"
        Me.txtServo5DutyCycle6.ReadOnly = True
        Me.txtServo5DutyCycle6.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5DutyCycle6.TabIndex = 479
        Me.txtServo5DutyCycle6.Text = "0.000"
        Me.txtServo5DutyCycle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4DutyCycle6
        '
        Me.txtServo4DutyCycle6.Location = New System.Drawing.Point(677, 231)
        Me.txtServo4DutyCycle6.Name = "txtServo4DutyCycle6"
        Me.txtServo4DutyCycle6.ReadOnly = True
        Me.txtServo4DutyCycle6.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4DutyCycle6.TabIndex = 478
        Me.txtServo4DutyCycle6.Text = "0.000"
        Me.txtServo4DutyCycle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5DutyCycle5
        '
        Me.txtServo5DutyCycle5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5DutyCycle5.Location = New System.Drawing.Point(606, 279)
        Me.txtServo5DutyCycle5.Name = "txtServo5DutyCycle5"
        Me.txtServo5DutyCycle5.ReadOnly = True
        Me.txtServo5DutyCycle5.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5DutyCycle5.TabIndex = 475
        Me.txtServo5DutyCycle5.Text = "0.000"
        Me.txtServo5DutyCycle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4DutyCycle5
        '
        Me.txtServo4DutyCycle5.Location = New System.Drawing.Point(606, 231)
        Me.txtServo4DutyCycle5.Name = "txtServo4DutyCycle5"
        Me.txtServo4DutyCycle5.ReadOnly = True
        Me.txtServo4DutyCycle5.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4DutyCycle5.TabIndex = 474
        Me.txtServo4DutyCycle5.Text = "0.000"
        Me.txtServo4DutyCycle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5DutyCycle4
        '
        Me.txtServo5DutyCycle4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5DutyCycle4.Location = New System.Drawing.Point(535, 279)
        Me.txtServo5DutyCycle4.Name = "txtServo5DutyCycle4"
        Me.txtServo5DutyCycle4.ReadOnly = True
        Me.txtServo5DutyCycle4.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5DutyCycle4.TabIndex = 471
        Me.txtServo5DutyCycle4.Text = "0.000"
        Me.txtServo5DutyCycle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4DutyCycle4
        '
        Me.txtServo4DutyCycle4.Location = New System.Drawing.Point(535, 231)
        Me.txtServo4DutyCycle4.Name = "txtServo4DutyCycle4"
        Me.txtServo4DutyCycle4.ReadOnly = True
        Me.txtServo4DutyCycle4.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4DutyCycle4.TabIndex = 470
        Me.txtServo4DutyCycle4.Text = "0.000"
        Me.txtServo4DutyCycle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3DutyCycle7
        '
        Me.txtServo3DutyCycle7.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3DutyCycle7.Location = New System.Drawing.Point(748, 183)
        Me.txtServo3DutyCycle7.Name = "txtServo3DutyCycle7"
        Me.txtServo3DutyCycle7.ReadOnly = True
        Me.txtServo3DutyCycle7.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3DutyCycle7.TabIndex = 469
        Me.txtServo3DutyCycle7.Text = "0.000"
        Me.txtServo3DutyCycle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2DutyCycle7
        '
        Me.txtServo2DutyCycle7.Location = New System.Drawing.Point(748, 135)
        Me.txtServo2DutyCycle7.Name = "txtServo2DutyCycle7"
        Me.txtServo2DutyCycle7.ReadOnly = True
        Me.txtServo2DutyCycle7.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2DutyCycle7.TabIndex = 468
        Me.txtServo2DutyCycle7.Text = "0.000"
        Me.txtServo2DutyCycle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1DutyCycle7
        '
        Me.txtServo1DutyCycle7.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1DutyCycle7.Location = New System.Drawing.Point(748, 89)
        Me.txtServo1DutyCycle7.Name = "txtServo1DutyCycle7"
        Me.txtServo1DutyCycle7.ReadOnly = True
        Me.txtServo1DutyCycle7.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1DutyCycle7.TabIndex = 467
        Me.txtServo1DutyCycle7.Text = "0.000"
        Me.txtServo1DutyCycle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0DutyCycle7
        '
        Me.txtServo0DutyCycle7.Location = New System.Drawing.Point(748, 44)
        Me.txtServo0DutyCycle7.Name = "txtServo0DutyCycle7"
        Me.txtServo0DutyCycle7.ReadOnly = True
        Me.txtServo0DutyCycle7.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0DutyCycle7.TabIndex = 466
        Me.txtServo0DutyCycle7.Text = "0.000"
        Me.txtServo0DutyCycle7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3DutyCycle6
        '
        Me.txtServo3DutyCycle6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3DutyCycle6.Location = New System.Drawing.Point(677, 183)
        Me.txtServo3DutyCycle6.Name = "txtServo3DutyCycle6"
        Me.txtServo3DutyCycle6.ReadOnly = True
        Me.txtServo3DutyCycle6.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3DutyCycle6.TabIndex = 465
        Me.txtServo3DutyCycle6.Text = "0.000"
        Me.txtServo3DutyCycle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2DutyCycle6
        '
        Me.txtServo2DutyCycle6.Location = New System.Drawing.Point(677, 135)
        Me.txtServo2DutyCycle6.Name = "txtServo2DutyCycle6"
        Me.txtServo2DutyCycle6.ReadOnly = True
        Me.txtServo2DutyCycle6.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2DutyCycle6.TabIndex = 464
        Me.txtServo2DutyCycle6.Text = "0.000"
        Me.txtServo2DutyCycle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1DutyCycle6
        '
        Me.txtServo1DutyCycle6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1DutyCycle6.Location = New System.Drawing.Point(677, 89)
        Me.txtServo1DutyCycle6.Name = "txtServo1DutyCycle6"
        Me.txtServo1DutyCycle6.ReadOnly = True
        Me.txtServo1DutyCycle6.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1DutyCycle6.TabIndex = 463
        Me.txtServo1DutyCycle6.Text = "0.000"
        Me.txtServo1DutyCycle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0DutyCycle6
        '
        Me.txtServo0DutyCycle6.Location = New System.Drawing.Point(677, 44)
        Me.txtServo0DutyCycle6.Name = "txtServo0DutyCycle6"
        Me.txtServo0DutyCycle6.ReadOnly = True
        Me.txtServo0DutyCycle6.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0DutyCycle6.TabIndex = 462
        Me.txtServo0DutyCycle6.Text = "0.000"
        Me.txtServo0DutyCycle6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3DutyCycle5
        '
        Me.txtServo3DutyCycle5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3DutyCycle5.Location = New System.Drawing.Point(606, 183)
        Me.txtServo3DutyCycle5.Name = "txtServo3DutyCycle5"
        Me.txtServo3DutyCycle5.ReadOnly = True
        Me.txtServo3DutyCycle5.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3DutyCycle5.TabIndex = 461
        Me.txtServo3DutyCycle5.Text = "0.000"
        Me.txtServo3DutyCycle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2DutyCycle5
        '
        Me.txtServo2DutyCycle5.Location = New System.Drawing.Point(606, 135)
        Me.txtServo2DutyCycle5.Name = "txtServo2DutyCycle5"
        Me.txtServo2DutyCycle5.ReadOnly = True
        Me.txtServo2DutyCycle5.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2DutyCycle5.TabIndex = 460
        Me.txtServo2DutyCycle5.Text = "0.000"
        Me.txtServo2DutyCycle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1DutyCycle5
        '
        Me.txtServo1DutyCycle5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1DutyCycle5.Location = New System.Drawing.Point(606, 89)
        Me.txtServo1DutyCycle5.Name = "txtServo1DutyCycle5"
        Me.txtServo1DutyCycle5.ReadOnly = True
        Me.txtServo1DutyCycle5.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1DutyCycle5.TabIndex = 459
        Me.txtServo1DutyCycle5.Text = "0.000"
        Me.txtServo1DutyCycle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0DutyCycle5
        '
        Me.txtServo0DutyCycle5.Location = New System.Drawing.Point(606, 44)
        Me.txtServo0DutyCycle5.Name = "txtServo0DutyCycle5"
        Me.txtServo0DutyCycle5.ReadOnly = True
        Me.txtServo0DutyCycle5.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0DutyCycle5.TabIndex = 458
        Me.txtServo0DutyCycle5.Text = "0.000"
        Me.txtServo0DutyCycle5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3DutyCycle4
        '
        Me.txtServo3DutyCycle4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3DutyCycle4.Location = New System.Drawing.Point(535, 183)
        Me.txtServo3DutyCycle4.Name = "txtServo3DutyCycle4"
        Me.txtServo3DutyCycle4.ReadOnly = True
        Me.txtServo3DutyCycle4.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3DutyCycle4.TabIndex = 457
        Me.txtServo3DutyCycle4.Text = "0.000"
        Me.txtServo3DutyCycle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2DutyCycle4
        '
        Me.txtServo2DutyCycle4.Location = New System.Drawing.Point(535, 135)
        Me.txtServo2DutyCycle4.Name = "txtServo2DutyCycle4"
        Me.txtServo2DutyCycle4.ReadOnly = True
        Me.txtServo2DutyCycle4.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2DutyCycle4.TabIndex = 456
        Me.txtServo2DutyCycle4.Text = "0.000"
        Me.txtServo2DutyCycle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1DutyCycle4
        '
        Me.txtServo1DutyCycle4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1DutyCycle4.Location = New System.Drawing.Point(535, 89)
        Me.txtServo1DutyCycle4.Name = "txtServo1DutyCycle4"
        Me.txtServo1DutyCycle4.ReadOnly = True
        Me.txtServo1DutyCycle4.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1DutyCycle4.TabIndex = 455
        Me.txtServo1DutyCycle4.Text = "0.000"
        Me.txtServo1DutyCycle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0DutyCycle4
        '
        Me.txtServo0DutyCycle4.Location = New System.Drawing.Point(535, 44)
        Me.txtServo0DutyCycle4.Name = "txtServo0DutyCycle4"
        Me.txtServo0DutyCycle4.ReadOnly = True
        Me.txtServo0DutyCycle4.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0DutyCycle4.TabIndex = 450
        Me.txtServo0DutyCycle4.Text = "0.000"
        Me.txtServo0DutyCycle4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5DutyCycle3
        '
        Me.txtServo5DutyCycle3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5DutyCycle3.Location = New System.Drawing.Point(464, 279)
        Me.txtServo5DutyCycle3.Name = "txtServo5DutyCycle3"
        Me.txtServo5DutyCycle3.ReadOnly = True
        Me.txtServo5DutyCycle3.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5DutyCycle3.TabIndex = 447
        Me.txtServo5DutyCycle3.Text = "0.000"
        Me.txtServo5DutyCycle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4DutyCycle3
        '
        Me.txtServo4DutyCycle3.Location = New System.Drawing.Point(464, 231)
        Me.txtServo4DutyCycle3.Name = "txtServo4DutyCycle3"
        Me.txtServo4DutyCycle3.ReadOnly = True
        Me.txtServo4DutyCycle3.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4DutyCycle3.TabIndex = 446
        Me.txtServo4DutyCycle3.Text = "0.000"
        Me.txtServo4DutyCycle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5DutyCycle2
        '
        Me.txtServo5DutyCycle2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5DutyCycle2.Location = New System.Drawing.Point(393, 279)
        Me.txtServo5DutyCycle2.Name = "txtServo5DutyCycle2"
        Me.txtServo5DutyCycle2.ReadOnly = True
        Me.txtServo5DutyCycle2.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5DutyCycle2.TabIndex = 443
        Me.txtServo5DutyCycle2.Text = "0.000"
        Me.txtServo5DutyCycle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4DutyCycle2
        '
        Me.txtServo4DutyCycle2.Location = New System.Drawing.Point(393, 231)
        Me.txtServo4DutyCycle2.Name = "txtServo4DutyCycle2"
        Me.txtServo4DutyCycle2.ReadOnly = True
        Me.txtServo4DutyCycle2.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4DutyCycle2.TabIndex = 442
        Me.txtServo4DutyCycle2.Text = "0.000"
        Me.txtServo4DutyCycle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5DutyCycle1
        '
        Me.txtServo5DutyCycle1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5DutyCycle1.Location = New System.Drawing.Point(322, 279)
        Me.txtServo5DutyCycle1.Name = "txtServo5DutyCycle1"
        Me.txtServo5DutyCycle1.ReadOnly = True
        Me.txtServo5DutyCycle1.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5DutyCycle1.TabIndex = 439
        Me.txtServo5DutyCycle1.Text = "0.000"
        Me.txtServo5DutyCycle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo4DutyCycle1
        '
        Me.txtServo4DutyCycle1.Location = New System.Drawing.Point(322, 231)
        Me.txtServo4DutyCycle1.Name = "txtServo4DutyCycle1"
        Me.txtServo4DutyCycle1.ReadOnly = True
        Me.txtServo4DutyCycle1.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4DutyCycle1.TabIndex = 438
        Me.txtServo4DutyCycle1.Text = "0.000"
        Me.txtServo4DutyCycle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo5DutyCycle0
        '
        Me.txtServo5DutyCycle0.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo5DutyCycle0.Location = New System.Drawing.Point(251, 279)
        Me.txtServo5DutyCycle0.Name = "txtServo5DutyCycle0"
        Me.txtServo5DutyCycle0.ReadOnly = True
        Me.txtServo5DutyCycle0.Size = New System.Drawing.Size(65, 20)
        Me.txtServo5DutyCycle0.TabIndex = 435
        Me.txtServo5DutyCycle0.Text = "0.000"
        Me.txtServo5DutyCycle0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblServo5
        '
        Me.lblServo5.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServo5.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServo5.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServo5.LabelText = "Servo 5"
        Me.lblServo5.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServo5.Location = New System.Drawing.Point(6, 279)
        Me.lblServo5.Name = "lblServo5"
        Me.lblServo5.Size = New System.Drawing.Size(60, 20)
        Me.lblServo5.TabIndex = 432
        '
        'lblServo4
        '
        Me.lblServo4.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServo4.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServo4.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServo4.LabelText = "Servo 4"
        Me.lblServo4.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServo4.Location = New System.Drawing.Point(6, 232)
        Me.lblServo4.Name = "lblServo4"
        Me.lblServo4.Size = New System.Drawing.Size(60, 20)
        Me.lblServo4.TabIndex = 431
        '
        'txtServo4DutyCycle0
        '
        Me.txtServo4DutyCycle0.Location = New System.Drawing.Point(251, 231)
        Me.txtServo4DutyCycle0.Name = "txtServo4DutyCycle0"
        Me.txtServo4DutyCycle0.ReadOnly = True
        Me.txtServo4DutyCycle0.Size = New System.Drawing.Size(65, 20)
        Me.txtServo4DutyCycle0.TabIndex = 430
        Me.txtServo4DutyCycle0.Text = "0.000"
        Me.txtServo4DutyCycle0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3Acceleration
        '
        Me.txtServo3Acceleration.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3Acceleration.Location = New System.Drawing.Point(819, 183)
        Me.txtServo3Acceleration.Name = "txtServo3Acceleration"
        Me.txtServo3Acceleration.ReadOnly = True
        Me.txtServo3Acceleration.Size = New System.Drawing.Size(75, 20)
        Me.txtServo3Acceleration.TabIndex = 429
        Me.txtServo3Acceleration.Text = "0.000"
        Me.txtServo3Acceleration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2Acceleration
        '
        Me.txtServo2Acceleration.Location = New System.Drawing.Point(819, 135)
        Me.txtServo2Acceleration.Name = "txtServo2Acceleration"
        Me.txtServo2Acceleration.ReadOnly = True
        Me.txtServo2Acceleration.Size = New System.Drawing.Size(75, 20)
        Me.txtServo2Acceleration.TabIndex = 428
        Me.txtServo2Acceleration.Text = "0.000"
        Me.txtServo2Acceleration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1Acceleration
        '
        Me.txtServo1Acceleration.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1Acceleration.Location = New System.Drawing.Point(819, 89)
        Me.txtServo1Acceleration.Name = "txtServo1Acceleration"
        Me.txtServo1Acceleration.ReadOnly = True
        Me.txtServo1Acceleration.Size = New System.Drawing.Size(75, 20)
        Me.txtServo1Acceleration.TabIndex = 427
        Me.txtServo1Acceleration.Text = "0.000"
        Me.txtServo1Acceleration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0Acceleration
        '
        Me.txtServo0Acceleration.Location = New System.Drawing.Point(819, 44)
        Me.txtServo0Acceleration.Name = "txtServo0Acceleration"
        Me.txtServo0Acceleration.ReadOnly = True
        Me.txtServo0Acceleration.Size = New System.Drawing.Size(75, 20)
        Me.txtServo0Acceleration.TabIndex = 426
        Me.txtServo0Acceleration.Text = "0.000"
        Me.txtServo0Acceleration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3DutyCycle3
        '
        Me.txtServo3DutyCycle3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3DutyCycle3.Location = New System.Drawing.Point(464, 183)
        Me.txtServo3DutyCycle3.Name = "txtServo3DutyCycle3"
        Me.txtServo3DutyCycle3.ReadOnly = True
        Me.txtServo3DutyCycle3.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3DutyCycle3.TabIndex = 425
        Me.txtServo3DutyCycle3.Text = "0.000"
        Me.txtServo3DutyCycle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2DutyCycle3
        '
        Me.txtServo2DutyCycle3.Location = New System.Drawing.Point(464, 135)
        Me.txtServo2DutyCycle3.Name = "txtServo2DutyCycle3"
        Me.txtServo2DutyCycle3.ReadOnly = True
        Me.txtServo2DutyCycle3.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2DutyCycle3.TabIndex = 424
        Me.txtServo2DutyCycle3.Text = "0.000"
        Me.txtServo2DutyCycle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1DutyCycle3
        '
        Me.txtServo1DutyCycle3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1DutyCycle3.Location = New System.Drawing.Point(464, 89)
        Me.txtServo1DutyCycle3.Name = "txtServo1DutyCycle3"
        Me.txtServo1DutyCycle3.ReadOnly = True
        Me.txtServo1DutyCycle3.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1DutyCycle3.TabIndex = 423
        Me.txtServo1DutyCycle3.Text = "0.000"
        Me.txtServo1DutyCycle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0DutyCycle3
        '
        Me.txtServo0DutyCycle3.Location = New System.Drawing.Point(464, 44)
        Me.txtServo0DutyCycle3.Name = "txtServo0DutyCycle3"
        Me.txtServo0DutyCycle3.ReadOnly = True
        Me.txtServo0DutyCycle3.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0DutyCycle3.TabIndex = 422
        Me.txtServo0DutyCycle3.Text = "0.000"
        Me.txtServo0DutyCycle3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3DutyCycle2
        '
        Me.txtServo3DutyCycle2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3DutyCycle2.Location = New System.Drawing.Point(393, 183)
        Me.txtServo3DutyCycle2.Name = "txtServo3DutyCycle2"
        Me.txtServo3DutyCycle2.ReadOnly = True
        Me.txtServo3DutyCycle2.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3DutyCycle2.TabIndex = 421
        Me.txtServo3DutyCycle2.Text = "0.000"
        Me.txtServo3DutyCycle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2DutyCycle2
        '
        Me.txtServo2DutyCycle2.Location = New System.Drawing.Point(393, 135)
        Me.txtServo2DutyCycle2.Name = "txtServo2DutyCycle2"
        Me.txtServo2DutyCycle2.ReadOnly = True
        Me.txtServo2DutyCycle2.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2DutyCycle2.TabIndex = 420
        Me.txtServo2DutyCycle2.Text = "0.000"
        Me.txtServo2DutyCycle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1DutyCycle2
        '
        Me.txtServo1DutyCycle2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1DutyCycle2.Location = New System.Drawing.Point(393, 89)
        Me.txtServo1DutyCycle2.Name = "txtServo1DutyCycle2"
        Me.txtServo1DutyCycle2.ReadOnly = True
        Me.txtServo1DutyCycle2.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1DutyCycle2.TabIndex = 419
        Me.txtServo1DutyCycle2.Text = "0.000"
        Me.txtServo1DutyCycle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0DutyCycle2
        '
        Me.txtServo0DutyCycle2.Location = New System.Drawing.Point(393, 44)
        Me.txtServo0DutyCycle2.Name = "txtServo0DutyCycle2"
        Me.txtServo0DutyCycle2.ReadOnly = True
        Me.txtServo0DutyCycle2.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0DutyCycle2.TabIndex = 418
        Me.txtServo0DutyCycle2.Text = "0.000"
        Me.txtServo0DutyCycle2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3DutyCycle1
        '
        Me.txtServo3DutyCycle1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3DutyCycle1.Location = New System.Drawing.Point(322, 183)
        Me.txtServo3DutyCycle1.Name = "txtServo3DutyCycle1"
        Me.txtServo3DutyCycle1.ReadOnly = True
        Me.txtServo3DutyCycle1.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3DutyCycle1.TabIndex = 417
        Me.txtServo3DutyCycle1.Text = "0.000"
        Me.txtServo3DutyCycle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2DutyCycle1
        '
        Me.txtServo2DutyCycle1.Location = New System.Drawing.Point(322, 135)
        Me.txtServo2DutyCycle1.Name = "txtServo2DutyCycle1"
        Me.txtServo2DutyCycle1.ReadOnly = True
        Me.txtServo2DutyCycle1.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2DutyCycle1.TabIndex = 416
        Me.txtServo2DutyCycle1.Text = "0.000"
        Me.txtServo2DutyCycle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1DutyCycle1
        '
        Me.txtServo1DutyCycle1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1DutyCycle1.Location = New System.Drawing.Point(322, 89)
        Me.txtServo1DutyCycle1.Name = "txtServo1DutyCycle1"
        Me.txtServo1DutyCycle1.ReadOnly = True
        Me.txtServo1DutyCycle1.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1DutyCycle1.TabIndex = 415
        Me.txtServo1DutyCycle1.Text = "0.000"
        Me.txtServo1DutyCycle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo0DutyCycle1
        '
        Me.txtServo0DutyCycle1.Location = New System.Drawing.Point(322, 44)
        Me.txtServo0DutyCycle1.Name = "txtServo0DutyCycle1"
        Me.txtServo0DutyCycle1.ReadOnly = True
        Me.txtServo0DutyCycle1.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0DutyCycle1.TabIndex = 414
        Me.txtServo0DutyCycle1.Text = "0.000"
        Me.txtServo0DutyCycle1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo3DutyCycle0
        '
        Me.txtServo3DutyCycle0.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo3DutyCycle0.Location = New System.Drawing.Point(251, 183)
        Me.txtServo3DutyCycle0.Name = "txtServo3DutyCycle0"
        Me.txtServo3DutyCycle0.ReadOnly = True
        Me.txtServo3DutyCycle0.Size = New System.Drawing.Size(65, 20)
        Me.txtServo3DutyCycle0.TabIndex = 413
        Me.txtServo3DutyCycle0.Text = "0.000"
        Me.txtServo3DutyCycle0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo2DutyCycle0
        '
        Me.txtServo2DutyCycle0.Location = New System.Drawing.Point(251, 135)
        Me.txtServo2DutyCycle0.Name = "txtServo2DutyCycle0"
        Me.txtServo2DutyCycle0.ReadOnly = True
        Me.txtServo2DutyCycle0.Size = New System.Drawing.Size(65, 20)
        Me.txtServo2DutyCycle0.TabIndex = 412
        Me.txtServo2DutyCycle0.Text = "0.000"
        Me.txtServo2DutyCycle0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtServo1DutyCycle0
        '
        Me.txtServo1DutyCycle0.BackColor = System.Drawing.SystemColors.ControlDark
        Me.txtServo1DutyCycle0.Location = New System.Drawing.Point(251, 89)
        Me.txtServo1DutyCycle0.Name = "txtServo1DutyCycle0"
        Me.txtServo1DutyCycle0.ReadOnly = True
        Me.txtServo1DutyCycle0.Size = New System.Drawing.Size(65, 20)
        Me.txtServo1DutyCycle0.TabIndex = 411
        Me.txtServo1DutyCycle0.Text = "0.000"
        Me.txtServo1DutyCycle0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblServo3
        '
        Me.lblServo3.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServo3.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServo3.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServo3.LabelText = "Servo 3"
        Me.lblServo3.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServo3.Location = New System.Drawing.Point(6, 182)
        Me.lblServo3.Name = "lblServo3"
        Me.lblServo3.Size = New System.Drawing.Size(60, 20)
        Me.lblServo3.TabIndex = 410
        '
        'lblServo2
        '
        Me.lblServo2.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServo2.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServo2.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServo2.LabelText = "Servo 2"
        Me.lblServo2.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServo2.Location = New System.Drawing.Point(6, 132)
        Me.lblServo2.Name = "lblServo2"
        Me.lblServo2.Size = New System.Drawing.Size(60, 20)
        Me.lblServo2.TabIndex = 409
        '
        'lblServo1
        '
        Me.lblServo1.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServo1.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServo1.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServo1.LabelText = "Servo 1"
        Me.lblServo1.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServo1.Location = New System.Drawing.Point(6, 87)
        Me.lblServo1.Name = "lblServo1"
        Me.lblServo1.Size = New System.Drawing.Size(60, 20)
        Me.lblServo1.TabIndex = 408
        '
        'lblServo0
        '
        Me.lblServo0.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblServo0.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblServo0.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblServo0.LabelText = "Servo 0"
        Me.lblServo0.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblServo0.Location = New System.Drawing.Point(6, 44)
        Me.lblServo0.Name = "lblServo0"
        Me.lblServo0.Size = New System.Drawing.Size(60, 20)
        Me.lblServo0.TabIndex = 402
        '
        'txtServo0DutyCycle0
        '
        Me.txtServo0DutyCycle0.Location = New System.Drawing.Point(251, 44)
        Me.txtServo0DutyCycle0.Name = "txtServo0DutyCycle0"
        Me.txtServo0DutyCycle0.ReadOnly = True
        Me.txtServo0DutyCycle0.Size = New System.Drawing.Size(65, 20)
        Me.txtServo0DutyCycle0.TabIndex = 401
        Me.txtServo0DutyCycle0.Text = "0.000"
        Me.txtServo0DutyCycle0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpServoPositionMode
        '
        Me.grpServoPositionMode.Controls.Add(Me.rboServoStorePosition)
        Me.grpServoPositionMode.Controls.Add(Me.rboServoRecallPosition)
        Me.grpServoPositionMode.Location = New System.Drawing.Point(5, 416)
        Me.grpServoPositionMode.Name = "grpServoPositionMode"
        Me.grpServoPositionMode.Size = New System.Drawing.Size(114, 28)
        Me.grpServoPositionMode.TabIndex = 602
        Me.grpServoPositionMode.TabStop = False
        '
        'rboServoStorePosition
        '
        Me.rboServoStorePosition.AutoSize = True
        Me.rboServoStorePosition.Location = New System.Drawing.Point(62, 9)
        Me.rboServoStorePosition.Name = "rboServoStorePosition"
        Me.rboServoStorePosition.Size = New System.Drawing.Size(50, 17)
        Me.rboServoStorePosition.TabIndex = 435
        Me.rboServoStorePosition.Text = "Store"
        Me.rboServoStorePosition.UseVisualStyleBackColor = True
        '
        'rboServoRecallPosition
        '
        Me.rboServoRecallPosition.AutoSize = True
        Me.rboServoRecallPosition.Checked = True
        Me.rboServoRecallPosition.Location = New System.Drawing.Point(6, 9)
        Me.rboServoRecallPosition.Name = "rboServoRecallPosition"
        Me.rboServoRecallPosition.Size = New System.Drawing.Size(55, 17)
        Me.rboServoRecallPosition.TabIndex = 436
        Me.rboServoRecallPosition.TabStop = True
        Me.rboServoRecallPosition.Text = "Recall"
        Me.rboServoRecallPosition.UseVisualStyleBackColor = True
        '
        'txtRepeatLast
        '
        Me.txtRepeatLast.Location = New System.Drawing.Point(677, 176)
        Me.txtRepeatLast.Name = "txtRepeatLast"
        Me.txtRepeatLast.ReadOnly = True
        Me.txtRepeatLast.Size = New System.Drawing.Size(140, 20)
        Me.txtRepeatLast.TabIndex = 642
        Me.txtRepeatLast.Text = "0"
        '
        'lblRepeatLast
        '
        Me.lblRepeatLast.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblRepeatLast.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblRepeatLast.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblRepeatLast.LabelText = "Last"
        Me.lblRepeatLast.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRepeatLast.Location = New System.Drawing.Point(677, 151)
        Me.lblRepeatLast.Name = "lblRepeatLast"
        Me.lblRepeatLast.Size = New System.Drawing.Size(140, 23)
        Me.lblRepeatLast.TabIndex = 641
        '
        'txtRepeatDuration
        '
        Me.txtRepeatDuration.Location = New System.Drawing.Point(823, 175)
        Me.txtRepeatDuration.Name = "txtRepeatDuration"
        Me.txtRepeatDuration.ReadOnly = True
        Me.txtRepeatDuration.Size = New System.Drawing.Size(90, 20)
        Me.txtRepeatDuration.TabIndex = 640
        Me.txtRepeatDuration.Text = "0"
        '
        'lblRepeatDuration
        '
        Me.lblRepeatDuration.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblRepeatDuration.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblRepeatDuration.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblRepeatDuration.LabelText = "Duration [s]"
        Me.lblRepeatDuration.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRepeatDuration.Location = New System.Drawing.Point(823, 151)
        Me.lblRepeatDuration.Name = "lblRepeatDuration"
        Me.lblRepeatDuration.Size = New System.Drawing.Size(90, 23)
        Me.lblRepeatDuration.TabIndex = 639
        '
        'txtRepeatStart
        '
        Me.txtRepeatStart.Location = New System.Drawing.Point(531, 176)
        Me.txtRepeatStart.Name = "txtRepeatStart"
        Me.txtRepeatStart.ReadOnly = True
        Me.txtRepeatStart.Size = New System.Drawing.Size(140, 20)
        Me.txtRepeatStart.TabIndex = 638
        Me.txtRepeatStart.Text = "0"
        '
        'txtRepeatCount
        '
        Me.txtRepeatCount.Location = New System.Drawing.Point(476, 176)
        Me.txtRepeatCount.Name = "txtRepeatCount"
        Me.txtRepeatCount.ReadOnly = True
        Me.txtRepeatCount.Size = New System.Drawing.Size(50, 20)
        Me.txtRepeatCount.TabIndex = 637
        Me.txtRepeatCount.Text = "0"
        '
        'lblRepeatStart
        '
        Me.lblRepeatStart.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblRepeatStart.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblRepeatStart.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblRepeatStart.LabelText = "Start"
        Me.lblRepeatStart.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRepeatStart.Location = New System.Drawing.Point(531, 151)
        Me.lblRepeatStart.Name = "lblRepeatStart"
        Me.lblRepeatStart.Size = New System.Drawing.Size(140, 23)
        Me.lblRepeatStart.TabIndex = 636
        '
        'lblRepeatCount
        '
        Me.lblRepeatCount.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblRepeatCount.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblRepeatCount.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblRepeatCount.LabelText = "Count"
        Me.lblRepeatCount.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRepeatCount.Location = New System.Drawing.Point(476, 151)
        Me.lblRepeatCount.Name = "lblRepeatCount"
        Me.lblRepeatCount.Size = New System.Drawing.Size(50, 23)
        Me.lblRepeatCount.TabIndex = 635
        '
        'lblRepeatInterval
        '
        Me.lblRepeatInterval.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblRepeatInterval.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblRepeatInterval.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblRepeatInterval.LabelText = "Repeat Interval [ms] (0 = off)"
        Me.lblRepeatInterval.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRepeatInterval.Location = New System.Drawing.Point(314, 151)
        Me.lblRepeatInterval.Name = "lblRepeatInterval"
        Me.lblRepeatInterval.Size = New System.Drawing.Size(156, 23)
        Me.lblRepeatInterval.TabIndex = 634
        '
        'numRepeatInterval
        '
        Me.numRepeatInterval.Location = New System.Drawing.Point(314, 176)
        Me.numRepeatInterval.Maximum = New Decimal(New Integer() {1000000000, 0, 0, 0})
        Me.numRepeatInterval.Name = "numRepeatInterval"
        Me.numRepeatInterval.Size = New System.Drawing.Size(156, 20)
        Me.numRepeatInterval.TabIndex = 633
        '
        'lblCommand
        '
        Me.lblCommand.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblCommand.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblCommand.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblCommand.LabelText = "Command (enter to send)"
        Me.lblCommand.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCommand.Location = New System.Drawing.Point(128, 151)
        Me.lblCommand.Name = "lblCommand"
        Me.lblCommand.Size = New System.Drawing.Size(180, 23)
        Me.lblCommand.TabIndex = 632
        '
        'txtCommand
        '
        Me.txtCommand.Location = New System.Drawing.Point(128, 176)
        Me.txtCommand.Name = "txtCommand"
        Me.txtCommand.Size = New System.Drawing.Size(180, 20)
        Me.txtCommand.TabIndex = 631
        Me.txtCommand.Text = "V?"
        '
        'cboConnectionMethod
        '
        Me.cboConnectionMethod.FormattingEnabled = True
        Me.cboConnectionMethod.Items.AddRange(New Object() {"ISIS_0", "USB Device 0", "USB Device 1", "USB Device 2", "USB Device 3", "USB Device 4", "USB Device 5", "USB Device 6", "USB Device 7"})
        Me.cboConnectionMethod.Location = New System.Drawing.Point(4, 176)
        Me.cboConnectionMethod.Name = "cboConnectionMethod"
        Me.cboConnectionMethod.Size = New System.Drawing.Size(120, 21)
        Me.cboConnectionMethod.TabIndex = 630
        '
        'btnDeviceConnection
        '
        Me.btnDeviceConnection.ButtonFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDeviceConnection.ButtonGradientColor1 = System.Drawing.Color.WhiteSmoke
        Me.btnDeviceConnection.ButtonGradientColor2 = System.Drawing.Color.LightGray
        Me.btnDeviceConnection.ButtonImage = Nothing
        Me.btnDeviceConnection.ButtonImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDeviceConnection.ButtonState = dragonGB.dragonGB.States.Normal
        Me.btnDeviceConnection.ButtonStateLock = False
        Me.btnDeviceConnection.ButtonText = "Connect"
        Me.btnDeviceConnection.ButtonTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDeviceConnection.Location = New System.Drawing.Point(4, 151)
        Me.btnDeviceConnection.Name = "btnDeviceConnection"
        Me.btnDeviceConnection.Size = New System.Drawing.Size(120, 24)
        Me.btnDeviceConnection.TabIndex = 629
        '
        'lblStatus
        '
        Me.lblStatus.LabelFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblStatus.LabelGradientColor1 = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.lblStatus.LabelGradientColor2 = System.Drawing.Color.White
        Me.lblStatus.LabelText = "Status"
        Me.lblStatus.LabelTextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStatus.Location = New System.Drawing.Point(4, 3)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(909, 24)
        Me.lblStatus.TabIndex = 628
        '
        'lstStatus
        '
        Me.lstStatus.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstStatus.ItemHeight = 14
        Me.lstStatus.Location = New System.Drawing.Point(4, 28)
        Me.lstStatus.Name = "lstStatus"
        Me.lstStatus.Size = New System.Drawing.Size(909, 116)
        Me.lstStatus.TabIndex = 627
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(917, 707)
        Me.Controls.Add(Me.txtRepeatLast)
        Me.Controls.Add(Me.lblRepeatLast)
        Me.Controls.Add(Me.txtRepeatDuration)
        Me.Controls.Add(Me.lblRepeatDuration)
        Me.Controls.Add(Me.txtRepeatStart)
        Me.Controls.Add(Me.txtRepeatCount)
        Me.Controls.Add(Me.lblRepeatStart)
        Me.Controls.Add(Me.lblRepeatCount)
        Me.Controls.Add(Me.lblRepeatInterval)
        Me.Controls.Add(Me.numRepeatInterval)
        Me.Controls.Add(Me.lblCommand)
        Me.Controls.Add(Me.txtCommand)
        Me.Controls.Add(Me.cboConnectionMethod)
        Me.Controls.Add(Me.btnDeviceConnection)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lstStatus)
        Me.Controls.Add(Me.grpServoControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Text = "frmMain"
        Me.grpServoControl.ResumeLayout(False)
        Me.grpServoControl.PerformLayout()
        Me.grpServoSelect.ResumeLayout(False)
        Me.grpServoSelect.PerformLayout()
        Me.grpServoPositionMode.ResumeLayout(False)
        Me.grpServoPositionMode.PerformLayout()
        CType(Me.numRepeatInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
