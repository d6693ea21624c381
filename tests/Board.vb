''' <summary>
''' Runs the Arduino stand-in, stubs/arduino.sh, on a pseudo-terminal of its own and reads the
''' letters that the program writes to it.
''' </summary>
Friend Class Board
    Implements IDisposable

    Friend ReadOnly PortName As String = IO.Path.Combine(IO.Path.GetTempPath(), "arduino-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly standIn As Process

    Friend Sub New()
        Dim script = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "arduino.sh")
        standIn = Process.Start(New ProcessStartInfo("bash", """" & script & """ " & PortName) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim waited = 0
        While Not IO.File.Exists(PortName) AndAlso waited < 5000
            Threading.Thread.Sleep(50)
            waited += 50
        End While
    End Sub

    ''' <summary>Waits up to five seconds for count letters and returns those that came.</summary>
    Friend Function Received(ByVal count As Integer) As String
        Dim letters(count - 1) As Char
        Dim got = 0
        While got < count
            Dim reading = standIn.StandardOutput.ReadAsync(letters, got, count - got)
            If Not reading.Wait(5000) Then Exit While
            got += reading.Result
        End While
        Return New String(letters, 0, got)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        standIn.Kill()
        standIn.Dispose()
    End Sub
End Class
