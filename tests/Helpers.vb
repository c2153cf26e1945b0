Imports System.Reflection
Imports System.Windows.Forms.DataVisualization.Charting

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Helpers

    ' Form1 as the program shows it, in the folder of the program's files (listeclick.wav).
    Function OpenForm() As Form1
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim form As New Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' Writes a new signal file of status bytes and hands it to the port through LPT_SIGNAL.
    Sub Signal(ByVal ParamArray bytes() As Integer)
        Dim file = Path.GetTempFileName()
        IO.File.WriteAllLines(file, bytes.Select(Function(b) b.ToString()))
        Environment.SetEnvironmentVariable("LPT_SIGNAL", file)
    End Sub

    Function Values(ByVal chart As Chart) As Double()
        Return chart.Series(0).Points.Select(Function(p) p.YValues(0)).ToArray()
    End Function

    ' Raises a control's protected event, as the user's mouse or keyboard would.
    Sub Raise(ByVal control As Control, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {e})
    End Sub

    ' Clicks the accept button of the next file dialog, which takes its preset file name.
    Sub AcceptNextDialog()
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms
                    If dialog.AcceptButton IsNot Nothing Then
                        timer.Stop()
                        dialog.AcceptButton.PerformClick()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
    End Sub

End Module
