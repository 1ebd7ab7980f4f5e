Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents freqStopSpinner As System.Windows.Forms.NumericUpDown
    Friend WithEvents FreqOffsetLabel As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents freqCurrentSpinner As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Write_Serial_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Read_Serial_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Power_Level2Button As System.Windows.Forms.Button
    Friend WithEvents Power_Sweep2Button As System.Windows.Forms.Button
    Friend WithEvents powerFromSpinner As System.Windows.Forms.NumericUpDown
    Friend WithEvents powerToSpinner As System.Windows.Forms.NumericUpDown
    Friend WithEvents conSweepBtn As System.Windows.Forms.Button
    Friend WithEvents sinSweepBtn As System.Windows.Forms.Button
    Friend WithEvents Step_User2Button As System.Windows.Forms.Button
    Friend WithEvents Step_Point2Button As System.Windows.Forms.Button
    Friend WithEvents userStepSpinner As System.Windows.Forms.NumericUpDown
    Friend WithEvents userPointBtn As System.Windows.Forms.Button
    Friend WithEvents userPointSpinner As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents modelLabel As System.Windows.Forms.Label
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents FreqModePicture As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents powerCurrentSpinner As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents serialLabel As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents VersionLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents USBComboBox As System.Windows.Forms.ComboBox

#Region " General Settings "
    ' The state the window shows at start: RF power on, one power level ("From"), and the OEM name
    ' that picks the title.
    Dim sweepStart As Boolean
    Dim powerState As Boolean = True
    Dim dsaState As Boolean = False
    Dim oemName As String = My.Settings.OemName

    ''' <summary>
    ''' Clears the sweep flag and stops both timers so no tick handler runs against the form while
    ''' it is being closed, then stores the entered values in My.Settings.
    ''' </summary>
    Private Sub SG_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        sweepStart = False
        Timer1.Stop()
        Timer2.Stop()
        SaveConfig()

    End Sub

    Private Sub SG_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' GR-405 is tested first, so a name containing both strings gets the GR-405 title; any
        ' other name leaves the title unchanged.
        If oemName.Contains("GR-405") Then
            Me.Text = "GR-405 Software"
        ElseIf oemName.Contains("ISG-LF44") Then
            Me.Text = "ISG-LF44 Software"
        End If

        'Set the timeout block of the defined serial port to 100 miliseconds.
        SerialPort.ReadTimeout = 100
        'Set the interval of the timer to 1 second.
        Timer1.Interval = 1000
        'Start the timer.
        Timer1.Start()
        ' Timer2 keeps its existing Interval; only Timer1's is set here.
        Timer2.Start()

        ' Default register contents, one 8-character binary string per byte, four bytes (_3 to _0)
        ' per register for reg0 to reg5. They are reset on every load and are not among the values
        ' SaveConfig stores.
        reg0_3.Text = "00000000"
        reg0_2.Text = "00101100"
        reg0_1.Text = "00011001"
        reg0_0.Text = "00000000"
        reg1_3.Text = "00001000"
        reg1_2.Text = "00000000"
        reg1_1.Text = "11001110"
        reg1_0.Text = "00100001"
        reg2_3.Text = "00011000"
        reg2_2.Text = "00000000"
        reg2_1.Text = "01111110"
        reg2_0.Text = "01000010"
        reg3_3.Text = "00000000"
        reg3_2.Text = "10000000"
        reg3_1.Text = "00000000"
        reg3_0.Text = "00000011"
        reg4_3.Text = "00000000"
        reg4_2.Text = "11100001"
        reg4_1.Text = "10010110"
        reg4_0.Text = "11111100"
        reg5_3.Text = "00000000"
        reg5_2.Text = "00011000"
        reg5_1.Text = "00000000"
        reg5_0.Text = "00000101"
    End Sub
    ''' <summary>
    ''' This only assigns My.Settings; writing them to disk still needs My.Settings.Save or the
    ''' application's save-on-exit setting.
    ''' </summary>
    Private Sub SaveConfig()
        My.Settings.PowerState = powerState
        ' dsaState is stored under the RangeState key, so any reader must use that name.
        My.Settings.RangeState = dsaState
        My.Settings.StepState = frequencyStep
        ' CInt rounds half to even and throws OverflowException outside the Integer range; a value
        ' of 2.5 is stored as 2.
        My.Settings.TimeDelay = CInt(timeDelaySpinner.Value)
        My.Settings.FreqOffset = CInt(freqOffsetSpinner.Value)
        My.Settings.FreqMode = SweepMode
        My.Settings.PowerFrom = CInt(powerFromSpinner.Value)
        My.Settings.PowerTo = CInt(powerToSpinner.Value)
        ' UserStep, FreqStart and FreqStop keep the spinners' Decimal values, so their fractions
        ' are not rounded away.
        My.Settings.UserStep = userStepSpinner.Value
        My.Settings.UserPoint = CInt(userPointSpinner.Value)
        My.Settings.FreqStart = freqStartSpinner.Value
        My.Settings.FreqStop = freqStopSpinner.Value
    End Sub
    ''' <summary>
    ''' Mono's X11 driver stacks the overlapping controls in the order their windows were made, so
    ''' the panels' background buttons hide the controls on them; raising each control from the
    ''' back to the front restores the designer's order.
    ''' </summary>
    Private Sub SG_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        For i As Integer = 1 To Controls.Count
            Controls(Controls.Count - 1).BringToFront()
        Next
    End Sub
#End Region

#Region " Device "
    ''' <summary>
    ''' Sends one command line to the generator; nothing is sent while the port is closed.
    ''' </summary>
    Private Sub SendCommand(ByVal command As String)
        If SerialPort.IsOpen Then SerialPort.WriteLine(command)
    End Sub

    Private Sub USBComboBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USBComboBox.Click
        USBComboBox.Items.Clear()
        USBComboBox.Items.AddRange(System.IO.Ports.SerialPort.GetPortNames())
    End Sub

    ''' <summary>
    ''' While the port is closed and one is chosen, opens it and asks the generator who it is; the
    ''' answer is "model,serial,min MHz,max MHz". Without an answer the port is closed again and a
    ''' later tick retries.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If SerialPort.IsOpen OrElse USBComboBox.Text = "" Then Exit Sub
        Try
            SerialPort.PortName = USBComboBox.Text
            SerialPort.Open()
            SerialPort.DiscardInBuffer()
            SerialPort.WriteLine("*IDN?")
            Dim idn() As String = SerialPort.ReadLine().Trim().Split(","c)
            modelLabel.Text = idn(0)
            serialLabel.Text = idn(1)
            freqStartLabel.Text = idn(2)
            freqStopLabel.Text = idn(3)
            SweepStartBtn.Enabled = True
        Catch ex As Exception
            SerialPort.Close()
        End Try
    End Sub

    Private Sub PowerOnBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PowerOnBtn.Click
        powerState = True
        ShowSelected(PowerOnBtn, PowerOffBtn)
        SendCommand("OUTP ON")
        Label2.Focus()
    End Sub

    Private Sub PowerOffBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PowerOffBtn.Click
        powerState = False
        ShowSelected(PowerOffBtn, PowerOnBtn)
        SendCommand("OUTP OFF")
        Label2.Focus()
    End Sub
#End Region
End Class
