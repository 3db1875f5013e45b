Imports System.Threading

Public Class StartTests
    ''' <summary>Runs the program's entry point on a thread of its own and returns the main window's type.</summary>
    Private Shared Function MainWindow(ParamArray args() As String) As String
        Dim name As String = Nothing
        Dim t As New Thread(
            Sub()
                ' The timer lives on this new thread, so it ticks only once the entry point runs
                ' that thread's message loop, polling every 200 ms for a visible window.
                Dim closer As New System.Windows.Forms.Timer With {.Interval = 200}
                AddHandler closer.Tick,
                    Sub()
                        If Application.OpenForms.Count > 0 AndAlso Application.OpenForms(0).Visible Then
                            closer.Stop()
                            ' The name is set here on the worker thread and read by the caller
                            ' only after Join returns.
                            name = Application.OpenForms(0).GetType().Name
                            ' Disposing the window lets the entry point return, ending the thread.
                            Application.OpenForms(0).Dispose()
                        End If
                    End Sub
                closer.Start()
                ' The arguments go in as one String array, filling the entry point's single
                ' parameter.
                GetType(Diario.Diario).Assembly.EntryPoint.Invoke(Nothing, {args})
            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Assert.True(t.Join(60000))
        Return name
    End Function

    <Fact>
    Public Sub StartOpensDiarioOrWithArgumentForm1()
        FreshDatabase()
        Assert.Equal("Diario", MainWindow())
        Assert.Equal("Form1", MainWindow("Form1"))
    End Sub
End Class
