<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shows the real Form1 as the program shows its main form. What Load and the handlers let through
''' to the message loop is kept in Errors: without a ThreadException handler Mono closes every form.
''' </summary>
Friend Module Shown

    Friend ReadOnly Errors As New List(Of Exception)

    Friend Function ShowForm1() As Form1
        Errors.Clear()
        RemoveHandler Application.ThreadException, AddressOf Keep
        AddHandler Application.ThreadException, AddressOf Keep
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Sub Keep(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
        Errors.Add(e.Exception)
    End Sub
End Module
