Option Strict Off
Option Explicit On
Imports System.Drawing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SweepMode records the selected button: 0 single frequency, 1 single sweep, 2 continuous
    ''' sweep, 3 hopping. pre_start, pre_stop and pre_step feed the point-count limits that are
    ''' rebuilt when hopping or single frequency is left.
    ''' </summary>
    Dim SweepMode As Integer = 2
    Dim pre_step, pre_start, pre_stop As Decimal
    Dim StartStop As Boolean, frequencyStep As Boolean = True
	Private Sub conSweepBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles conSweepBtn.Click
		conSweepBtn.BackgroundImage = My.Resources.button3
		conSweepBtn.Font = New System.Drawing.Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		sinSweepBtn.BackgroundImage = My.Resources.button1
		sinSweepBtn.Font = New System.Drawing.Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		hoppingBtn.BackgroundImage = My.Resources.button1
		hoppingBtn.Font = New System.Drawing.Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		sinPointBtn.BackgroundImage = My.Resources.button1
		sinPointBtn.Font = New System.Drawing.Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		' frequencyStep picks the live input: True enables the step spinner, False the point-count
		' spinner. Both selector buttons end up enabled either way.
		If frequencyStep = True Then
			userPointBtn.Enabled = True
			Step_User2Button.BackgroundImage = My.Resources.button3
			userStepSpinner.Enabled = True
			userStepSpinner.BackColor = Color.FromArgb(187, 220, 255)
			userStepBtn.BackgroundImage = My.Resources.button3
			userStepBtn.Enabled = True
		Else
			userStepBtn.Enabled = True
			userPointBtn.BackgroundImage = My.Resources.button3
			userPointBtn.Enabled = True
			Step_Point2Button.BackgroundImage = My.Resources.button3
			userPointSpinner.Enabled = True
			userPointSpinner.BackColor = Color.FromArgb(187, 220, 255)
		End If
		' The stop frequency is unlocked only while StartStop is False.
		If StartStop = False Then freqStopSpinner.Enabled = True
		' This must run before SweepMode is overwritten below, because it tests the previous mode.
		' Hopping pinned the point count to 2, and single frequency to 1, so the sweep range is
		' rebuilt here.
		If SweepMode = 3 Or SweepMode = 0 Then
			' Example: start 1, stop 11, step 0.5 gives Minimum 1, Maximum 1001 and Value 21. The
			' 0.001 lifts a quotient lying just under a whole number before Fix truncates it. A
			' pre_step of zero throws DivideByZeroException, and a Value outside Minimum..Maximum
			' throws ArgumentOutOfRangeException.
			userPointSpinner.Minimum = Fix((pre_stop - pre_start) / 100) + 1
			userPointSpinner.Maximum = Fix((pre_stop - pre_start) * 100 + 0.001) + 1
			userPointSpinner.Value = Fix((pre_stop - pre_start) / pre_step + 0.001) + 1
		End If
		SweepMode = 2
		Label2.Focus()
	End Sub
	Private Sub sinSweepBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sinSweepBtn.Click
		sinSweepBtn.BackgroundImage = My.Resources.button3
		sinSweepBtn.Font = New System.Drawing.Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		conSweepBtn.BackgroundImage = My.Resources.button1
		conSweepBtn.Font = New System.Drawing.Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		hoppingBtn.BackgroundImage = My.Resources.button1
		hoppingBtn.Font = New System.Drawing.Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		sinPointBtn.BackgroundImage = My.Resources.button1
		sinPointBtn.Font = New System.Drawing.Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		If frequencyStep = True Then
			userPointBtn.Enabled = True
			Step_User2Button.BackgroundImage = My.Resources.button3
			userStepSpinner.Enabled = True
			userStepSpinner.BackColor = Color.FromArgb(187, 220, 255)
			userStepBtn.BackgroundImage = My.Resources.button3
			userStepBtn.Enabled = True
		Else
			userStepBtn.Enabled = True
			userPointBtn.BackgroundImage = My.Resources.button3
			userPointBtn.Enabled = True
			Step_Point2Button.BackgroundImage = My.Resources.button3
			userPointSpinner.Enabled = True
			userPointSpinner.BackColor = Color.FromArgb(187, 220, 255)
		End If
		If StartStop = False Then freqStopSpinner.Enabled = True
		' Same rebuild as in conSweepBtn_Click; the two must stay identical.
		If SweepMode = 3 Or SweepMode = 0 Then
			userPointSpinner.Minimum = Fix((pre_stop - pre_start) / 100) + 1
			userPointSpinner.Maximum = Fix((pre_stop - pre_start) * 100 + 0.001) + 1
			userPointSpinner.Value = Fix((pre_stop - pre_start) / pre_step + 0.001) + 1
		End If
		SweepMode = 1
		Label2.Focus()
	End Sub
	Private Sub sinPointBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sinPointBtn.Click
		sinPointBtn.BackgroundImage = My.Resources.button3
		sinPointBtn.Font = New System.Drawing.Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		hoppingBtn.BackgroundImage = My.Resources.button1
		hoppingBtn.Font = New System.Drawing.Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		sinSweepBtn.BackgroundImage = My.Resources.button1
		sinSweepBtn.Font = New System.Drawing.Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		conSweepBtn.BackgroundImage = My.Resources.button1
		conSweepBtn.Font = New System.Drawing.Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		' Single-frequency output has no step or point count, so whichever input frequencyStep
		' made live is disabled.
		If frequencyStep = True Then
			Step_User2Button.BackgroundImage = My.Resources.button1
			userStepSpinner.Enabled = False
			userStepSpinner.BackColor = Color.FromArgb(116, 132, 135)
			userStepBtn.BackgroundImage = My.Resources.button1
			userStepBtn.Enabled = False
			userPointBtn.Enabled = False
		Else
			userPointBtn.BackgroundImage = My.Resources.button1
			userPointBtn.Enabled = False
			Step_Point2Button.BackgroundImage = My.Resources.button1
			userPointSpinner.Enabled = False
			userPointSpinner.BackColor = Color.FromArgb(116, 132, 135)
			userStepBtn.Enabled = False

		End If
		' The range in force before stop is forced to start, for the sweep buttons to rebuild.
		If SweepMode <> 0 Then
			pre_start = freqStartSpinner.Value
			pre_stop = freqStopSpinner.Value
			pre_step = userStepSpinner.Value
		End If
		SweepMode = 0
		' A zero span: stop is forced to equal start.
		freqStopSpinner.Value = freqStartSpinner.Value
		If StartStop = False Then
			freqCurrentSpinner.Value = freqStartSpinner.Value
			' The track bar counts in hundredths, so 12.34 becomes 1234. A result outside the
			' track bar's range throws.
			FreqTrackBar.Value = CType(freqStartSpinner.Value * 100, Integer)
		End If
		freqStopSpinner.Enabled = False
		' One frequency means one point.
		userPointSpinner.Minimum = 1
		userPointSpinner.Maximum = 1
		userPointSpinner.Value = 1
		Label2.Focus()
	End Sub
	Private Sub hoppingBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hoppingBtn.Click
		hoppingBtn.BackgroundImage = My.Resources.button3
		hoppingBtn.Font = New System.Drawing.Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		sinPointBtn.BackgroundImage = My.Resources.button1
		sinPointBtn.Font = New System.Drawing.Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		sinSweepBtn.BackgroundImage = My.Resources.button1
		sinSweepBtn.Font = New System.Drawing.Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		conSweepBtn.BackgroundImage = My.Resources.button1
		conSweepBtn.Font = New System.Drawing.Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		' Hopping locks both the step and the point-count inputs.
		If frequencyStep = True Then
			Step_User2Button.BackgroundImage = My.Resources.button1
			userStepSpinner.Enabled = False
			userStepSpinner.BackColor = Color.FromArgb(116, 132, 135)
			userStepBtn.BackgroundImage = My.Resources.button1
			userStepBtn.Enabled = False
			userPointBtn.Enabled = False
		Else
			userPointBtn.BackgroundImage = My.Resources.button1
			userPointBtn.Enabled = False
			Step_Point2Button.BackgroundImage = My.Resources.button1
			userPointSpinner.Enabled = False
			userPointSpinner.BackColor = Color.FromArgb(116, 132, 135)
			userStepBtn.Enabled = False
		End If
		pre_start = freqStartSpinner.Value
		pre_stop = freqStopSpinner.Value
		pre_step = userStepSpinner.Value
		SweepMode = 3
		If StartStop = False Then
			freqStopSpinner.Enabled = True
		End If
		' Hopping always runs with exactly two points. Leaving hopping for a sweep mode restores
		' the range from pre_start, pre_stop and pre_step.
		userPointSpinner.Minimum = 2
		userPointSpinner.Maximum = 2
		userPointSpinner.Value = 2
		Label2.Focus()
	End Sub
	''' <summary>
	''' Shows one button of a pair as selected and the other as plain, as the mode buttons do.
	''' </summary>
	Private Sub ShowSelected(ByVal selected As Button, ByVal plain As Button)
		selected.BackgroundImage = My.Resources.button3
		selected.Font = New System.Drawing.Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
		plain.BackgroundImage = My.Resources.button1
		plain.Font = New System.Drawing.Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
	End Sub
	Private Sub SetLive(ByVal spinner As NumericUpDown, ByVal live As Boolean)
		spinner.Enabled = live
		spinner.BackColor = If(live, Color.FromArgb(187, 220, 255), Color.FromArgb(116, 132, 135))
	End Sub
	Private Sub userStepBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles userStepBtn.Click
		frequencyStep = True
		ShowSelected(userStepBtn, userPointBtn)
		Step_User2Button.BackgroundImage = My.Resources.button3
		Step_Point2Button.BackgroundImage = My.Resources.button1
		SetLive(userStepSpinner, True)
		SetLive(userPointSpinner, False)
		Label2.Focus()
	End Sub
	Private Sub userPointBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles userPointBtn.Click
		frequencyStep = False
		ShowSelected(userPointBtn, userStepBtn)
		Step_Point2Button.BackgroundImage = My.Resources.button3
		Step_User2Button.BackgroundImage = My.Resources.button1
		SetLive(userPointSpinner, True)
		SetLive(userStepSpinner, False)
		' The point range the sweep buttons build, from the current start, stop and step.
		userPointSpinner.Minimum = Fix((freqStopSpinner.Value - freqStartSpinner.Value) / 100) + 1
		userPointSpinner.Maximum = Fix((freqStopSpinner.Value - freqStartSpinner.Value) * 100 + 0.001) + 1
		userPointSpinner.Value = Fix((freqStopSpinner.Value - freqStartSpinner.Value) / userStepSpinner.Value + 0.001) + 1
		Label2.Focus()
	End Sub
	Private Sub powerFromBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles powerFromBtn.Click
		dsaState = False
		ShowSelected(powerFromBtn, powerToBtn)
		Power_Level2Button.BackgroundImage = My.Resources.button3
		Power_Sweep2Button.BackgroundImage = My.Resources.button1
		SetLive(powerToSpinner, False)
		Label2.Focus()
	End Sub
	Private Sub powerToBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles powerToBtn.Click
		dsaState = True
		ShowSelected(powerToBtn, powerFromBtn)
		Power_Sweep2Button.BackgroundImage = My.Resources.button3
		Power_Level2Button.BackgroundImage = My.Resources.button1
		SetLive(powerToSpinner, True)
		Label2.Focus()
	End Sub
	''' <summary>
	''' Shows a new current frequency and sends it, plus the offset (in 10 kHz), to the generator.
	''' </summary>
	Private Sub SetFrequency(ByVal frequency As Decimal)
		freqCurrentSpinner.Value = frequency
		FreqTrackBar.Value = CType(frequency * 100, Integer)
		SendCommand("FREQ " & (frequency + freqOffsetSpinner.Value / 100).ToString("0.00", Globalization.CultureInfo.InvariantCulture))
	End Sub
	Private Sub SetPower(ByVal power As Decimal)
		powerCurrentSpinner.Value = power
		SendCommand("POW " & CInt(power))
	End Sub
	''' <summary>
	''' Starts a run at the start frequency and the From power, or ends the running one.
	''' </summary>
	Private Sub SweepStartBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SweepStartBtn.Click
		If StartStop = False Then
			StartStop = True
			sweepStart = True
			SweepStartBtn.Text = "Stop"
			freqStopSpinner.Enabled = False
			' A timer takes no interval below 1 ms, so a dwell of 0 ms runs at 1 ms.
			Timer2.Interval = Math.Max(1, CInt(timeDelaySpinner.Value))
			SetFrequency(freqStartSpinner.Value)
			SetPower(powerFromSpinner.Value)
		Else
			StartStop = False
			sweepStart = False
			SweepStartBtn.Text = "Start"
			If SweepMode <> 0 Then freqStopSpinner.Enabled = True
		End If
		Label2.Focus()
	End Sub
	''' <summary>
	''' One dwell of a run: the sweeps step by the step size (or the span over the point count),
	''' Single Sweep ends after stop and Continuous Sweep starts over, Hopping alternates start and
	''' stop, Single Point stays; a point count of 1 or a zero span is the start alone. A power
	''' sweep moves 1 dB a tick from From to To, then starts over.
	''' </summary>
	Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
		If Not sweepStart Then Exit Sub
		Dim frequency As Decimal = freqCurrentSpinner.Value
		If SweepMode = 1 Or SweepMode = 2 Then
			If frequencyStep = True Then
				frequency += userStepSpinner.Value
			ElseIf userPointSpinner.Value > 1 And freqStopSpinner.Value > freqStartSpinner.Value Then
				frequency += (freqStopSpinner.Value - freqStartSpinner.Value) / (userPointSpinner.Value - 1)
			Else
				' One point, or a span of zero (left so by Single Point), has no step: each dwell is
				' past its end.
				frequency = Decimal.MaxValue
			End If
			' Compared in hundredths, so that steps of a third of a span still reach stop.
			If Math.Round(frequency, 2) > freqStopSpinner.Value Then
				If SweepMode = 1 Then
					SweepStartBtn_Click(sender, e)
					Exit Sub
				End If
				frequency = freqStartSpinner.Value
			End If
			SetFrequency(frequency)
		ElseIf SweepMode = 3 Then
			SetFrequency(If(frequency = freqStartSpinner.Value, freqStopSpinner.Value, freqStartSpinner.Value))
		End If
		If dsaState Then
			Dim power As Decimal = powerCurrentSpinner.Value
			If power = powerToSpinner.Value Then
				SetPower(powerFromSpinner.Value)
			Else
				SetPower(power + Math.Sign(powerToSpinner.Value - power))
			End If
		End If
	End Sub
End Class
