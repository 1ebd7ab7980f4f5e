' Frequency mode, step size, power range and the run, then the branches the run steps through.
<Collection("UI")>
Public Class RunTests
    ' Sets the range and starts a run; Timer2 then only ticks when a test raises it.
    Private Shared Sub StartRun(ByVal form As Form1, ByVal start As Decimal, ByVal [stop] As Decimal)
        form.freqStopSpinner.Value = [stop]
        form.freqStartSpinner.Value = start
        form.timeDelaySpinner.Value = 1000
        ' PerformClick raises no Click on a disabled button, and Start stays disabled while no
        ' generator has answered, so it is enabled here directly.
        form.SweepStartBtn.Enabled = True
        form.SweepStartBtn.PerformClick()
    End Sub

    ''' <summary>
    ''' Rounding to two places lets an expected value such as 101.67 match 100 plus 5/3, which the
    ''' current frequency carries at full Decimal precision.
    ''' </summary>
    Private Shared Function Ticks(ByVal form As Form1, ByVal count As Integer) As Decimal()
        Dim seen As New List(Of Decimal)
        For i As Integer = 1 To count
            UI.Raise(form.Timer2, "OnTick")
            seen.Add(Math.Round(form.freqCurrentSpinner.Value, 2))
        Next
        Return seen.ToArray()
    End Function

    ''' <summary>
    ''' Hopping stores start 100, stop 110 and step 0.5. Single Sweep then rebuilds Minimum
    ''' Fix(0.1)+1 = 1, Maximum Fix(1000.001)+1 = 1001 and Value Fix(20.001)+1 = 21.
    ''' </summary>
    <Fact>
    Public Sub LeavingHopping_RebuildsThePointRangeFromTheValuesHoppingWasEnteredWith()
        UI.Run(Sub()
                   Dim form As Form1 = UI.Open()
                   form.freqStopSpinner.Value = 110D
                   form.freqStartSpinner.Value = 100D
                   form.userStepSpinner.Value = 0.5D
                   form.hoppingBtn.PerformClick()
                   Assert.Equal(2D, form.userPointSpinner.Value)
                   form.sinSweepBtn.PerformClick()
                   Assert.Equal({1D, 1001D, 21D}, {form.userPointSpinner.Minimum, form.userPointSpinner.Maximum, form.userPointSpinner.Value})
                   Assert.Equal(1, UI.Field(form, "SweepMode"))
                   form.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub PointAndUserStep_SwitchTheLiveSpinner_AndPointSetsItsRange()
        UI.Run(Sub()
                   Dim form As Form1 = UI.Open()
                   form.userPointBtn.PerformClick()
                   Assert.False(CBool(UI.Field(form, "frequencyStep")))
                   Assert.True(form.userPointSpinner.Enabled And Not form.userStepSpinner.Enabled)
                   ' A span of 4365.50 with a step of 1 gives these: Minimum Fix(43.655)+1 = 44,
                   ' Maximum 436550+1 = 436551, Value Fix(4365.501)+1 = 4366.
                   Assert.Equal({44D, 436551D, 4366D}, {form.userPointSpinner.Minimum, form.userPointSpinner.Maximum, form.userPointSpinner.Value})
                   form.userStepBtn.PerformClick()
                   Assert.True(CBool(UI.Field(form, "frequencyStep")))
                   Assert.True(form.userStepSpinner.Enabled And Not form.userPointSpinner.Enabled)
                   ' With frequencyStep True again, Single Point disables both selector buttons as
                   ' well as the step spinner.
                   form.sinPointBtn.PerformClick()
                   Assert.False(form.userPointBtn.Enabled Or form.userStepBtn.Enabled)
                   form.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub FromAndTo_SwitchThePowerSweep()
        UI.Run(Sub()
                   Dim form As Form1 = UI.Open()
                   form.powerToBtn.PerformClick()
                   Assert.True(CBool(UI.Field(form, "dsaState")) And form.powerToSpinner.Enabled)
                   form.powerFromBtn.PerformClick()
                   Assert.False(CBool(UI.Field(form, "dsaState")) Or form.powerToSpinner.Enabled)
                   form.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Run_SendsEachFrequencyWithTheOffsetAndThePower_UntilStopped()
        UI.Run(Sub()
                   Using port As New GeneratorPort()
                       Dim form As Form1 = UI.Open()
                       port.Connect(form)
                       ' The offset counts in hundredths, so 5 turns the start of 100 into FREQ
                       ' 100.05.
                       form.freqOffsetSpinner.Value = 5
                       form.powerFromSpinner.Value = -10
                       StartRun(form, 100D, 200D)
                       Assert.True(CBool(UI.Field(form, "sweepStart")) And Not form.freqStopSpinner.Enabled)
                       Assert.Equal("Stop", form.SweepStartBtn.Text)
                       Assert.Equal(1000, form.Timer2.Interval)
                       port.AssertLogged("FREQ 100.05")
                       port.AssertLogged("POW -10")
                       Assert.Equal({101D}, Ticks(form, 1))
                       Assert.Equal(10100, form.FreqTrackBar.Value)
                       port.AssertLogged("FREQ 101.05")
                       ' This second click ends the run. The stop spinner unlocks because
                       ' SweepMode is 2, and a later tick exits at once on sweepStart False, so
                       ' the frequency stays at 101.
                       form.SweepStartBtn.PerformClick()
                       Assert.False(CBool(UI.Field(form, "sweepStart")) Or CBool(UI.Field(form, "StartStop")))
                       Assert.Equal("Start", form.SweepStartBtn.Text)
                       Assert.True(form.freqStopSpinner.Enabled)
                       Assert.Equal({101D}, Ticks(form, 1))
                       form.Close()
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub Sweeps_SingleEndsAfterStop_ContinuousStartsOver_HoppingAlternates()
        UI.Run(Sub()
                   Dim form As Form1 = UI.Open()
                   form.sinSweepBtn.PerformClick()
                   StartRun(form, 100D, 102D)
                   ' Single Sweep goes 101, then 102. The next step, 103, passes stop, so the tick
                   ' calls SweepStartBtn_Click and exits before SetFrequency, which leaves 102.
                   Assert.Equal({101D, 102D, 102D}, Ticks(form, 3))
                   Assert.Equal("Start", form.SweepStartBtn.Text)
                   form.conSweepBtn.PerformClick()
                   StartRun(form, 100D, 101D)
                   Assert.Equal({101D, 100D}, Ticks(form, 2))
                   ' The continuous run is stopped first, because StartRun's click toggles and
                   ' would otherwise end that run instead of starting hopping.
                   form.SweepStartBtn.PerformClick()
                   form.hoppingBtn.PerformClick()
                   StartRun(form, 100D, 300D)
                   Assert.Equal({300D, 100D, 300D}, Ticks(form, 3))
                   form.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub PointCount_SplitsTheSpan_AndReachesStop_AndOnePointIsTheStartAlone()
        UI.Run(Sub()
                   Dim form As Form1 = UI.Open()
                   form.freqStopSpinner.Value = 105D
                   form.freqStartSpinner.Value = 100D
                   form.userPointBtn.PerformClick()
                   form.userPointSpinner.Value = 4
                   StartRun(form, 100D, 105D)
                   ' Four points over 100 to 105 step by 5/3. The third tick rounds to 105, which
                   ' is not above stop, and the fourth passes stop and restarts at 100 in the
                   ' default Continuous Sweep.
                   Assert.Equal({101.67D, 103.33D, 105D, 100D}, Ticks(form, 4))
                   form.SweepStartBtn.PerformClick()
                   form.userPointSpinner.Value = 1
                   ' Coming from mode 2 there is no rebuild, so the count stays 1. The tick then
                   ' treats the run as past its end, and Single Sweep stops at the start.
                   form.sinSweepBtn.PerformClick()
                   StartRun(form, 100D, 105D)
                   Assert.Equal({100D}, Ticks(form, 1))
                   Assert.Equal("Start", form.SweepStartBtn.Text)
                   form.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub LeavingSinglePoint_RebuildsThePointRange_AndItsZeroSpanStaysAtStartOrEnds()
        UI.Run(Sub()
                   Dim form As Form1 = UI.Open()
                   form.freqStopSpinner.Value = 110D
                   form.freqStartSpinner.Value = 100D
                   form.userStepSpinner.Value = 0.5D
                   form.userPointBtn.PerformClick()
                   form.sinPointBtn.PerformClick()
                   ' The first click stores 100, 110 and 0.5. The second, with SweepMode already
                   ' 0, keeps them rather than the zero span the first click made.
                   form.sinPointBtn.PerformClick()
                   Assert.Equal(1D, form.userPointSpinner.Maximum)
                   form.conSweepBtn.PerformClick()
                   Assert.Equal({1D, 1001D, 21D}, {form.userPointSpinner.Minimum, form.userPointSpinner.Maximum, form.userPointSpinner.Value})
                   StartRun(form, 100D, 100D)
                   ' A zero span has no step, so Continuous Sweep restarts at 100 on each tick and
                   ' keeps running.
                   Assert.Equal({100D, 100D}, Ticks(form, 2))
                   Assert.Equal("Stop", form.SweepStartBtn.Text)
                   form.SweepStartBtn.PerformClick()
                   form.sinSweepBtn.PerformClick()
                   StartRun(form, 100D, 100D)
                   Assert.Equal({100D}, Ticks(form, 1))
                   Assert.Equal("Start", form.SweepStartBtn.Text)
                   form.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub SinglePointWithZeroDwell_Stays_WhilePowerSweepStepsToToThenFrom()
        UI.Run(Sub()
                   Dim form As Form1 = UI.Open()
                   form.sinPointBtn.PerformClick()
                   form.powerToBtn.PerformClick()
                   form.powerFromSpinner.Value = -3
                   form.powerToSpinner.Value = -1
                   form.freqStartSpinner.Value = 150D
                   ' This second click forces stop and the current frequency to the new start of
                   ' 150.
                   form.sinPointBtn.PerformClick()
                   form.SweepStartBtn.Enabled = True
                   form.timeDelaySpinner.Value = 0
                   form.SweepStartBtn.PerformClick()
                   Assert.Equal(1, form.Timer2.Interval)
                   ' A dwell of 0 was raised to 1 ms. The interval of 1000 keeps the timer from
                   ' firing between raised ticks.
                   form.Timer2.Interval = 1000
                   Dim powers As New List(Of Decimal)
                   For i As Integer = 1 To 3
                       Assert.Equal({150D}, Ticks(form, 1))
                       powers.Add(form.powerCurrentSpinner.Value)
                   Next
                   ' Power starts at From, -3, and moves 1 dB a tick toward To: -2, then -1, then
                   ' back to -3 once it equals To.
                   Assert.Equal({-2D, -1D, -3D}, powers)
                   form.Close()
               End Sub)
    End Sub
End Class
