<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label3 = New System.Windows.Forms.Label
        Me.FreqModeLabel = New System.Windows.Forms.Label
        Me.FreqTrackBar = New System.Windows.Forms.TrackBar
        Me.reg0_3 = New System.Windows.Forms.TextBox
        Me.reg0_2 = New System.Windows.Forms.TextBox
        Me.reg0_1 = New System.Windows.Forms.TextBox
        Me.reg0_0 = New System.Windows.Forms.TextBox
        Me.reg1_0 = New System.Windows.Forms.TextBox
        Me.reg1_1 = New System.Windows.Forms.TextBox
        Me.reg1_2 = New System.Windows.Forms.TextBox
        Me.reg1_3 = New System.Windows.Forms.TextBox
        Me.reg2_0 = New System.Windows.Forms.TextBox
        Me.reg2_1 = New System.Windows.Forms.TextBox
        Me.reg2_2 = New System.Windows.Forms.TextBox
        Me.reg2_3 = New System.Windows.Forms.TextBox
        Me.reg3_0 = New System.Windows.Forms.TextBox
        Me.reg3_1 = New System.Windows.Forms.TextBox
        Me.reg3_2 = New System.Windows.Forms.TextBox
        Me.reg3_3 = New System.Windows.Forms.TextBox
        Me.reg4_0 = New System.Windows.Forms.TextBox
        Me.reg4_1 = New System.Windows.Forms.TextBox
        Me.reg4_2 = New System.Windows.Forms.TextBox
        Me.reg4_3 = New System.Windows.Forms.TextBox
        Me.reg5_0 = New System.Windows.Forms.TextBox
        Me.reg5_1 = New System.Windows.Forms.TextBox
        Me.reg5_2 = New System.Windows.Forms.TextBox
        Me.reg5_3 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.SerialPort = New System.IO.Ports.SerialPort(Me.components)
        Me.OutputLabel = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.DSANumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.timeDelayLabel = New System.Windows.Forms.Label
        Me.timeDelaySpinner = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label8 = New System.Windows.Forms.Label
        Me.freqOffsetSpinner = New System.Windows.Forms.NumericUpDown
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.freqStartLabel = New System.Windows.Forms.Label
        Me.freqStopLabel = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.freqStartSpinner = New System.Windows.Forms.NumericUpDown
        Me.freqStopSpinner = New System.Windows.Forms.NumericUpDown
        Me.FreqOffsetLabel = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.freqCurrentSpinner = New System.Windows.Forms.NumericUpDown
        Me.Label26 = New System.Windows.Forms.Label
        Me.Button29 = New System.Windows.Forms.Button
        Me.Write_Serial_TextBox = New System.Windows.Forms.TextBox
        Me.Read_Serial_TextBox = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.powerFromSpinner = New System.Windows.Forms.NumericUpDown
        Me.powerToSpinner = New System.Windows.Forms.NumericUpDown
        Me.Power_Sweep2Button = New System.Windows.Forms.Button
        Me.Power_Level2Button = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.powerToBtn = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.userStepBtn = New System.Windows.Forms.Button
        Me.hoppingBtn = New System.Windows.Forms.Button
        Me.sinPointBtn = New System.Windows.Forms.Button
        Me.SweepStartBtn = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.PowerOffBtn = New System.Windows.Forms.Button
        Me.PowerOnBtn = New System.Windows.Forms.Button
        Me.powerFromBtn = New System.Windows.Forms.Button
        Me.Step_001Button = New System.Windows.Forms.Button
        Me.Step_005Button = New System.Windows.Forms.Button
        Me.Step_010Button = New System.Windows.Forms.Button
        Me.Step_050Button = New System.Windows.Forms.Button
        Me.Step_100Button = New System.Windows.Forms.Button
        Me.conSweepBtn = New System.Windows.Forms.Button
        Me.sinSweepBtn = New System.Windows.Forms.Button
        Me.Step_User2Button = New System.Windows.Forms.Button
        Me.Step_Point2Button = New System.Windows.Forms.Button
        Me.userStepSpinner = New System.Windows.Forms.NumericUpDown
        Me.userPointBtn = New System.Windows.Forms.Button
        Me.userPointSpinner = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.modelLabel = New System.Windows.Forms.Label
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.FreqModePicture = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.powerCurrentSpinner = New System.Windows.Forms.NumericUpDown
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.serialLabel = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.VersionLinkLabel = New System.Windows.Forms.LinkLabel
        Me.USBComboBox = New System.Windows.Forms.ComboBox
        CType(Me.FreqTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSANumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.timeDelaySpinner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.freqOffsetSpinner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.freqStartSpinner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.freqStopSpinner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.freqCurrentSpinner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.powerFromSpinner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.powerToSpinner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.userStepSpinner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.userPointSpinner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FreqModePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.powerCurrentSpinner, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(278, 143)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 18)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Step Size"
        '
        'FreqModeLabel
        '
        Me.FreqModeLabel.AutoSize = True
        Me.FreqModeLabel.BackColor = System.Drawing.Color.Black
        Me.FreqModeLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FreqModeLabel.ForeColor = System.Drawing.Color.White
        Me.FreqModeLabel.Location = New System.Drawing.Point(147, 10)
        Me.FreqModeLabel.Name = "FreqModeLabel"
        Me.FreqModeLabel.Size = New System.Drawing.Size(81, 18)
        Me.FreqModeLabel.TabIndex = 0
        Me.FreqModeLabel.Text = "FreqMode"
        '
        'FreqTrackBar
        '
        Me.FreqTrackBar.AutoSize = False
        Me.FreqTrackBar.BackColor = System.Drawing.Color.Black
        Me.FreqTrackBar.LargeChange = 500
        Me.FreqTrackBar.Location = New System.Drawing.Point(149, 346)
        Me.FreqTrackBar.Margin = New System.Windows.Forms.Padding(0)
        Me.FreqTrackBar.Maximum = 440000
        Me.FreqTrackBar.Minimum = 3450
        Me.FreqTrackBar.Name = "FreqTrackBar"
        Me.FreqTrackBar.Size = New System.Drawing.Size(376, 41)
        Me.FreqTrackBar.SmallChange = 100
        Me.FreqTrackBar.TabIndex = 53
        Me.FreqTrackBar.TabStop = False
        Me.FreqTrackBar.TickFrequency = 43655
        Me.FreqTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.FreqTrackBar.Value = 3450
        '
        'reg0_3
        '
        Me.reg0_3.Enabled = False
        Me.reg0_3.Location = New System.Drawing.Point(868, 280)
        Me.reg0_3.Name = "reg0_3"
        Me.reg0_3.Size = New System.Drawing.Size(100, 22)
        Me.reg0_3.TabIndex = 0
        Me.reg0_3.TabStop = False
        '
        'reg0_2
        '
        Me.reg0_2.Enabled = False
        Me.reg0_2.Location = New System.Drawing.Point(868, 303)
        Me.reg0_2.Name = "reg0_2"
        Me.reg0_2.Size = New System.Drawing.Size(100, 22)
        Me.reg0_2.TabIndex = 0
        Me.reg0_2.TabStop = False
        '
        'reg0_1
        '
        Me.reg0_1.Enabled = False
        Me.reg0_1.Location = New System.Drawing.Point(868, 326)
        Me.reg0_1.Name = "reg0_1"
        Me.reg0_1.Size = New System.Drawing.Size(100, 22)
        Me.reg0_1.TabIndex = 0
        Me.reg0_1.TabStop = False
        '
        'reg0_0
        '
        Me.reg0_0.Enabled = False
        Me.reg0_0.Location = New System.Drawing.Point(868, 349)
        Me.reg0_0.Name = "reg0_0"
        Me.reg0_0.Size = New System.Drawing.Size(100, 22)
        Me.reg0_0.TabIndex = 0
        Me.reg0_0.TabStop = False
        '
        'reg1_0
        '
        Me.reg1_0.Enabled = False
        Me.reg1_0.Location = New System.Drawing.Point(868, 255)
        Me.reg1_0.Name = "reg1_0"
        Me.reg1_0.Size = New System.Drawing.Size(100, 22)
        Me.reg1_0.TabIndex = 0
        Me.reg1_0.TabStop = False
        '
        'reg1_1
        '
        Me.reg1_1.Enabled = False
        Me.reg1_1.Location = New System.Drawing.Point(868, 232)
        Me.reg1_1.Name = "reg1_1"
        Me.reg1_1.Size = New System.Drawing.Size(100, 22)
        Me.reg1_1.TabIndex = 0
        Me.reg1_1.TabStop = False
        '
        'reg1_2
        '
        Me.reg1_2.Enabled = False
        Me.reg1_2.Location = New System.Drawing.Point(868, 209)
        Me.reg1_2.Name = "reg1_2"
        Me.reg1_2.Size = New System.Drawing.Size(100, 22)
        Me.reg1_2.TabIndex = 0
        Me.reg1_2.TabStop = False
        '
        'reg1_3
        '
        Me.reg1_3.Enabled = False
        Me.reg1_3.Location = New System.Drawing.Point(868, 186)
        Me.reg1_3.Name = "reg1_3"
        Me.reg1_3.Size = New System.Drawing.Size(100, 22)
        Me.reg1_3.TabIndex = 0
        Me.reg1_3.TabStop = False
        '
        'reg2_0
        '
        Me.reg2_0.Enabled = False
        Me.reg2_0.Location = New System.Drawing.Point(868, 161)
        Me.reg2_0.Name = "reg2_0"
        Me.reg2_0.Size = New System.Drawing.Size(100, 22)
        Me.reg2_0.TabIndex = 0
        Me.reg2_0.TabStop = False
        '
        'reg2_1
        '
        Me.reg2_1.Enabled = False
        Me.reg2_1.Location = New System.Drawing.Point(868, 138)
        Me.reg2_1.Name = "reg2_1"
        Me.reg2_1.Size = New System.Drawing.Size(100, 22)
        Me.reg2_1.TabIndex = 0
        Me.reg2_1.TabStop = False
        '
        'reg2_2
        '
        Me.reg2_2.Enabled = False
        Me.reg2_2.Location = New System.Drawing.Point(868, 115)
        Me.reg2_2.Name = "reg2_2"
        Me.reg2_2.Size = New System.Drawing.Size(100, 22)
        Me.reg2_2.TabIndex = 0
        Me.reg2_2.TabStop = False
        '
        'reg2_3
        '
        Me.reg2_3.Enabled = False
        Me.reg2_3.Location = New System.Drawing.Point(868, 92)
        Me.reg2_3.Name = "reg2_3"
        Me.reg2_3.Size = New System.Drawing.Size(100, 22)
        Me.reg2_3.TabIndex = 0
        Me.reg2_3.TabStop = False
        '
        'reg3_0
        '
        Me.reg3_0.Enabled = False
        Me.reg3_0.Location = New System.Drawing.Point(762, 349)
        Me.reg3_0.Name = "reg3_0"
        Me.reg3_0.Size = New System.Drawing.Size(100, 22)
        Me.reg3_0.TabIndex = 0
        Me.reg3_0.TabStop = False
        '
        'reg3_1
        '
        Me.reg3_1.Enabled = False
        Me.reg3_1.Location = New System.Drawing.Point(762, 326)
        Me.reg3_1.Name = "reg3_1"
        Me.reg3_1.Size = New System.Drawing.Size(100, 22)
        Me.reg3_1.TabIndex = 0
        Me.reg3_1.TabStop = False
        '
        'reg3_2
        '
        Me.reg3_2.Enabled = False
        Me.reg3_2.Location = New System.Drawing.Point(762, 303)
        Me.reg3_2.Name = "reg3_2"
        Me.reg3_2.Size = New System.Drawing.Size(100, 22)
        Me.reg3_2.TabIndex = 0
        Me.reg3_2.TabStop = False
        '
        'reg3_3
        '
        Me.reg3_3.Enabled = False
        Me.reg3_3.Location = New System.Drawing.Point(762, 280)
        Me.reg3_3.Name = "reg3_3"
        Me.reg3_3.Size = New System.Drawing.Size(100, 22)
        Me.reg3_3.TabIndex = 0
        Me.reg3_3.TabStop = False
        '
        'reg4_0
        '
        Me.reg4_0.Enabled = False
        Me.reg4_0.Location = New System.Drawing.Point(762, 255)
        Me.reg4_0.Name = "reg4_0"
        Me.reg4_0.Size = New System.Drawing.Size(100, 22)
        Me.reg4_0.TabIndex = 0
        Me.reg4_0.TabStop = False
        '
        'reg4_1
        '
        Me.reg4_1.Enabled = False
        Me.reg4_1.Location = New System.Drawing.Point(762, 232)
        Me.reg4_1.Name = "reg4_1"
        Me.reg4_1.Size = New System.Drawing.Size(100, 22)
        Me.reg4_1.TabIndex = 0
        Me.reg4_1.TabStop = False
        '
        'reg4_2
        '
        Me.reg4_2.Enabled = False
        Me.reg4_2.Location = New System.Drawing.Point(762, 209)
        Me.reg4_2.Name = "reg4_2"
        Me.reg4_2.Size = New System.Drawing.Size(100, 22)
        Me.reg4_2.TabIndex = 0
        Me.reg4_2.TabStop = False
        '
        'reg4_3
        '
        Me.reg4_3.Enabled = False
        Me.reg4_3.Location = New System.Drawing.Point(762, 186)
        Me.reg4_3.Name = "reg4_3"
        Me.reg4_3.Size = New System.Drawing.Size(100, 22)
        Me.reg4_3.TabIndex = 0
        Me.reg4_3.TabStop = False
        '
        'reg5_0
        '
        Me.reg5_0.Enabled = False
        Me.reg5_0.Location = New System.Drawing.Point(762, 161)
        Me.reg5_0.Name = "reg5_0"
        Me.reg5_0.Size = New System.Drawing.Size(100, 22)
        Me.reg5_0.TabIndex = 0
        Me.reg5_0.TabStop = False
        '
        'reg5_1
        '
        Me.reg5_1.Enabled = False
        Me.reg5_1.Location = New System.Drawing.Point(762, 138)
        Me.reg5_1.Name = "reg5_1"
        Me.reg5_1.Size = New System.Drawing.Size(100, 22)
        Me.reg5_1.TabIndex = 0
        Me.reg5_1.TabStop = False
        '
        'reg5_2
        '
        Me.reg5_2.Enabled = False
        Me.reg5_2.Location = New System.Drawing.Point(762, 115)
        Me.reg5_2.Name = "reg5_2"
        Me.reg5_2.Size = New System.Drawing.Size(100, 22)
        Me.reg5_2.TabIndex = 0
        Me.reg5_2.TabStop = False
        '
        'reg5_3
        '
        Me.reg5_3.Enabled = False
        Me.reg5_3.Location = New System.Drawing.Point(762, 92)
        Me.reg5_3.Name = "reg5_3"
        Me.reg5_3.Size = New System.Drawing.Size(100, 22)
        Me.reg5_3.TabIndex = 0
        Me.reg5_3.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(977, 92)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(69, 22)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "34.50"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(629, 327)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(127, 22)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.TabStop = False
        '
        'SerialPort
        '
        Me.SerialPort.BaudRate = 115200
        '
        'OutputLabel
        '
        Me.OutputLabel.AutoSize = True
        Me.OutputLabel.BackColor = System.Drawing.Color.Black
        Me.OutputLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputLabel.ForeColor = System.Drawing.Color.White
        Me.OutputLabel.Location = New System.Drawing.Point(5, 10)
        Me.OutputLabel.Name = "OutputLabel"
        Me.OutputLabel.Size = New System.Drawing.Size(114, 18)
        Me.OutputLabel.TabIndex = 0
        Me.OutputLabel.Text = "Output Control"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(278, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Power Sweep"
        '
        'DSANumericUpDown
        '
        Me.DSANumericUpDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DSANumericUpDown.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DSANumericUpDown.Enabled = False
        Me.DSANumericUpDown.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DSANumericUpDown.Location = New System.Drawing.Point(1052, 92)
        Me.DSANumericUpDown.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.DSANumericUpDown.Name = "DSANumericUpDown"
        Me.DSANumericUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DSANumericUpDown.Size = New System.Drawing.Size(52, 21)
        Me.DSANumericUpDown.TabIndex = 0
        Me.DSANumericUpDown.TabStop = False
        Me.DSANumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'timeDelayLabel
        '
        Me.timeDelayLabel.AutoSize = True
        Me.timeDelayLabel.BackColor = System.Drawing.Color.Black
        Me.timeDelayLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeDelayLabel.ForeColor = System.Drawing.Color.White
        Me.timeDelayLabel.Location = New System.Drawing.Point(7, 127)
        Me.timeDelayLabel.Name = "timeDelayLabel"
        Me.timeDelayLabel.Size = New System.Drawing.Size(86, 18)
        Me.timeDelayLabel.TabIndex = 0
        Me.timeDelayLabel.Text = "Time Dwell"
        '
        'timeDelaySpinner
        '
        Me.timeDelaySpinner.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.timeDelaySpinner.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.timeDelaySpinner.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.timeDelaySpinner.Location = New System.Drawing.Point(18, 176)
        Me.timeDelaySpinner.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.timeDelaySpinner.Name = "timeDelaySpinner"
        Me.timeDelaySpinner.Size = New System.Drawing.Size(110, 18)
        Me.timeDelaySpinner.TabIndex = 13
        Me.timeDelaySpinner.TabStop = False
        Me.timeDelaySpinner.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.timeDelaySpinner.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Black
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(357, 145)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 15)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "(MHz)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Black
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(104, 143)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(34, 16)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "(ms)"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(629, 304)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(127, 22)
        Me.TextBox3.TabIndex = 0
        Me.TextBox3.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(629, 281)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(127, 22)
        Me.TextBox4.TabIndex = 0
        Me.TextBox4.TabStop = False
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(629, 258)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(127, 22)
        Me.TextBox5.TabIndex = 0
        Me.TextBox5.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Black
        Me.Label15.Font = New System.Drawing.Font("新細明體", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(400, 311)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(9, 11)
        Me.Label15.TabIndex = 195
        Me.Label15.Text = " "
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(17, 281)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 18)
        Me.Label8.TabIndex = 200
        '
        'freqOffsetSpinner
        '
        Me.freqOffsetSpinner.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.freqOffsetSpinner.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.freqOffsetSpinner.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.freqOffsetSpinner.Location = New System.Drawing.Point(18, 258)
        Me.freqOffsetSpinner.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.freqOffsetSpinner.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.freqOffsetSpinner.Name = "freqOffsetSpinner"
        Me.freqOffsetSpinner.Size = New System.Drawing.Size(110, 18)
        Me.freqOffsetSpinner.TabIndex = 14
        Me.freqOffsetSpinner.TabStop = False
        Me.freqOffsetSpinner.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Black
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(88, 228)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(50, 15)
        Me.Label18.TabIndex = 214
        Me.Label18.Text = "(10kHz)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(3, 299)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 16)
        Me.Label2.TabIndex = 216
        Me.Label2.Text = "USB Port :"
        '
        'freqStartLabel
        '
        Me.freqStartLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.freqStartLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.freqStartLabel.ForeColor = System.Drawing.Color.White
        Me.freqStartLabel.Location = New System.Drawing.Point(57, 375)
        Me.freqStartLabel.Name = "freqStartLabel"
        Me.freqStartLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.freqStartLabel.Size = New System.Drawing.Size(81, 16)
        Me.freqStartLabel.TabIndex = 218
        Me.freqStartLabel.Text = "---"
        Me.freqStartLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'freqStopLabel
        '
        Me.freqStopLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.freqStopLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.freqStopLabel.ForeColor = System.Drawing.Color.White
        Me.freqStopLabel.Location = New System.Drawing.Point(44, 397)
        Me.freqStopLabel.Name = "freqStopLabel"
        Me.freqStopLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.freqStopLabel.Size = New System.Drawing.Size(94, 16)
        Me.freqStopLabel.TabIndex = 219
        Me.freqStopLabel.Text = "---"
        Me.freqStopLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(3, 375)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(44, 16)
        Me.Label20.TabIndex = 220
        Me.Label20.Text = "Start :"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(3, 397)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(43, 16)
        Me.Label21.TabIndex = 221
        Me.Label21.Text = "Stop :"
        '
        'freqStartSpinner
        '
        Me.freqStartSpinner.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.freqStartSpinner.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.freqStartSpinner.DecimalPlaces = 2
        Me.freqStartSpinner.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.freqStartSpinner.ForeColor = System.Drawing.Color.White
        Me.freqStartSpinner.Location = New System.Drawing.Point(163, 296)
        Me.freqStartSpinner.Maximum = New Decimal(New Integer() {440000, 0, 0, 131072})
        Me.freqStartSpinner.Minimum = New Decimal(New Integer() {3450, 0, 0, 131072})
        Me.freqStartSpinner.Name = "freqStartSpinner"
        Me.freqStartSpinner.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.freqStartSpinner.Size = New System.Drawing.Size(95, 25)
        Me.freqStartSpinner.TabIndex = 51
        Me.freqStartSpinner.TabStop = False
        Me.freqStartSpinner.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.freqStartSpinner.Value = New Decimal(New Integer() {3450, 0, 0, 131072})
        '
        'freqStopSpinner
        '
        Me.freqStopSpinner.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.freqStopSpinner.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.freqStopSpinner.DecimalPlaces = 2
        Me.freqStopSpinner.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.freqStopSpinner.ForeColor = System.Drawing.Color.White
        Me.freqStopSpinner.Location = New System.Drawing.Point(421, 296)
        Me.freqStopSpinner.Maximum = New Decimal(New Integer() {440000, 0, 0, 131072})
        Me.freqStopSpinner.Minimum = New Decimal(New Integer() {3450, 0, 0, 131072})
        Me.freqStopSpinner.Name = "freqStopSpinner"
        Me.freqStopSpinner.Size = New System.Drawing.Size(95, 25)
        Me.freqStopSpinner.TabIndex = 52
        Me.freqStopSpinner.TabStop = False
        Me.freqStopSpinner.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.freqStopSpinner.Value = New Decimal(New Integer() {440000, 0, 0, 131072})
        '
        'FreqOffsetLabel
        '
        Me.FreqOffsetLabel.AutoSize = True
        Me.FreqOffsetLabel.BackColor = System.Drawing.Color.Black
        Me.FreqOffsetLabel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FreqOffsetLabel.ForeColor = System.Drawing.Color.White
        Me.FreqOffsetLabel.Location = New System.Drawing.Point(7, 212)
        Me.FreqOffsetLabel.Name = "FreqOffsetLabel"
        Me.FreqOffsetLabel.Size = New System.Drawing.Size(85, 18)
        Me.FreqOffsetLabel.TabIndex = 230
        Me.FreqOffsetLabel.Text = "FreqOffset"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Black
        Me.Label22.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(163, 257)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(88, 18)
        Me.Label22.TabIndex = 234
        Me.Label22.Text = "Start (MHz)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Black
        Me.Label23.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(283, 257)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(109, 18)
        Me.Label23.TabIndex = 235
        Me.Label23.Text = "Current (MHz)"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Black
        Me.Label24.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(424, 257)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(87, 18)
        Me.Label24.TabIndex = 236
        Me.Label24.Text = "Stop (MHz)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(368, 306)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 16)
        Me.Label10.TabIndex = 241
        Me.Label10.Text = "   "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(367, 296)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 16)
        Me.Label7.TabIndex = 240
        Me.Label7.Text = "   "
        '
        'freqCurrentSpinner
        '
        Me.freqCurrentSpinner.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.freqCurrentSpinner.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.freqCurrentSpinner.DecimalPlaces = 2
        Me.freqCurrentSpinner.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.freqCurrentSpinner.ForeColor = System.Drawing.Color.White
        Me.freqCurrentSpinner.InterceptArrowKeys = False
        Me.freqCurrentSpinner.Location = New System.Drawing.Point(301, 297)
        Me.freqCurrentSpinner.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.freqCurrentSpinner.Name = "freqCurrentSpinner"
        Me.freqCurrentSpinner.ReadOnly = True
        Me.freqCurrentSpinner.Size = New System.Drawing.Size(85, 25)
        Me.freqCurrentSpinner.TabIndex = 239
        Me.freqCurrentSpinner.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.freqCurrentSpinner.Value = New Decimal(New Integer() {345, 0, 0, 65536})
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Black
        Me.Label26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(629, 10)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(115, 19)
        Me.Label26.TabIndex = 245
        Me.Label26.Text = "Serail number"
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Black
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.Enabled = False
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button29.Location = New System.Drawing.Point(628, 0)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(130, 394)
        Me.Button29.TabIndex = 244
        Me.Button29.Text = "Button29"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Write_Serial_TextBox
        '
        Me.Write_Serial_TextBox.BackColor = System.Drawing.Color.Black
        Me.Write_Serial_TextBox.ForeColor = System.Drawing.Color.White
        Me.Write_Serial_TextBox.Location = New System.Drawing.Point(629, 80)
        Me.Write_Serial_TextBox.Name = "Write_Serial_TextBox"
        Me.Write_Serial_TextBox.Size = New System.Drawing.Size(127, 22)
        Me.Write_Serial_TextBox.TabIndex = 0
        Me.Write_Serial_TextBox.TabStop = False
        Me.Write_Serial_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Read_Serial_TextBox
        '
        Me.Read_Serial_TextBox.BackColor = System.Drawing.Color.Black
        Me.Read_Serial_TextBox.Enabled = False
        Me.Read_Serial_TextBox.ForeColor = System.Drawing.Color.White
        Me.Read_Serial_TextBox.Location = New System.Drawing.Point(629, 143)
        Me.Read_Serial_TextBox.Name = "Read_Serial_TextBox"
        Me.Read_Serial_TextBox.Size = New System.Drawing.Size(127, 22)
        Me.Read_Serial_TextBox.TabIndex = 0
        Me.Read_Serial_TextBox.TabStop = False
        Me.Read_Serial_TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Black
        Me.Label27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(629, 215)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(113, 19)
        Me.Label27.TabIndex = 252
        Me.Label27.Text = "Prod. number"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(629, 237)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(127, 20)
        Me.ComboBox1.TabIndex = 253
        Me.ComboBox1.TabStop = False
        '
        'powerFromSpinner
        '
        Me.powerFromSpinner.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.powerFromSpinner.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.powerFromSpinner.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.powerFromSpinner.Location = New System.Drawing.Point(418, 32)
        Me.powerFromSpinner.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.powerFromSpinner.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.powerFromSpinner.Name = "powerFromSpinner"
        Me.powerFromSpinner.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.powerFromSpinner.Size = New System.Drawing.Size(100, 18)
        Me.powerFromSpinner.TabIndex = 43
        Me.powerFromSpinner.TabStop = False
        Me.powerFromSpinner.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'powerToSpinner
        '
        Me.powerToSpinner.BackColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.powerToSpinner.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.powerToSpinner.Enabled = False
        Me.powerToSpinner.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.powerToSpinner.Location = New System.Drawing.Point(419, 110)
        Me.powerToSpinner.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.powerToSpinner.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.powerToSpinner.Name = "powerToSpinner"
        Me.powerToSpinner.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.powerToSpinner.Size = New System.Drawing.Size(100, 18)
        Me.powerToSpinner.TabIndex = 44
        Me.powerToSpinner.TabStop = False
        Me.powerToSpinner.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Power_Sweep2Button
        '
        Me.Power_Sweep2Button.BackgroundImage = My.Resources.Resources.button1
        Me.Power_Sweep2Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Power_Sweep2Button.Enabled = False
        Me.Power_Sweep2Button.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Power_Sweep2Button.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Power_Sweep2Button.Location = New System.Drawing.Point(405, 100)
        Me.Power_Sweep2Button.Name = "Power_Sweep2Button"
        Me.Power_Sweep2Button.Size = New System.Drawing.Size(125, 36)
        Me.Power_Sweep2Button.TabIndex = 255
        Me.Power_Sweep2Button.UseVisualStyleBackColor = True
        '
        'Power_Level2Button
        '
        Me.Power_Level2Button.BackgroundImage = My.Resources.Resources.button31
        Me.Power_Level2Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Power_Level2Button.Enabled = False
        Me.Power_Level2Button.FlatAppearance.BorderSize = 0
        Me.Power_Level2Button.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Power_Level2Button.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Power_Level2Button.Location = New System.Drawing.Point(405, 24)
        Me.Power_Level2Button.Margin = New System.Windows.Forms.Padding(0)
        Me.Power_Level2Button.Name = "Power_Level2Button"
        Me.Power_Level2Button.Size = New System.Drawing.Size(125, 36)
        Me.Power_Level2Button.TabIndex = 254
        Me.Power_Level2Button.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Silver
        Me.Button33.BackgroundImage = My.Resources.Resources.button3
        Me.Button33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button33.Location = New System.Drawing.Point(629, 165)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(127, 42)
        Me.Button33.TabIndex = 0
        Me.Button33.TabStop = False
        Me.Button33.Text = "Reset"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Silver
        Me.Button32.BackgroundImage = My.Resources.Resources.button3
        Me.Button32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button32.Enabled = False
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button32.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button32.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button32.Location = New System.Drawing.Point(977, 328)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(127, 42)
        Me.Button32.TabIndex = 0
        Me.Button32.TabStop = False
        Me.Button32.Text = "Update"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Silver
        Me.Button31.BackgroundImage = My.Resources.Resources.button3
        Me.Button31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button31.Location = New System.Drawing.Point(629, 102)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(127, 42)
        Me.Button31.TabIndex = 0
        Me.Button31.TabStop = False
        Me.Button31.Text = "Read"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Silver
        Me.Button30.BackgroundImage = My.Resources.Resources.button3
        Me.Button30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button30.Location = New System.Drawing.Point(629, 38)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(127, 42)
        Me.Button30.TabIndex = 0
        Me.Button30.TabStop = False
        Me.Button30.Text = "Write"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackgroundImage = My.Resources.Resources.button2
        Me.Button24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button24.Enabled = False
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button24.Location = New System.Drawing.Point(278, 287)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(118, 42)
        Me.Button24.TabIndex = 238
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.BackgroundImage = My.Resources.Resources.button2
        Me.Button25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button25.Enabled = False
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button25.Location = New System.Drawing.Point(407, 287)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(118, 42)
        Me.Button25.TabIndex = 226
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.BackgroundImage = My.Resources.Resources.button2
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button16.Enabled = False
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button16.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(150, 287)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(118, 42)
        Me.Button16.TabIndex = 222
        Me.Button16.UseVisualStyleBackColor = True
        '
        'powerToBtn
        '
        Me.powerToBtn.BackgroundImage = My.Resources.Resources.button1
        Me.powerToBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.powerToBtn.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.powerToBtn.FlatAppearance.BorderSize = 0
        Me.powerToBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.powerToBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.powerToBtn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.powerToBtn.Location = New System.Drawing.Point(277, 100)
        Me.powerToBtn.Name = "powerToBtn"
        Me.powerToBtn.Size = New System.Drawing.Size(125, 36)
        Me.powerToBtn.TabIndex = 42
        Me.powerToBtn.TabStop = False
        Me.powerToBtn.Text = "To"
        Me.powerToBtn.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.BackgroundImage = My.Resources.Resources.button31
        Me.Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button22.Enabled = False
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button22.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button22.Location = New System.Drawing.Point(1, 246)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(140, 41)
        Me.Button22.TabIndex = 207
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.BackgroundImage = My.Resources.Resources.button31
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.Enabled = False
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button12.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button12.Location = New System.Drawing.Point(1, 164)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(140, 42)
        Me.Button12.TabIndex = 188
        Me.Button12.UseVisualStyleBackColor = True
        '
        'userStepBtn
        '
        Me.userStepBtn.BackgroundImage = My.Resources.Resources.button3
        Me.userStepBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.userStepBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.userStepBtn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userStepBtn.Location = New System.Drawing.Point(277, 163)
        Me.userStepBtn.Name = "userStepBtn"
        Me.userStepBtn.Size = New System.Drawing.Size(125, 36)
        Me.userStepBtn.TabIndex = 34
        Me.userStepBtn.TabStop = False
        Me.userStepBtn.Text = "User Step"
        Me.userStepBtn.UseVisualStyleBackColor = True
        '
        'hoppingBtn
        '
        Me.hoppingBtn.BackgroundImage = My.Resources.Resources.button1
        Me.hoppingBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hoppingBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.hoppingBtn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hoppingBtn.Location = New System.Drawing.Point(144, 189)
        Me.hoppingBtn.Name = "hoppingBtn"
        Me.hoppingBtn.Size = New System.Drawing.Size(127, 48)
        Me.hoppingBtn.TabIndex = 23
        Me.hoppingBtn.TabStop = False
        Me.hoppingBtn.Text = "Hopping"
        Me.hoppingBtn.UseVisualStyleBackColor = True
        '
        'sinPointBtn
        '
        Me.sinPointBtn.BackgroundImage = My.Resources.Resources.button1
        Me.sinPointBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sinPointBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.sinPointBtn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sinPointBtn.Location = New System.Drawing.Point(144, 139)
        Me.sinPointBtn.Name = "sinPointBtn"
        Me.sinPointBtn.Size = New System.Drawing.Size(127, 48)
        Me.sinPointBtn.TabIndex = 24
        Me.sinPointBtn.TabStop = False
        Me.sinPointBtn.Text = "Single Point"
        Me.sinPointBtn.UseVisualStyleBackColor = True
        '
        'SweepStartBtn
        '
        Me.SweepStartBtn.BackgroundImage = CType(resources.GetObject("SweepStartBtn.BackgroundImage"), System.Drawing.Image)
        Me.SweepStartBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SweepStartBtn.Enabled = False
        Me.SweepStartBtn.FlatAppearance.BorderSize = 0
        Me.SweepStartBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SweepStartBtn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SweepStartBtn.Location = New System.Drawing.Point(149, 397)
        Me.SweepStartBtn.Name = "SweepStartBtn"
        Me.SweepStartBtn.Size = New System.Drawing.Size(376, 41)
        Me.SweepStartBtn.TabIndex = 54
        Me.SweepStartBtn.TabStop = False
        Me.SweepStartBtn.Text = "Start"
        Me.SweepStartBtn.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(86, Byte), Integer))
        Me.Button11.BackgroundImage = My.Resources.Resources.background3
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Enabled = False
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button11.Location = New System.Drawing.Point(142, 241)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(392, 214)
        Me.Button11.TabIndex = 0
        Me.Button11.UseVisualStyleBackColor = False
        '
        'PowerOffBtn
        '
        Me.PowerOffBtn.BackgroundImage = My.Resources.Resources.button1
        Me.PowerOffBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PowerOffBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PowerOffBtn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerOffBtn.Location = New System.Drawing.Point(1, 80)
        Me.PowerOffBtn.Name = "PowerOffBtn"
        Me.PowerOffBtn.Size = New System.Drawing.Size(140, 42)
        Me.PowerOffBtn.TabIndex = 12
        Me.PowerOffBtn.TabStop = False
        Me.PowerOffBtn.Text = "RF Power Off"
        Me.PowerOffBtn.UseVisualStyleBackColor = True
        '
        'PowerOnBtn
        '
        Me.PowerOnBtn.BackgroundImage = My.Resources.Resources.button3
        Me.PowerOnBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PowerOnBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PowerOnBtn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerOnBtn.Location = New System.Drawing.Point(1, 38)
        Me.PowerOnBtn.Name = "PowerOnBtn"
        Me.PowerOnBtn.Size = New System.Drawing.Size(140, 42)
        Me.PowerOnBtn.TabIndex = 11
        Me.PowerOnBtn.TabStop = False
        Me.PowerOnBtn.Text = "RF Power On"
        Me.PowerOnBtn.UseVisualStyleBackColor = True
        '
        'powerFromBtn
        '
        Me.powerFromBtn.BackgroundImage = My.Resources.Resources.button31
        Me.powerFromBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.powerFromBtn.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.powerFromBtn.FlatAppearance.BorderSize = 0
        Me.powerFromBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.powerFromBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.powerFromBtn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.powerFromBtn.Location = New System.Drawing.Point(277, 24)
        Me.powerFromBtn.Name = "powerFromBtn"
        Me.powerFromBtn.Size = New System.Drawing.Size(125, 36)
        Me.powerFromBtn.TabIndex = 41
        Me.powerFromBtn.TabStop = False
        Me.powerFromBtn.Text = "From"
        Me.powerFromBtn.UseVisualStyleBackColor = True
        '
        'Step_001Button
        '
        Me.Step_001Button.BackgroundImage = My.Resources.Resources.button1
        Me.Step_001Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Step_001Button.Enabled = False
        Me.Step_001Button.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Step_001Button.Location = New System.Drawing.Point(977, 244)
        Me.Step_001Button.Name = "Step_001Button"
        Me.Step_001Button.Size = New System.Drawing.Size(127, 42)
        Me.Step_001Button.TabIndex = 33
        Me.Step_001Button.TabStop = False
        Me.Step_001Button.Text = "0.01 MHz"
        Me.Step_001Button.UseVisualStyleBackColor = True
        '
        'Step_005Button
        '
        Me.Step_005Button.BackgroundImage = My.Resources.Resources.button1
        Me.Step_005Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Step_005Button.Enabled = False
        Me.Step_005Button.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Step_005Button.Location = New System.Drawing.Point(977, 160)
        Me.Step_005Button.Name = "Step_005Button"
        Me.Step_005Button.Size = New System.Drawing.Size(127, 42)
        Me.Step_005Button.TabIndex = 0
        Me.Step_005Button.TabStop = False
        Me.Step_005Button.Text = "0.05 MHz"
        Me.Step_005Button.UseVisualStyleBackColor = True
        '
        'Step_010Button
        '
        Me.Step_010Button.BackgroundImage = My.Resources.Resources.button1
        Me.Step_010Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Step_010Button.Enabled = False
        Me.Step_010Button.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Step_010Button.Location = New System.Drawing.Point(977, 202)
        Me.Step_010Button.Name = "Step_010Button"
        Me.Step_010Button.Size = New System.Drawing.Size(127, 42)
        Me.Step_010Button.TabIndex = 32
        Me.Step_010Button.TabStop = False
        Me.Step_010Button.Text = "0.1 MHz"
        Me.Step_010Button.UseVisualStyleBackColor = True
        '
        'Step_050Button
        '
        Me.Step_050Button.BackgroundImage = My.Resources.Resources.button1
        Me.Step_050Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Step_050Button.Enabled = False
        Me.Step_050Button.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Step_050Button.Location = New System.Drawing.Point(977, 118)
        Me.Step_050Button.Name = "Step_050Button"
        Me.Step_050Button.Size = New System.Drawing.Size(127, 42)
        Me.Step_050Button.TabIndex = 0
        Me.Step_050Button.TabStop = False
        Me.Step_050Button.Text = "0.5 MHz"
        Me.Step_050Button.UseVisualStyleBackColor = True
        '
        'Step_100Button
        '
        Me.Step_100Button.BackColor = System.Drawing.Color.Silver
        Me.Step_100Button.BackgroundImage = My.Resources.Resources.button3
        Me.Step_100Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Step_100Button.Enabled = False
        Me.Step_100Button.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Step_100Button.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Step_100Button.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Step_100Button.Location = New System.Drawing.Point(977, 286)
        Me.Step_100Button.Name = "Step_100Button"
        Me.Step_100Button.Size = New System.Drawing.Size(127, 42)
        Me.Step_100Button.TabIndex = 31
        Me.Step_100Button.TabStop = False
        Me.Step_100Button.Text = "1 MHz"
        Me.Step_100Button.UseVisualStyleBackColor = False
        '
        'conSweepBtn
        '
        Me.conSweepBtn.BackgroundImage = My.Resources.Resources.button31
        Me.conSweepBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.conSweepBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.conSweepBtn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.conSweepBtn.Location = New System.Drawing.Point(144, 37)
        Me.conSweepBtn.Name = "conSweepBtn"
        Me.conSweepBtn.Size = New System.Drawing.Size(127, 48)
        Me.conSweepBtn.TabIndex = 258
        Me.conSweepBtn.TabStop = False
        Me.conSweepBtn.Text = "Continuous Sweep"
        Me.conSweepBtn.UseVisualStyleBackColor = True
        '
        'sinSweepBtn
        '
        Me.sinSweepBtn.BackgroundImage = My.Resources.Resources.button1
        Me.sinSweepBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.sinSweepBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.sinSweepBtn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sinSweepBtn.Location = New System.Drawing.Point(144, 88)
        Me.sinSweepBtn.Name = "sinSweepBtn"
        Me.sinSweepBtn.Size = New System.Drawing.Size(127, 48)
        Me.sinSweepBtn.TabIndex = 259
        Me.sinSweepBtn.TabStop = False
        Me.sinSweepBtn.Text = "Single Sweep"
        Me.sinSweepBtn.UseVisualStyleBackColor = True
        '
        'Step_User2Button
        '
        Me.Step_User2Button.BackgroundImage = My.Resources.Resources.button31
        Me.Step_User2Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Step_User2Button.Enabled = False
        Me.Step_User2Button.FlatAppearance.BorderSize = 0
        Me.Step_User2Button.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Step_User2Button.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Step_User2Button.Location = New System.Drawing.Point(405, 163)
        Me.Step_User2Button.Margin = New System.Windows.Forms.Padding(0)
        Me.Step_User2Button.Name = "Step_User2Button"
        Me.Step_User2Button.Size = New System.Drawing.Size(125, 36)
        Me.Step_User2Button.TabIndex = 260
        Me.Step_User2Button.UseVisualStyleBackColor = True
        '
        'Step_Point2Button
        '
        Me.Step_Point2Button.BackgroundImage = My.Resources.Resources.button1
        Me.Step_Point2Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Step_Point2Button.Enabled = False
        Me.Step_Point2Button.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Step_Point2Button.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Step_Point2Button.Location = New System.Drawing.Point(405, 202)
        Me.Step_Point2Button.Name = "Step_Point2Button"
        Me.Step_Point2Button.Size = New System.Drawing.Size(125, 36)
        Me.Step_Point2Button.TabIndex = 261
        Me.Step_Point2Button.UseVisualStyleBackColor = True
        '
        'userStepSpinner
        '
        Me.userStepSpinner.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.userStepSpinner.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.userStepSpinner.DecimalPlaces = 2
        Me.userStepSpinner.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userStepSpinner.ForeColor = System.Drawing.Color.Black
        Me.userStepSpinner.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.userStepSpinner.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.userStepSpinner.Location = New System.Drawing.Point(417, 172)
        Me.userStepSpinner.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.userStepSpinner.Name = "userStepSpinner"
        Me.userStepSpinner.Size = New System.Drawing.Size(100, 18)
        Me.userStepSpinner.TabIndex = 262
        Me.userStepSpinner.TabStop = False
        Me.userStepSpinner.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.userStepSpinner.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'userPointBtn
        '
        Me.userPointBtn.BackgroundImage = My.Resources.Resources.button1
        Me.userPointBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.userPointBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.userPointBtn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userPointBtn.Location = New System.Drawing.Point(277, 202)
        Me.userPointBtn.Name = "userPointBtn"
        Me.userPointBtn.Size = New System.Drawing.Size(125, 36)
        Me.userPointBtn.TabIndex = 263
        Me.userPointBtn.TabStop = False
        Me.userPointBtn.Text = "Point"
        Me.userPointBtn.UseVisualStyleBackColor = True
        '
        'userPointSpinner
        '
        Me.userPointSpinner.BackColor = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.userPointSpinner.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.userPointSpinner.Enabled = False
        Me.userPointSpinner.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userPointSpinner.ForeColor = System.Drawing.Color.Black
        Me.userPointSpinner.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.userPointSpinner.Location = New System.Drawing.Point(420, 212)
        Me.userPointSpinner.Maximum = New Decimal(New Integer() {436551, 0, 0, 0})
        Me.userPointSpinner.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.userPointSpinner.Name = "userPointSpinner"
        Me.userPointSpinner.Size = New System.Drawing.Size(97, 18)
        Me.userPointSpinner.TabIndex = 264
        Me.userPointSpinner.TabStop = False
        Me.userPointSpinner.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.userPointSpinner.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(386, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 15)
        Me.Label5.TabIndex = 265
        Me.Label5.Text = "(dBm)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(3, 354)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(51, 16)
        Me.Label9.TabIndex = 266
        Me.Label9.Text = "Model :"
        '
        'modelLabel
        '
        Me.modelLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.modelLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modelLabel.ForeColor = System.Drawing.Color.White
        Me.modelLabel.Location = New System.Drawing.Point(47, 354)
        Me.modelLabel.Name = "modelLabel"
        Me.modelLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.modelLabel.Size = New System.Drawing.Size(91, 16)
        Me.modelLabel.TabIndex = 267
        Me.modelLabel.Text = "---"
        Me.modelLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.White
        Me.Button19.BackgroundImage = My.Resources.Resources.button2
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button19.Enabled = False
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button19.Location = New System.Drawing.Point(0, 289)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(141, 135)
        Me.Button19.TabIndex = 215
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Black
        Me.Button23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button23.Enabled = False
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button23.Location = New System.Drawing.Point(0, 208)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(141, 80)
        Me.Button23.TabIndex = 205
        Me.Button23.Text = "Button23"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Black
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button17.Enabled = False
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button17.Location = New System.Drawing.Point(0, 123)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(141, 84)
        Me.Button17.TabIndex = 0
        Me.Button17.Text = "Button17"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Black
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button15.Enabled = False
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button15.Location = New System.Drawing.Point(0, -1)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(141, 123)
        Me.Button15.TabIndex = 0
        Me.Button15.Text = "Button15"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'FreqModePicture
        '
        Me.FreqModePicture.BackColor = System.Drawing.Color.Black
        Me.FreqModePicture.Location = New System.Drawing.Point(143, -1)
        Me.FreqModePicture.Name = "FreqModePicture"
        Me.FreqModePicture.Size = New System.Drawing.Size(130, 241)
        Me.FreqModePicture.TabIndex = 268
        Me.FreqModePicture.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.Location = New System.Drawing.Point(275, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(260, 140)
        Me.PictureBox1.TabIndex = 270
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Black
        Me.PictureBox2.Location = New System.Drawing.Point(275, 140)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(260, 100)
        Me.PictureBox2.TabIndex = 271
        Me.PictureBox2.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.button3
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Enabled = False
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(277, 62)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(125, 36)
        Me.Button1.TabIndex = 269
        Me.Button1.TabStop = False
        Me.Button1.Text = "Current"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'powerCurrentSpinner
        '
        Me.powerCurrentSpinner.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.powerCurrentSpinner.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.powerCurrentSpinner.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.powerCurrentSpinner.InterceptArrowKeys = False
        Me.powerCurrentSpinner.Location = New System.Drawing.Point(418, 69)
        Me.powerCurrentSpinner.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.powerCurrentSpinner.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.powerCurrentSpinner.Name = "powerCurrentSpinner"
        Me.powerCurrentSpinner.ReadOnly = True
        Me.powerCurrentSpinner.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.powerCurrentSpinner.Size = New System.Drawing.Size(100, 18)
        Me.powerCurrentSpinner.TabIndex = 272
        Me.powerCurrentSpinner.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.button31
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Enabled = False
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button2.Location = New System.Drawing.Point(405, 61)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(125, 36)
        Me.Button2.TabIndex = 273
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(501, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 24)
        Me.Label4.TabIndex = 274
        Me.Label4.Text = "   "
        '
        'serialLabel
        '
        Me.serialLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.serialLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.serialLabel.ForeColor = System.Drawing.Color.White
        Me.serialLabel.Location = New System.Drawing.Point(0, 334)
        Me.serialLabel.Name = "serialLabel"
        Me.serialLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.serialLabel.Size = New System.Drawing.Size(138, 16)
        Me.serialLabel.TabIndex = 276
        Me.serialLabel.Text = "---"
        Me.serialLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(3, 318)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(34, 16)
        Me.Label11.TabIndex = 275
        Me.Label11.Text = "SN :"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.BackgroundImage = My.Resources.Resources.button2
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Enabled = False
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Location = New System.Drawing.Point(0, 425)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(140, 30)
        Me.Button3.TabIndex = 278
        Me.Button3.UseVisualStyleBackColor = False
        '
        'VersionLinkLabel
        '
        Me.VersionLinkLabel.ActiveLinkColor = System.Drawing.Color.White
        Me.VersionLinkLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.VersionLinkLabel.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VersionLinkLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.VersionLinkLabel.LinkColor = System.Drawing.Color.White
        Me.VersionLinkLabel.Location = New System.Drawing.Point(4, 431)
        Me.VersionLinkLabel.Name = "VersionLinkLabel"
        Me.VersionLinkLabel.Size = New System.Drawing.Size(130, 20)
        Me.VersionLinkLabel.TabIndex = 279
        Me.VersionLinkLabel.TabStop = True
        Me.VersionLinkLabel.Text = "Version     v1.0.1.1"
        Me.VersionLinkLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VersionLinkLabel.VisitedLinkColor = System.Drawing.Color.White
        '
        'USBComboBox
        '
        Me.USBComboBox.FormattingEnabled = True
        Me.USBComboBox.Location = New System.Drawing.Point(72, 297)
        Me.USBComboBox.Name = "USBComboBox"
        Me.USBComboBox.Size = New System.Drawing.Size(64, 20)
        Me.USBComboBox.TabIndex = 280
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(535, 456)
        Me.Controls.Add(Me.USBComboBox)
        Me.Controls.Add(Me.VersionLinkLabel)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.serialLabel)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.powerCurrentSpinner)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.modelLabel)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.userPointSpinner)
        Me.Controls.Add(Me.userPointBtn)
        Me.Controls.Add(Me.userStepSpinner)
        Me.Controls.Add(Me.Step_Point2Button)
        Me.Controls.Add(Me.Step_User2Button)
        Me.Controls.Add(Me.sinSweepBtn)
        Me.Controls.Add(Me.conSweepBtn)
        Me.Controls.Add(Me.powerToSpinner)
        Me.Controls.Add(Me.powerFromSpinner)
        Me.Controls.Add(Me.Power_Sweep2Button)
        Me.Controls.Add(Me.Power_Level2Button)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Read_Serial_TextBox)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Write_Serial_TextBox)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.freqCurrentSpinner)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.FreqOffsetLabel)
        Me.Controls.Add(Me.freqStopSpinner)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.freqStartSpinner)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.freqStopLabel)
        Me.Controls.Add(Me.freqStartLabel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.powerToBtn)
        Me.Controls.Add(Me.freqOffsetSpinner)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.timeDelaySpinner)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.timeDelayLabel)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.userStepBtn)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.reg5_0)
        Me.Controls.Add(Me.reg5_1)
        Me.Controls.Add(Me.reg5_2)
        Me.Controls.Add(Me.reg5_3)
        Me.Controls.Add(Me.reg4_0)
        Me.Controls.Add(Me.reg4_1)
        Me.Controls.Add(Me.reg4_2)
        Me.Controls.Add(Me.reg4_3)
        Me.Controls.Add(Me.reg3_0)
        Me.Controls.Add(Me.reg3_1)
        Me.Controls.Add(Me.reg3_2)
        Me.Controls.Add(Me.reg3_3)
        Me.Controls.Add(Me.reg2_0)
        Me.Controls.Add(Me.reg2_1)
        Me.Controls.Add(Me.reg2_2)
        Me.Controls.Add(Me.reg2_3)
        Me.Controls.Add(Me.reg1_0)
        Me.Controls.Add(Me.reg1_1)
        Me.Controls.Add(Me.reg1_2)
        Me.Controls.Add(Me.reg1_3)
        Me.Controls.Add(Me.reg0_0)
        Me.Controls.Add(Me.reg0_1)
        Me.Controls.Add(Me.reg0_2)
        Me.Controls.Add(Me.reg0_3)
        Me.Controls.Add(Me.hoppingBtn)
        Me.Controls.Add(Me.sinPointBtn)
        Me.Controls.Add(Me.SweepStartBtn)
        Me.Controls.Add(Me.FreqTrackBar)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.DSANumericUpDown)
        Me.Controls.Add(Me.OutputLabel)
        Me.Controls.Add(Me.PowerOffBtn)
        Me.Controls.Add(Me.PowerOnBtn)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.powerFromBtn)
        Me.Controls.Add(Me.FreqModeLabel)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Step_001Button)
        Me.Controls.Add(Me.Step_005Button)
        Me.Controls.Add(Me.Step_010Button)
        Me.Controls.Add(Me.Step_050Button)
        Me.Controls.Add(Me.Step_100Button)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.FreqModePicture)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "USG Software"
        CType(Me.FreqTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSANumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.timeDelaySpinner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.freqOffsetSpinner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.freqStartSpinner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.freqStopSpinner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.freqCurrentSpinner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.powerFromSpinner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.powerToSpinner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.userStepSpinner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.userPointSpinner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FreqModePicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.powerCurrentSpinner, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
