Option Explicit On

Imports System.IO
Imports System.Runtime.InteropServices

Public Class Form1

    Private Declare Function SetPriorityClass Lib "kernel32" (ByVal hProcess As IntPtr, ByVal dwPriorityClass As Integer) As Integer

    Dim tempstotal As Integer
    Dim x, y As Integer

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Chart1.ChartAreas(0).AxisX.Title = "Numéro de mesure"
        Chart2.ChartAreas(0).AxisX.Title = "Numéro de mesure"
        Chart3.ChartAreas(0).AxisX.Title = "Numéro de mesure"
        Chart4.ChartAreas(0).AxisX.Title = "Numéro de mesure"
        Chart1.Series("Series1").Color = Color.Red
        Chart2.Series("Series1").Color = Color.Red
        Chart3.Series("Series1").Color = Color.Red
        Chart4.Series("Series1").Color = Color.Red
        Chart1.Series("Series1").Points.AddY(0)
        Chart2.Series("Series1").Points.AddY(0)
        Chart3.Series("Series1").Points.AddY(0)
        Chart4.Series("Series1").Points.AddY(0)
    End Sub

    Dim tab1(1) As Integer, tab2(1) As Integer, tab3(1) As Integer, tab4(1) As Integer
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim MaStopWatch As New Stopwatch
        Dim condition As Boolean
        Dim hProcess As IntPtr
        Dim i, t, x, valtemp As Integer
        Dim masterport As Short

        Dim nbremesures As Integer
        nbremesures = TextBox1.Text
        t = 0

        If CheckBox1.Checked Then
            Chart1.Series.Clear()
            Chart1.Series.Add("Series1")
            Chart1.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Line
            ReDim tab1(nbremesures - 1)
        End If
        If CheckBox2.Checked Then
            Chart2.Series.Clear()
            Chart2.Series.Add("Series1")
            Chart2.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Line
            ReDim tab2(nbremesures - 1)
        End If
        If CheckBox3.Checked Then
            Chart3.Series.Clear()
            Chart3.Series.Add("Series1")
            Chart3.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Line
            ReDim tab3(nbremesures - 1)
        End If
        If CheckBox4.Checked Then
            Chart4.Series.Clear()
            Chart4.Series.Add("Series1")
            Chart4.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Line
            ReDim tab4(nbremesures - 1)
        End If

        Chart1.Series("Series1").BorderWidth = Label10.Text
        Chart2.Series("Series1").BorderWidth = Label10.Text
        Chart3.Series("Series1").BorderWidth = Label10.Text
        Chart4.Series("Series1").BorderWidth = Label10.Text

        Chart1.Series("Series1").Color = Color.Red
        Chart2.Series("Series1").Color = Color.Red
        Chart3.Series("Series1").Color = Color.Red
        Chart4.Series("Series1").Color = Color.Red

        Label4.Text = "b0 :"
        Label5.Text = "b1 :"
        Label6.Text = "b2 :"
        Label7.Text = "b3 :"

        condition = False
        Label9.Text = "> ACQUISITION ..."
        Label9.Refresh()

        If RadioButton3.Checked Then
            masterport = 8
        End If
        If RadioButton4.Checked Then
            masterport = 16
        End If
        If RadioButton5.Checked Then
            masterport = 32
        End If
        If RadioButton6.Checked Then
            masterport = 64
        End If

        hProcess = Process.GetCurrentProcess().Handle

        If RadioButton1.Checked = False Then

            Label9.Text = ""
            Refresh()
            Label9.Text = "WAITING ...    "
            Label9.Refresh()

            Do While condition = False
                x = porting.PortIn(889)
                If RadioButton2.Checked Then
                    valtemp = x And masterport
                    If valtemp <> 0 And RadioButton7.Checked Or valtemp = 0 And RadioButton8.Checked Then
                        condition = True
                        If CheckBox1.Checked Then
                            valtemp = x And 8
                            If valtemp <> 0 Then valtemp = 1
                            tab1(0) = valtemp
                        End If
                        If CheckBox2.Checked Then
                            valtemp = x And 16
                            If valtemp <> 0 Then valtemp = 1
                            tab2(0) = valtemp
                        End If
                        If CheckBox3.Checked Then
                            valtemp = x And 32
                            If valtemp <> 0 Then valtemp = 1
                            tab3(0) = valtemp
                        End If
                        If CheckBox4.Checked Then
                            valtemp = x And 64
                            If valtemp <> 0 Then valtemp = 1
                            tab4(0) = valtemp
                        End If
                        t = 1
                    End If
                End If
            Loop

            Label9.Text = "> ACQUISITION ..."
            Label9.Refresh()
        End If

        SetPriorityClass(hProcess, ProcessPriorityClass.RealTime)
        MaStopWatch.Start()

        For i = t To nbremesures - 1
            x = porting.PortIn(889)
            If CheckBox1.Checked Then
                valtemp = x And 8
                If valtemp <> 0 Then valtemp = 1
                tab1(i) = valtemp
            End If
            If CheckBox2.Checked Then
                valtemp = x And 16
                If valtemp <> 0 Then valtemp = 1
                tab2(i) = valtemp
            End If
            If CheckBox3.Checked Then
                valtemp = x And 32
                If valtemp <> 0 Then valtemp = 1
                tab3(i) = valtemp
            End If
            If CheckBox4.Checked Then
                valtemp = x And 64
                If valtemp <> 0 Then valtemp = 1
                tab4(i) = valtemp
            End If
        Next

        tempstotal = MaStopWatch.Elapsed.TotalSeconds * 1000000

        My.Computer.Audio.Play("listeclick.wav", AudioPlayMode.WaitToComplete)
        Label9.Text = "> AFFICHAGE ..."
        Label9.Refresh()
        Label1.Text = tempstotal.ToString & " µS pour " & TextBox1.Text & " mesures = 1 mesure toutes les " & tempstotal / TextBox1.Text & " µS."

        MaStopWatch.Reset()
        SetPriorityClass(hProcess, ProcessPriorityClass.Normal)

        If CheckBox1.Checked Then Chart1.Series("Series1").Points.DataBindY(tab1)
        If CheckBox2.Checked Then Chart2.Series("Series1").Points.DataBindY(tab2)
        If CheckBox3.Checked Then Chart3.Series("Series1").Points.DataBindY(tab3)
        If CheckBox4.Checked Then Chart4.Series("Series1").Points.DataBindY(tab4)

        Button1_Click()

        If TextBox1.Text <= 10000 Then Chart1.Series(0).ToolTip = "#INDEX"
        Label9.Text = "> READY"

    End Sub

    Public Sub Button1_Click() Handles Button1.Click
        Dim cpt, plusetroit, plusetroitpos, step1, z As Integer
        Label4.Text = ".............................."
        Label4.Refresh()
        Label5.Text = ".............................."
        Label5.Refresh()
        Label6.Text = ".............................."
        Label6.Refresh()
        Label7.Text = ".............................."
        Label7.Refresh()

        If Chart1.Series(0).Points.Count <> 0 Then
            step1 = Chart1.Series(0).Points.Item(0).YValues(0)
            plusetroit = TextBox1.Text
            plusetroitpos = -1
            z = plusetroit
            For Each point As DataVisualization.Charting.DataPoint In Chart1.Series(0).Points
                plusetroitpos += 1
                If point.YValues(0) = step1 Then
                    cpt += 1
                Else
                    If cpt < plusetroit Then
                        plusetroit = cpt
                        z = plusetroitpos
                    End If
                    step1 = point.YValues(0)
                    cpt = 0
                End If
            Next
            Label4.Text = "b0 : Signal le plus court (pos " & z - plusetroit & ") : " & (plusetroit + 1) * (tempstotal / TextBox1.Text) & " µS. (--> " & 1000000 / (plusetroit * (tempstotal / TextBox1.Text)) & " bits/s ?)"
        Else
            Label4.Text = "b0 : Pas de signal."
        End If

        If Chart2.Series(0).Points.Count <> 0 Then
            step1 = Chart2.Series(0).Points.Item(0).YValues(0)
            plusetroit = TextBox1.Text
            plusetroitpos = -1
            z = plusetroit
            cpt = 0
            For Each point As DataVisualization.Charting.DataPoint In Chart2.Series(0).Points
                plusetroitpos += 1
                If point.YValues(0) = step1 Then
                    cpt += 1
                Else
                    If cpt < plusetroit Then
                        plusetroit = cpt
                        z = plusetroitpos
                    End If
                    step1 = point.YValues(0)
                    cpt = 0
                End If
            Next
            Label5.Text = "b1 : Signal le plus court (pos " & z - plusetroit & ") : " & (plusetroit + 1) * (tempstotal / TextBox1.Text) & " µS. (--> " & 1000000 / (plusetroit * (tempstotal / TextBox1.Text)) & " bits/s ?)"
        Else
            Label5.Text = "b1 : Pas de signal."
        End If

        If Chart3.Series(0).Points.Count <> 0 Then
            step1 = Chart3.Series(0).Points.Item(0).YValues(0)
            plusetroit = TextBox1.Text
            plusetroitpos = -1
            z = plusetroit
            cpt = 0
            For Each point As DataVisualization.Charting.DataPoint In Chart3.Series(0).Points
                plusetroitpos += 1
                If point.YValues(0) = step1 Then
                    cpt += 1
                Else
                    If cpt < plusetroit Then
                        plusetroit = cpt
                        z = plusetroitpos
                    End If
                    step1 = point.YValues(0)
                    cpt = 0
                End If
            Next
            Label6.Text = "b2 : Signal le plus court (pos " & z - plusetroit & ") : " & (plusetroit + 1) * (tempstotal / TextBox1.Text) & " µS. (--> " & 1000000 / (plusetroit * (tempstotal / TextBox1.Text)) & " bits/s ?)"
        Else
            Label6.Text = "b2 : Pas de signal."
        End If

        If Chart4.Series(0).Points.Count <> 0 Then
            step1 = Chart4.Series(0).Points.Item(0).YValues(0)
            plusetroit = TextBox1.Text
            plusetroitpos = -1
            z = plusetroit
            cpt = 0
            For Each point As DataVisualization.Charting.DataPoint In Chart4.Series(0).Points
                plusetroitpos += 1
                If point.YValues(0) = step1 Then
                    cpt += 1
                Else
                    If cpt < plusetroit Then
                        plusetroit = cpt
                        z = plusetroitpos
                    End If
                    step1 = point.YValues(0)
                    cpt = 0
                End If
            Next
            Label7.Text = "b3 : Signal le plus court (pos " & z - plusetroit & ") : " & (plusetroit + 1) * (tempstotal / TextBox1.Text) & " µS. (--> " & 1000000 / (plusetroit * (tempstotal / TextBox1.Text)) & " bits/s ?)"
        Else
            Label7.Text = "b3 : Pas de signal."
        End If


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim MaStopWatch As New Stopwatch
        Dim i As Integer
        Dim MaRand As New Random
        Dim chiffre As Double

        ReDim tab1(CInt(TextBox1.Text) - 1)

        Chart1.Series.Clear()
        Chart1.Series.Add("Series1")
        Chart1.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Line

        Label4.Text = "b0 :"
        Label5.Text = "b1 :"
        Label6.Text = "b2 :"
        Label7.Text = "b3 :"
        Label9.Text = "> ACQUISITION ..."
        Label9.Refresh()

        MaStopWatch.Start()
        For i = 0 To CInt(TextBox1.Text) - 1
            If MaRand.NextDouble > 0.95 Then
                If chiffre = 1 Then
                    chiffre = 0
                Else
                    chiffre = 1
                End If
            End If
            tab1(i) = chiffre
        Next

        tempstotal = MaStopWatch.Elapsed.TotalSeconds * 1000000
        Label1.Text = tempstotal.ToString & " µS pour " & TextBox1.Text & " mesures = 1 mesure toutes les " & tempstotal / TextBox1.Text & " µS."

        MaStopWatch.Reset()
        Label9.Text = "> READY"
        My.Computer.Audio.Play("listeclick.wav", AudioPlayMode.WaitToComplete)

        Label9.Text = "> AFFICHAGE ..."
        Label9.Refresh()
        Label1.Text = tempstotal.ToString & " µS pour " & TextBox1.Text & " mesures = 1 mesure toutes les " & tempstotal / TextBox1.Text & " µS."
        MaStopWatch.Reset()

        Chart1.Series("Series1").Points.DataBindY(tab1)
        Label9.Text = "> READY"
        Label9.Refresh()
        Button1_Click()
        If TextBox1.Text <= 10000 Then Chart1.Series(0).ToolTip = "#INDEX"

    End Sub


    Private Sub Chart1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseClick
        Dim datapoint As DataVisualization.Charting.HitTestResult
        If e.Button <> Windows.Forms.MouseButtons.Right Then Exit Sub
        datapoint = Chart1.HitTest(e.X, e.Y)
        If datapoint.ChartElementType = DataVisualization.Charting.ChartElementType.DataPoint Then
            Label9.Text = "> REMOVING ..."
            Label9.Refresh()
            Chart1.Series("Series1").Points.RemoveAt(datapoint.PointIndex)
            Label9.Text = "> READY"
            Label9.Refresh()
        End If
    End Sub


    Private Sub Chart2_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart2.MouseClick
        Dim datapoint As DataVisualization.Charting.HitTestResult
        If e.Button <> Windows.Forms.MouseButtons.Right Then Exit Sub
        datapoint = Chart2.HitTest(e.X, e.Y)
        If datapoint.ChartElementType = DataVisualization.Charting.ChartElementType.DataPoint Then
            Label9.Text = "> REMOVING ..."
            Label9.Refresh()
            Chart2.Series("Series1").Points.RemoveAt(datapoint.PointIndex)
            Label9.Text = "> READY"
            Label9.Refresh()
        End If
    End Sub

    Private Sub Chart3_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart3.MouseClick
        Dim datapoint As DataVisualization.Charting.HitTestResult
        If e.Button <> Windows.Forms.MouseButtons.Right Then Exit Sub
        datapoint = Chart3.HitTest(e.X, e.Y)
        If datapoint.ChartElementType = DataVisualization.Charting.ChartElementType.DataPoint Then
            Label9.Text = "> REMOVING ..."
            Label9.Refresh()
            Chart3.Series("Series1").Points.RemoveAt(datapoint.PointIndex)
            Label9.Text = "> READY"
            Label9.Refresh()
        End If
    End Sub

    Private Sub Chart4_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart4.MouseClick
        Dim datapoint As DataVisualization.Charting.HitTestResult
        If e.Button <> Windows.Forms.MouseButtons.Right Then Exit Sub
        datapoint = Chart4.HitTest(e.X, e.Y)
        If datapoint.ChartElementType = DataVisualization.Charting.ChartElementType.DataPoint Then
            Label9.Text = "> REMOVING ..."
            Label9.Refresh()
            Chart4.Series("Series1").Points.RemoveAt(datapoint.PointIndex)
            Label9.Text = "> READY"
            Label9.Refresh()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim i, nbretab1, u As Integer

        SaveFileDialog1.InitialDirectory = Environment.CurrentDirectory()
        If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
        Label9.Text = "> SAVING ..."
        Label9.Refresh()
        ProgressBar1.Visible = True
        If Chart1.Series(0).Points.Count <> 0 Then
            u = 0
            For Each point As DataVisualization.Charting.DataPoint In Chart1.Series(0).Points
                tab1(u) = point.YValues(0)
                u += 1
            Next
            ReDim Preserve tab1(u - 1)
        End If

        nbretab1 = tab1.GetLength(0)
        ProgressBar1.Maximum = nbretab1
        For i = 0 To nbretab1 - 1
            Write(1, tab1(i))
            ProgressBar1.Value = i
        Next
        FileClose(1)
        ProgressBar1.Visible = False
        Label9.Text = "> READY"
        Label9.Refresh()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim i, j As Integer

        OpenFileDialog1.InitialDirectory = Environment.CurrentDirectory()
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        ProgressBar1.Maximum = FileLen(OpenFileDialog1.FileName) / 2 ' La "longueur" d'un fichier binaire vaut le nombre d'octets qui constituent le fichier
        ReDim tab1(ProgressBar1.Maximum)

        FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)
        Label9.Text = "> LOADING ..."
        Label9.Refresh()
        ProgressBar1.Visible = True
        i = 0
        Try
            While Not EOF(1)
                Input(1, tab1(i))
                i += 1
                ProgressBar1.Value = i
            End While
        Finally
            FileClose(1)
        End Try

        Chart1.Series.Clear()
        Chart1.Series.Add("Series1")
        Chart1.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Line
        For j = 0 To i - 1
            Chart1.Series(0).Points.AddY(tab1(j))
        Next
        ProgressBar1.Visible = False
        Label9.Text = "> READY"
        Label9.Refresh()

    End Sub


    Private Sub Panel3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseDown
        If e.Button = MouseButtons.Left Then
            x = e.X
            y = e.Y
        End If
    End Sub

    Private Sub Panel3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Panel3.Left += e.X - x
            Panel3.Top += e.Y - y
        End If
    End Sub

    Private Sub Panel4_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDown
        If e.Button = MouseButtons.Left Then
            x = e.X
            y = e.Y
        End If
    End Sub

    Private Sub Panel4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Panel4.Left += e.X - x
            Panel4.Top += e.Y - y
        End If
    End Sub

    Private Sub Panel5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel5.MouseDown
        If e.Button = MouseButtons.Left Then
            x = e.X
            y = e.Y
        End If
    End Sub

    Private Sub Panel5_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel5.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Panel5.Left += e.X - x
            Panel5.Top += e.Y - y
        End If
    End Sub

    Private Sub Panel6_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel6.MouseDown
        If e.Button = MouseButtons.Left Then
            x = e.X
            y = e.Y
        End If
    End Sub

    Private Sub Panel6_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel6.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Panel6.Left += e.X - x
            Panel6.Top += e.Y - y
        End If
    End Sub

    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Leave
        If Not IsNumeric(TextBox1.Text) Then TextBox1.Text = 1
        If CInt(TextBox1.Text) = 0 Then TextBox1.Text = 1
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim i, nbretab2, u As Integer

        SaveFileDialog1.InitialDirectory = Environment.CurrentDirectory()
        If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
        Label9.Text = "> SAVING ..."
        Label9.Refresh()
        ProgressBar2.Visible = True
        If Chart2.Series(0).Points.Count <> 0 Then
            u = 0
            For Each point As DataVisualization.Charting.DataPoint In Chart2.Series(0).Points
                tab2(u) = point.YValues(0)
                u += 1
            Next
            ReDim Preserve tab2(u - 1)
        End If

        nbretab2 = tab2.GetLength(0)
        ProgressBar2.Maximum = nbretab2
        For i = 0 To nbretab2 - 1
            Write(1, tab2(i))
            ProgressBar2.Value = i
        Next
        FileClose(1)
        ProgressBar2.Visible = False
        Label9.Text = "> READY"
        Label9.Refresh()

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim i, nbretab3, u As Integer

        SaveFileDialog1.InitialDirectory = Environment.CurrentDirectory()
        If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
        Label9.Text = "> SAVING ..."
        Label9.Refresh()
        ProgressBar3.Visible = True
        If Chart3.Series(0).Points.Count <> 0 Then
            u = 0
            For Each point As DataVisualization.Charting.DataPoint In Chart3.Series(0).Points
                tab3(u) = point.YValues(0)
                u += 1
            Next
            ReDim Preserve tab3(u - 1)
        End If

        nbretab3 = tab3.GetLength(0)
        ProgressBar3.Maximum = nbretab3
        For i = 0 To nbretab3 - 1
            Write(1, tab3(i))
            ProgressBar3.Value = i
        Next
        FileClose(1)
        ProgressBar3.Visible = False
        Label9.Text = "> READY"
        Label9.Refresh()

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim i, nbretab4, u As Integer

        SaveFileDialog1.InitialDirectory = Environment.CurrentDirectory()
        If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
        Label9.Text = "> SAVING ..."
        Label9.Refresh()
        ProgressBar4.Visible = True
        If Chart4.Series(0).Points.Count <> 0 Then
            u = 0
            For Each point As DataVisualization.Charting.DataPoint In Chart4.Series(0).Points
                tab4(u) = point.YValues(0)
                u += 1
            Next
            ReDim Preserve tab4(u - 1)
        End If

        nbretab4 = tab4.GetLength(0)
        ProgressBar4.Maximum = nbretab4
        For i = 0 To nbretab4 - 1
            Write(1, tab4(i))
            ProgressBar4.Value = i
        Next
        FileClose(1)
        ProgressBar4.Visible = False
        Label9.Text = "> READY"
        Label9.Refresh()

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim i, j As Integer

        OpenFileDialog1.InitialDirectory = Environment.CurrentDirectory()
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        ProgressBar2.Maximum = FileLen(OpenFileDialog1.FileName) / 2 ' La "longueur" d'un fichier binaire vaut le nombre d'octets qui constituent le fichier
        ReDim tab2(ProgressBar2.Maximum)

        FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)
        Label9.Text = "> LOADING ..."
        Label9.Refresh()
        ProgressBar2.Visible = True
        i = 0
        Try
            While Not EOF(1)
                Input(1, tab2(i))
                i += 1
                ProgressBar2.Value = i
            End While
        Finally
            FileClose(1)
        End Try

        Chart2.Series.Clear()
        Chart2.Series.Add("Series1")
        Chart2.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Line
        For j = 0 To i - 1
            Chart2.Series(0).Points.AddY(tab2(j))
        Next
        ProgressBar2.Visible = False
        Label9.Text = "> READY"
        Label9.Refresh()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim i, j As Integer

        OpenFileDialog1.InitialDirectory = Environment.CurrentDirectory()
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        ProgressBar3.Maximum = FileLen(OpenFileDialog1.FileName) / 2 ' La "longueur" d'un fichier binaire vaut le nombre d'octets qui constituent le fichier
        ReDim tab3(ProgressBar3.Maximum)

        FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)
        Label9.Text = "> LOADING ..."
        Label9.Refresh()
        ProgressBar3.Visible = True
        i = 0
        Try
            While Not EOF(1)
                Input(1, tab3(i))
                i += 1
                ProgressBar3.Value = i
            End While
        Finally
            FileClose(1)
        End Try

        Chart3.Series.Clear()
        Chart3.Series.Add("Series1")
        Chart3.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Line
        For j = 0 To i - 1
            Chart3.Series(0).Points.AddY(tab3(j))
        Next
        ProgressBar3.Visible = False
        Label9.Text = "> READY"
        Label9.Refresh()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim i, j As Integer

        OpenFileDialog1.InitialDirectory = Environment.CurrentDirectory()
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        ProgressBar4.Maximum = FileLen(OpenFileDialog1.FileName) / 2 ' La "longueur" d'un fichier binaire vaut le nombre d'octets qui constituent le fichier
        ReDim tab4(ProgressBar4.Maximum)

        FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)
        Label9.Text = "> LOADING ..."
        Label9.Refresh()
        ProgressBar4.Visible = True
        i = 0
        Try
            While Not EOF(1)
                Input(1, tab4(i))
                i += 1
                ProgressBar4.Value = i
            End While
        Finally
            FileClose(1)
        End Try

        Chart4.Series.Clear()
        Chart4.Series.Add("Series1")
        Chart4.Series("Series1").ChartType = DataVisualization.Charting.SeriesChartType.Line
        For j = 0 To i - 1
            Chart4.Series(0).Points.AddY(tab4(j))
        Next
        ProgressBar4.Visible = False
        Label9.Text = "> READY"
        Label9.Refresh()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Panel3.Visible = False
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Panel4.Visible = False
    End Sub
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Panel5.Visible = False
    End Sub
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Panel6.Visible = False
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim stream As New IO.MemoryStream
        Panel3.Location = New Point(12, 345)
        Panel3.Visible = True
        Chart1.BackColor = Color.PaleGoldenrod
        Chart1.SaveImage(stream, Drawing.Imaging.ImageFormat.Jpeg)
        Chart1.BackColor = Color.White
        stream.Position = 0
        Panel3.BackgroundImage = Bitmap.FromStream(stream)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim stream As New IO.MemoryStream
        Panel4.Location = New Point(12, 455)
        Panel4.Visible = True
        Chart2.BackColor = Color.PaleGoldenrod
        Chart2.SaveImage(stream, Drawing.Imaging.ImageFormat.Jpeg)
        Chart2.BackColor = Color.White
        stream.Position = 0
        Panel4.BackgroundImage = Bitmap.FromStream(stream)
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim stream As New IO.MemoryStream
        Panel5.Location = New Point(12, 565)
        Panel5.Visible = True
        Chart3.BackColor = Color.PaleGoldenrod
        Chart3.SaveImage(stream, Drawing.Imaging.ImageFormat.Jpeg)
        Chart3.BackColor = Color.White
        stream.Position = 0
        Panel5.BackgroundImage = Bitmap.FromStream(stream)
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim stream As New IO.MemoryStream
        Panel6.Location = New Point(12, 670)
        Panel6.Visible = True
        Chart4.BackColor = Color.PaleGoldenrod
        Chart4.SaveImage(stream, Drawing.Imaging.ImageFormat.Jpeg)
        Chart4.BackColor = Color.White
        stream.Position = 0
        Panel6.BackgroundImage = Bitmap.FromStream(stream)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If Label10.Text < 5 Then
            Label10.Text += 1
            Chart1.Series("Series1").BorderWidth = Label10.Text
            Chart2.Series("Series1").BorderWidth = Label10.Text
            Chart3.Series("Series1").BorderWidth = Label10.Text
            Chart4.Series("Series1").BorderWidth = Label10.Text
        End If
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        If Label10.Text > 1 Then
            Label10.Text -= 1
            Chart1.Series("Series1").BorderWidth = Label10.Text
            Chart2.Series("Series1").BorderWidth = Label10.Text
            Chart3.Series("Series1").BorderWidth = Label10.Text
            Chart4.Series("Series1").BorderWidth = Label10.Text
        End If
    End Sub

    Private Sub AProposToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AProposToolStripMenuItem.Click
        Form2.Show()
    End Sub

    Private Sub QuitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitterToolStripMenuItem.Click
        End
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Dim i, t, itemposition, occurences, plusgrocpt, plusgros, z, coef, valeur1, nbremesures, longueur As Integer
        Dim temp(tab1.GetLength(0) - 1) As Integer
        Dim valafficher() As Object
        Dim tabvaleurs(tab1.GetLength(0) - 1) As Integer
        Dim textebinaire As String
        Dim hexadeccimal As String
        Dim y As Object

        If Not IsNumeric(TextBox2.Text) Then CheckBox5.Checked = True

        If Chart1.Series(0).Points.Count <> 0 Then
            t = 0
            For Each point As DataVisualization.Charting.DataPoint In Chart1.Series(0).Points
                tab1(t) = point.YValues(0)
                t += 1
            Next
            ReDim Preserve tab1(t - 1)
        End If

        SaveFileDialog2.InitialDirectory = Environment.CurrentDirectory()
        SaveFileDialog2.FileName = "Analyse b0"
        If SaveFileDialog2.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        FileOpen(1, SaveFileDialog2.FileName, OpenMode.Output)
        Label9.Text = "> SAVING ..."
        Label9.Refresh()
        ProgressBar1.Visible = True
        ProgressBar1.Maximum = tab1.GetLength(0)
        PrintLine(1, "VALEURS MESUREES (syntaxe: nbre de steps, à 0 ou à 1, nbre de steps, à 0 ou à 1, ...etc)")
        PrintLine(1, "Valeur du step : " & tempstotal / TextBox1.Text & " µS.")
        WriteLine(1)

        valeur1 = tab1(0)
        occurences = 1
        itemposition = 0
        ' Sur la mesure globale, calcul des valeurs successives :

        For i = 1 To tab1.GetLength(0) - 1
            If tab1(i) = valeur1 Then
                occurences += 1
            Else
                If occurences = 1 Then
                    occurences = 2
                    valeur1 = tab1(i)
                Else
                    Write(1, occurences, valeur1)
                    temp(itemposition) = occurences
                    tabvaleurs(itemposition) = valeur1
                    occurences = 1
                    itemposition += 1
                    valeur1 = tab1(i)
                End If
            End If
            ProgressBar1.Value = i
        Next

        Write(1, occurences, valeur1)
        temp(itemposition) = occurences
        tabvaleurs(itemposition) = valeur1
        ReDim Preserve temp(itemposition)
        ReDim Preserve tabvaleurs(itemposition)


        If CheckBox5.Checked Then
            For i = 0 To itemposition
                valeur1 = temp(i)
                coef = valeur1 / 10
                occurences = 0
                plusgros = 0

                For t = 0 To itemposition
                    If Math.Abs(temp(t) - valeur1) < coef Then
                        plusgros += temp(t)
                        occurences += 1
                        temp(t) = 0
                    End If
                Next

                plusgros = Math.Round(plusgros / occurences)

                For t = 0 To itemposition
                    If temp(t) = 0 Then
                        temp(t) = plusgros
                    End If
                Next
            Next

        Else

            nbremesures = TextBox2.Text
            For i = 0 To itemposition
                valeur1 = Math.Round(temp(i) / nbremesures) * nbremesures
                If valeur1 = 0 Then valeur1 = nbremesures
                temp(i) = valeur1
            Next
        End If

        WriteLine(1)
        WriteLine(1)
        PrintLine(1, "VALEURS CORRIGEES (syntaxe: nbre de steps, à 0 ou à 1, nbre de steps, à 0 ou à 1, ...etc)")
        WriteLine(1)
        For i = 0 To itemposition
            Write(1, temp(i), tabvaleurs(i))
        Next

        ReDim valafficher(itemposition)
        System.Array.Copy(temp, valafficher, itemposition + 1)

        System.Array.Sort(temp)

        Label9.Text = "> RECH +Freq ..."
        Label9.Refresh()

        plusgrocpt = 0
        z = temp(0)
        occurences = 1
        For i = 1 To itemposition
            If temp(i) = temp(i - 1) Then
                occurences += 1
            Else
                If occurences > plusgrocpt Then
                    plusgrocpt = occurences
                    z = temp(i - 1)
                End If
                occurences = 1
            End If
        Next
        If occurences > plusgrocpt Then
            plusgrocpt = occurences
            z = temp(itemposition)
        End If

        WriteLine(1)
        WriteLine(1)
        PrintLine(1, "Durée la plus fréquente : " & z & " steps")

        Label9.Text = "> RECH +Petite ..."
        Label9.Refresh()

        valeur1 = temp(0)

        For i = 1 To itemposition
            If temp(i) < valeur1 Then
                valeur1 = temp(i)
            End If
        Next

        PrintLine(1, "Durée la plus courte :    " & valeur1 & " steps")

        longueur = Math.Round(z / valeur1)

        PrintLine(1, "+Freq/+Courte = " & z / valeur1 & " --> " & longueur)

        nbremesures = Math.Round(z / longueur)

        PrintLine(1, "+Freq/" & longueur & " = " & z / longueur & " --> " & nbremesures)
        PrintLine(1, " Donc 1 bit = " & nbremesures & " steps de " & tempstotal / TextBox1.Text & " µS --> 1 bit = " & nbremesures * (tempstotal / TextBox1.Text) & " µS. (" & 1000000 / (nbremesures * (tempstotal / TextBox1.Text)) & " bits/seconde).")
        WriteLine(1)
        WriteLine(1)
        PrintLine(1, "VALEURS CORRIGEES (nbre de bits) :")
        WriteLine(1)
        Label9.Text = "> CORRECTIONS ..."
        Label9.Refresh()

        For i = 0 To itemposition
            valafficher(i) = Math.Round(valafficher(i) / nbremesures)
            Write(1, valafficher(i), tabvaleurs(i))
        Next

        WriteLine(1)
        WriteLine(1)
        PrintLine(1, "VALEURS BINAIRES OBTENUES :")
        WriteLine(1)
        Label9.Text = "> CALCUL BINAIRES ..."
        Label9.Refresh()
        ReDim temp(tab1.GetLength(0) - 1)
        longueur = 0

        For i = 0 To itemposition
            For y = 1 To valafficher(i)
                If tabvaleurs(i) = 0 Then
                    temp(longueur) = 0
                Else
                    temp(longueur) = 1
                End If
                longueur += 1
            Next
        Next

        ReDim Preserve temp(longueur - 1)

        For i = 0 To longueur - 1
            Write(1, temp(i))
        Next

        WriteLine(1)
        WriteLine(1)
        PrintLine(1, "VALEURS HEXADECIMALES OBTENUES :")
        WriteLine(1)
        Label9.Text = "> CALCUL HEXAS ..."
        Label9.Refresh()

        textebinaire = ""

        For i = 0 To longueur - 1
            textebinaire &= Hex(temp(i))
        Next


        While Not Len(textebinaire) Mod 8 = 0
            textebinaire &= "0"
        End While

        For z = 1 To Len(textebinaire) Step 8
            hexadeccimal = Hex(Convert.ToInt32(Mid(textebinaire, z, 8), 2))
            If Len(hexadeccimal) < 2 Then hexadeccimal = "0" & hexadeccimal
            Print(1, hexadeccimal & " ")
        Next

        WriteLine(1)
        WriteLine(1)
        PrintLine(1, "ASCII :")
        WriteLine(1)

        For z = 1 To Len(textebinaire) Step 8
            Print(1, ChrW(Convert.ToInt32(Mid(textebinaire, z, 8), 2)))
        Next

        WriteLine(1)
        WriteLine(1)
        PrintLine(1, "----------- EOF -------------")
        WriteLine(1)

        FileClose(1)
        ProgressBar1.Visible = False
        Label9.Text = "> READY"
        Label9.Refresh()
        Process.Start("notepad.exe", """" & SaveFileDialog2.FileName & """")

    End Sub

    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        RadioButton2.Checked = True
    End Sub
    Private Sub CheckBox5_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckStateChanged
        If CheckBox5.Checked Then TextBox2.Text = ""
    End Sub
    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        RadioButton2.Checked = True
    End Sub
    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        RadioButton2.Checked = True
    End Sub
    Private Sub RadioButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.Click
        RadioButton2.Checked = True
    End Sub
    Private Sub TextBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.Click
        CheckBox5.Checked = False
    End Sub

End Class
