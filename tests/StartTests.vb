' The start opens Form1 as the program sets it up, and closing saves the settings.
<Collection("UI")>
Public Class StartTests
    ''' <summary>
    ''' The expected titles show an empty OemName giving the default title, and a name with a space
    ''' contributing only its first word.
    ''' </summary>
    <Theory>
    <InlineData("", "USG Software")>
    <InlineData("GR-405", "GR-405 Software")>
    <InlineData("ISG-LF44 B", "ISG-LF44 Software")>
    Public Sub Load_SetsTitleByOemName_RegisterDefaults_AndStartState(ByVal oem As String, ByVal title As String)
        UI.Run(Sub()
                   USG.My.MySettings.Default("OemName") = oem
                   Dim form As Form1 = UI.Open()
                   ' OemName is reset right after opening because MySettings.Default is shared
                   ' with every later test.
                   USG.My.MySettings.Default("OemName") = ""
                   Assert.Equal(title, form.Text)
                   Assert.Equal("00101100", form.reg0_2.Text)
                   Assert.Equal("00000101", form.reg5_0.Text)
                   Assert.Equal(100, form.SerialPort.ReadTimeout)
                   Assert.True(form.Timer1.Enabled AndAlso form.Timer1.Interval = 1000 AndAlso form.Timer2.Enabled)
                   ' SweepMode 2 and frequencyStep True match the initial values given where those
                   ' fields are declared.
                   Assert.Equal(New Object() {True, False, True, 2},
                                {UI.Field(form, "powerState"), UI.Field(form, "dsaState"), UI.Field(form, "frequencyStep"), UI.Field(form, "SweepMode")})
                   form.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ProgramStart_OpensForm1_AndClosingSavesEnteredValuesToUserFile()
        UI.Run(Sub()
                   Dim app As USG.My.MyApplication = USG.My.MyProject.Application
                   Dim shown As Form = Nothing
                   ' Application.Idle fires once the main form's message loop runs. The handler
                   ' first removes itself, so it acts only once, then enters values and closes the
                   ' form so that app.Run returns.
                   Dim closeMain As EventHandler = Sub()
                                                       RemoveHandler Application.Idle, closeMain
                                                       Dim form As Form1 = CType(app.OpenForms(0), Form1)
                                                       shown = form
                                                       form.timeDelaySpinner.Value = 250
                                                       form.freqStartSpinner.Value = 100.25D
                                                       form.Close()
                                                   End Sub
                   AddHandler Application.Idle, closeMain
                   app.Run(New String() {})
                   Dim closed As Form1 = CType(shown, Form1)
                   ' Closing should stop both timers and store the entered dwell and start
                   ' frequency in the settings.
                   Assert.False(closed.Timer1.Enabled Or closed.Timer2.Enabled)
                   Assert.Equal(250, USG.My.MySettings.Default.TimeDelay)
                   Assert.Equal(100.25D, USG.My.MySettings.Default.FreqStart)
                   ' The newest user's settings file, wherever the run-time keeps it.
                   Dim files As String() = IO.Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "user.config", IO.SearchOption.AllDirectories)
                   ' The most recently written user.config is read, because other runs may have
                   ' left more such files in that folder tree.
                   Dim saved As String = IO.File.ReadAllText(files.OrderBy(Function(name) IO.File.GetLastWriteTimeUtc(name)).Last())
                   Assert.Contains("<value>250</value>", saved)
                   Assert.Contains("<value>100.25</value>", saved)
               End Sub)
    End Sub
End Class
