Imports System.Drawing

''' <summary>
''' Checks Form1's charts through mouse events raised by reflection. Starting the application shows
''' Form1 first, with four red charts each holding one 0, and AProposToolStripMenuItem opens a
''' Form2. A right click removes the point under it: with a plot width w, x = 10 + 2w/4 on five
''' points lands on index 2. A left drag from mid-width to the right edge of 101 points zooms to
''' indexes 50 to 100, so x = 10 then hits 50. Button11 shows a draggable Panel4 snapshot, which
''' Button18 hides, and Button6 and Button21 step border widths within 1 to 5.
''' </summary>
Public Class ChartTests

    <Fact>
    Sub StartShowsFourChartsAndTheAboutWindow()
        Dim started As Form = Nothing
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   started = Application.OpenForms(0)
                                   started.Close()
                               End Sub
        timer.Start()
        Dim app As New Global.WindowsApplication1.My.MyApplication
        app.Run({})
        Assert.IsType(Of Form1)(started)
        Using form = OpenForm()
            Assert.Equal("AnalyseurLPT", form.Text)
            For Each chart In {form.Chart1, form.Chart2, form.Chart3, form.Chart4}
                Assert.Equal("Numéro de mesure", chart.ChartAreas(0).AxisX.Title)
                Assert.Equal(Color.Red, chart.Series("Series1").Color)
                Assert.Equal({0.0}, Values(chart))
            Next
            form.AProposToolStripMenuItem.PerformClick()
            Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is Form2)
        End Using
    End Sub

    <Fact>
    Sub RightClickOnAPointRemovesIt()
        Using form = OpenForm()
            form.Chart2.Series(0).Points.DataBindY({0, 1, 0, 1, 1})
            Dim x = 10 + 2 * (form.Chart2.Width - 20) \ 4
            Raise(form.Chart2, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, x, 40, 0))
            Assert.Equal({0.0, 1, 0, 1, 1}, Values(form.Chart2))
            Raise(form.Chart2, "OnMouseClick", New MouseEventArgs(MouseButtons.Right, 1, x, 40, 0))
            Assert.Equal({0.0, 1, 1, 1}, Values(form.Chart2))
        End Using
    End Sub

    <Fact>
    Sub LeftDragZoomsAndHoverShowsTheIndex()
        Using form = OpenForm()
            form.TextBox1.Text = "101"
            form.Button2.PerformClick()
            Assert.Equal("#INDEX", form.Chart1.Series(0).ToolTip)
            Dim width = form.Chart1.Width - 20
            Raise(form.Chart1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10 + width \ 2, 40, 0))
            Raise(form.Chart1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 10 + width, 40, 0))
            Assert.Equal(50, form.Chart1.HitTest(10, 40).PointIndex)
            Raise(form.Chart1, "OnMouseClick", New MouseEventArgs(MouseButtons.Right, 1, 10, 40, 0))
            Assert.Equal(100, form.Chart1.Series(0).Points.Count)
        End Using
    End Sub

    <Fact>
    Sub SnapshotPanelShowsTheChartMovesAndCloses()
        Using form = OpenForm()
            form.Button11.PerformClick()
            Assert.True(form.Panel4.Visible)
            Assert.Equal(form.Chart2.Size, form.Panel4.BackgroundImage.Size)
            Assert.Equal(Color.White, form.Chart2.BackColor)
            Raise(form.Panel4, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
            Raise(form.Panel4, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 30, 25, 0))
            Assert.Equal(New Point(32, 470), form.Panel4.Location)
            form.Button18.PerformClick()
            Assert.False(form.Panel4.Visible)
        End Using
    End Sub

    <Fact>
    Sub LineWidthGoesFromOneToFive()
        Using form = OpenForm()
            For i = 1 To 6
                form.Button6.PerformClick()
            Next
            Assert.Equal("5", form.Label10.Text)
            Assert.All({form.Chart1, form.Chart2, form.Chart3, form.Chart4}, Sub(c) Assert.Equal(5, c.Series(0).BorderWidth))
            For i = 1 To 6
                form.Button21.PerformClick()
            Next
            Assert.Equal("1", form.Label10.Text)
            Assert.All({form.Chart1, form.Chart2, form.Chart3, form.Chart4}, Sub(c) Assert.Equal(1, c.Series(0).BorderWidth))
        End Using
    End Sub

End Class
