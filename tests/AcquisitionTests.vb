''' <summary>
''' Checks Form1's port reads: Signal writes the bytes, TextBox1 sets the count, Button3 reads them,
''' and the chart values are compared. The first test's bytes 8, 40, 32, 0, 104, 8 give Chart1 the
''' bit of value 8 (1,1,0,0,1,1) and Chart3 the bit of value 32 (0,1,1,0,1,0), while Chart2 keeps
''' its single 0. In the trigger test, the expected values start where the bit of value 16 is first
''' set (RadioButton7) or first clear (RadioButton8). Button2 fills Chart1 with random 0 or 1
''' values, and Button1 reports the shortest run or no signal in Label4 and Label5.
''' </summary>
Public Class AcquisitionTests

    <Fact>
    Sub GoReadsTheCheckedChannelsFromThePort()
        Signal(8, 40, 32, 0, 104, 8)
        Using form = OpenForm()
            form.TextBox1.Text = "6"
            form.CheckBox3.Checked = True
            form.Button3.PerformClick()
            Assert.Equal({1.0, 1, 0, 0, 1, 1}, Values(form.Chart1))
            Assert.Equal({0.0, 1, 1, 0, 1, 0}, Values(form.Chart3))
            Assert.Equal({0.0}, Values(form.Chart2))
            Assert.Matches("^\d+ µS pour 6 mesures = 1 mesure toutes les ", form.Label1.Text)
        End Using
    End Sub

    <Fact>
    Sub GoWithATriggerStartsAtTheChosenLevel()
        Using form = OpenForm()
            form.TextBox1.Text = "4"
            form.CheckBox2.Checked = True
            form.RadioButton4.PerformClick()
            form.RadioButton7.Checked = True
            Signal(0, 8, 16, 24, 0, 16, 0)
            form.Button3.PerformClick()
            Assert.Equal({1.0, 1, 0, 1}, Values(form.Chart2))
            form.RadioButton8.Checked = True
            Signal(16, 24, 8, 16, 0, 16)
            form.Button3.PerformClick()
            Assert.Equal({0.0, 1, 0, 1}, Values(form.Chart2))
        End Using
    End Sub

    <Fact>
    Sub TestB0DrawsARandomTraceOfTheCount()
        Using form = OpenForm()
            form.TextBox1.Text = "500"
            form.Button2.PerformClick()
            Assert.Equal(500, form.Chart1.Series(0).Points.Count)
            Assert.All(Values(form.Chart1), Sub(v) Assert.True(v = 0 Or v = 1))
        End Using
    End Sub

    <Fact>
    Sub SearchNamesTheShortestRunOrNoSignal()
        Using form = OpenForm()
            form.TextBox1.Text = "12"
            form.Chart1.Series(0).Points.DataBindY({0, 0, 0, 0, 1, 1, 0, 0, 0, 0, 0, 0})
            form.Chart2.Series(0).Points.RemoveAt(0)
            form.Button1.PerformClick()
            Assert.StartsWith("b0 : Signal le plus court (pos 5) : ", form.Label4.Text)
            Assert.Equal("b1 : Pas de signal.", form.Label5.Text)
        End Using
    End Sub

End Class
