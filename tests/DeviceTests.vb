' The link to the generator's stand-in, and RF output on and off.
<Collection("UI")>
Public Class DeviceTests
    <Fact>
    Public Sub ChoosingThePort_ConnectsAndShowsTheIdnAnswer()
        UI.Run(Sub()
                   Using port As New GeneratorPort()
                       Dim form As Form1 = UI.Open()
                       port.Connect(form)
                       Assert.Contains(port.Name, form.USBComboBox.Items.Cast(Of String)())
                       Assert.Equal({"USG-4400", "A0001", "34.50", "4400.00"},
                                    {form.modelLabel.Text, form.serialLabel.Text, form.freqStartLabel.Text, form.freqStopLabel.Text})
                       Assert.True(form.SweepStartBtn.Enabled)
                       form.Close()
                   End Using
               End Sub)
    End Sub

    ''' <summary>
    ''' Here socat joins the port to a cat that discards everything, so *IDN? gets no answer. One
    ''' raised Timer1 tick should close the port again and leave the labels and Start as they were.
    ''' </summary>
    <Fact>
    Public Sub PortWithoutAnswer_IsClosedAgain_AndLabelsStay()
        UI.Run(Sub()
                   Using port As New GeneratorPort(answering:=False)
                       Dim form As Form1 = UI.Open()
                       UI.Raise(form.USBComboBox, "OnClick")
                       form.USBComboBox.SelectedItem = port.Name
                       UI.Raise(form.Timer1, "OnTick")
                       Assert.False(form.SerialPort.IsOpen)
                       Assert.Equal("---", form.modelLabel.Text)
                       Assert.Equal("---", form.serialLabel.Text)
                       Assert.False(form.SweepStartBtn.Enabled)
                       form.Close()
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub RfPowerOffAndOn_SetTheFlagAndSendOutp()
        UI.Run(Sub()
                   Using port As New GeneratorPort()
                       Dim form As Form1 = UI.Open()
                       port.Connect(form)
                       form.PowerOffBtn.PerformClick()
                       Assert.False(CBool(UI.Field(form, "powerState")))
                       port.AssertLogged("OUTP OFF")
                       form.PowerOnBtn.PerformClick()
                       Assert.True(CBool(UI.Field(form, "powerState")))
                       port.AssertLogged("OUTP ON")
                       form.Close()
                   End Using
               End Sub)
    End Sub
End Class
