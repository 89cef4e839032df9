Imports System.Windows.Forms

' The forms share the settings module, so the tests run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's modal forms from a timer on the test's own thread.
''' </summary>
Friend Module Drive
    ''' <summary>
    ''' Runs show, which holds a form of type T modally, and does act on that form once it is on
    ''' screen. A failure in act closes the form and is thrown once show returns.
    ''' </summary>
    Sub WithModal(Of T As Form)(show As Action, act As Action(Of T))
        Dim failure As Exception = Nothing
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick,
            Sub()
                Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                If f Is Nothing Then Return
                tmr.Stop()
                Try
                    act(f)
                Catch ex As Exception
                    failure = ex
                    f.Close()
                End Try
            End Sub
        tmr.Start()
        show()
        tmr.Dispose()
        If failure IsNot Nothing Then Throw failure
    End Sub
End Module
