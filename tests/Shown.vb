<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shows the real Form1 as the program shows its main form. A ThreadException handler takes what
''' Load lets through to the message loop (Process.Start throws there on Mono): without one Mono
''' closes every form. The tests click with PerformClick, whose exceptions reach them directly.
''' </summary>
Friend Module Shown

    Friend Function ShowForm1() As Form1
        RemoveHandler Application.ThreadException, AddressOf Pass
        AddHandler Application.ThreadException, AddressOf Pass
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Sub Pass(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
    End Sub
End Module
