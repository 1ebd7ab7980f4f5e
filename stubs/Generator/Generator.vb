' Stand-in for the USB signal generator, which is a device and is not rebuilt here. socat joins it
' to a pseudo-terminal that the program opens as its serial port. It reads the generator's command
' lines on standard input, keeps the output state, answers *IDN? from its arguments
' (model serial min-MHz max-MHz), and writes one line per command received, with the new state,
' to standard error.
Module Generator
    Sub Main(ByVal args() As String)
        Dim frequency As String = args(2), power As String = "0", output As String = "ON"
        Dim line As String = Console.ReadLine()
        Do While line IsNot Nothing
            Dim command() As String = line.Trim().Split(" "c)
            Select Case command(0)
                Case "*IDN?"
                    Console.Out.Write(String.Join(",", args, 0, 4) & vbLf)
                Case "FREQ"
                    frequency = command(1)
                Case "POW"
                    power = command(1)
                Case "OUTP"
                    output = command(1)
            End Select
            Console.Error.WriteLine(line.Trim() & ": FREQ " & frequency & " MHz, POW " & power & " dBm, OUTP " & output)
            line = Console.ReadLine()
        Loop
    End Sub
End Module
