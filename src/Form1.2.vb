Option Strict Off
Option Explicit On
Imports System.Drawing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SweepMode records the selected button: 0 single frequency, 1 single sweep, 2 continuous
    ''' sweep, 3 hopping. pre_start, pre_stop and pre_step feed the point-count limits that are
    ''' rebuilt when hopping is left.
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
		' Hopping pinned the point count to 2, so the sweep range is rebuilt here.
		If SweepMode = 3 Then
			' Example: start 1, stop 11, step 0.5 gives Minimum 1, Maximum 1001 and Value 21. The
			' 0.001 lifts a quotient lying just under a whole number before Fix truncates it. A
			' pre_step of zero throws DivideByZeroException, and a Value outside Minimum..Maximum
			' throws ArgumentOutOfRangeException.
			userPointSpinner.Minimum = Conversion.Fix((pre_stop - pre_start) / 100) + 1
			userPointSpinner.Maximum = Conversion.Fix((pre_stop - pre_start) * 100 + 0.001) + 1
			userPointSpinner.Value = Conversion.Fix((pre_stop - pre_start) / pre_step + 0.001) + 1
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
		If SweepMode = 3 Then
			userPointSpinner.Minimum = Conversion.Fix((pre_stop - pre_start) / 100) + 1
			userPointSpinner.Maximum = Conversion.Fix((pre_stop - pre_start) * 100 + 0.001) + 1
			userPointSpinner.Value = Conversion.Fix((pre_stop - pre_start) / pre_step + 0.001) + 1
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
End Class
