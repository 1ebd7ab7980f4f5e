' Starts the generator's stand-in (stubs/Generator) behind a pseudo-terminal linked as a USB port
' name, as the README's start does, and collects the lines it logs; or, with answering False, a port
' where nothing answers.
Public Class GeneratorPort
    Implements IDisposable

    Private Shared count As Integer
    Public ReadOnly Name As String
    Private ReadOnly socat As Process
    Private ReadOnly log As New Concurrent.ConcurrentQueue(Of String)

    Public Sub New(Optional ByVal answering As Boolean = True)
        count += 1
        Name = "/dev/ttyUSB" & (90 + count)
        Dim generator As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Generator.exe")
        Dim peer As String = If(answering, "EXEC:""mono " & generator & " USG-4400 A0001 34.50 4400.00""", "SYSTEM:""cat >/dev/null""")
        socat = New Process()
        socat.StartInfo = New ProcessStartInfo("socat", "PTY,link=" & Name & ",raw,echo=0 " & peer) With {.UseShellExecute = False, .RedirectStandardError = True}
        AddHandler socat.ErrorDataReceived, Sub(sender, e) If e.Data IsNot Nothing Then log.Enqueue(e.Data)
        socat.Start()
        socat.BeginErrorReadLine()
        Assert.True(WaitFor(Function() IO.File.Exists(Name)), "socat made no " & Name)
    End Sub

    Public Shared Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        For i As Integer = 1 To 100
            If condition() Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    ' Waits for the stand-in to log a command that starts with the given text.
    Public Sub AssertLogged(ByVal command As String)
        Assert.True(WaitFor(Function() log.Any(Function(line) line.StartsWith(command & ":"))), command & " not in: " & String.Join(" | ", log))
    End Sub

    ' Picks this port in the form's "USB Port" box and lets Timer1 tick until the port is open.
    Public Sub Connect(ByVal form As Form1)
        UI.Raise(form.USBComboBox, "OnClick")
        form.USBComboBox.SelectedItem = Name
        WaitFor(Function()
                    UI.Raise(form.Timer1, "OnTick")
                    Return form.SerialPort.IsOpen
                End Function)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        socat.Kill()
        socat.WaitForExit()
        IO.File.Delete(Name)
    End Sub
End Class
