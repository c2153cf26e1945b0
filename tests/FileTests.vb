''' <summary>
''' Checks Form1's file buttons, with AcceptNextDialog accepting each dialog's preset name. A Chart1
''' trace saved by Button4 loads into Chart4 through Button15. AnalyseAB sends each bit as k samples
''' of 8 or 0 and reads them with Button3; Button22 then writes the b0 report, with k typed into
''' TextBox2 or, with CheckBox5 checked, left for the program to find. For k = 7, the report must
''' give 7 steps per bit, the bytes 41 42, and the text AB. EntryChecks expects TextBox1 to fall
''' back to 1, CheckBox5 and TextBox2 to clear each other, and RadioButton3 to 6 to check
''' RadioButton2.
''' </summary>
Public Class FileTests

    ' The files that the dialogs' preset names give, gone so that no overwrite prompt comes up.
    Sub New()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        For Each file In Directory.GetFiles(".", "MaMesure*").Concat(Directory.GetFiles(".", "Analyse b0*"))
            IO.File.Delete(file)
        Next
    End Sub

    <Fact>
    Sub SavedTraceLoadsIntoAnotherChart()
        Using form = OpenForm()
            form.TextBox1.Text = "300"
            form.Button2.PerformClick()
            AcceptNextDialog()
            form.Button4.PerformClick()
            AcceptNextDialog()
            form.Button15.PerformClick()
            Assert.Equal(Values(form.Chart1), Values(form.Chart4))
        End Using
    End Sub

    ' "AB" (0x41 0x42) on b0, k samples a bit.
    Function AnalyseAB(ByVal k As Integer, ByVal automatic As Boolean) As String
        Dim bits = "0100000101000010"
        Signal(bits.SelectMany(Function(b) Enumerable.Repeat(If(b = "1"c, 8, 0), k)).ToArray())
        Using form = OpenForm()
            form.TextBox1.Text = (bits.Length * k).ToString()
            form.Button3.PerformClick()
            form.CheckBox5.Checked = automatic
            If Not automatic Then form.TextBox2.Text = k.ToString()
            AcceptNextDialog()
            form.Button22.PerformClick()
        End Using
        Dim report = Directory.GetFiles(".", "Analyse b0*").Single()
        Try
            Return IO.File.ReadAllText(report)
        Finally
            IO.File.Delete(report)
        End Try
    End Function

    <Fact>
    Sub AnalyseB0DecodesTheBits()
        Dim report = AnalyseAB(7, False)
        Assert.Contains(" Donc 1 bit = 7 steps de ", report)
        Assert.Contains("41 42 ", report)
        Assert.Contains("ASCII :" & vbCrLf & vbCrLf & "AB", report)
        Dim automatic = AnalyseAB(9, True)
        Assert.Contains("ASCII :" & vbCrLf & vbCrLf & "AB", automatic)
        ' The last run is kept whatever the sample at its run index (here a 0 like the run).
        Assert.Contains("OBTENUES :" & vbCrLf & vbCrLf & "0,1,0,0,0,0,0,1,0,1,0,0,0,0,1,0," & vbCrLf, automatic)
    End Sub

    <Fact>
    Sub EntryChecks()
        Using form = OpenForm()
            For Each entry In {"abc", "0"}
                form.TextBox1.Text = entry
                Raise(form.TextBox1, "OnLeave", EventArgs.Empty)
                Assert.Equal("1", form.TextBox1.Text)
            Next
            form.TextBox2.Text = "12"
            Raise(form.CheckBox5, "OnClick", EventArgs.Empty)
            Raise(form.CheckBox5, "OnClick", EventArgs.Empty)
            Assert.Equal("", form.TextBox2.Text)
            Raise(form.TextBox2, "OnClick", EventArgs.Empty)
            Assert.False(form.CheckBox5.Checked)
            For Each channel In {form.RadioButton3, form.RadioButton4, form.RadioButton5, form.RadioButton6}
                form.RadioButton1.Checked = True
                channel.PerformClick()
                Assert.True(form.RadioButton2.Checked)
            Next
        End Using
    End Sub

End Class
