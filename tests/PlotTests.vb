''' <summary>
''' Drives the main window's plot button and its menus the way a user would, then reads the chart
''' series, axes and controls. Each test builds a fresh main window with NewMain and fills the relay
''' settings with SetCurve. Warnings counts the modal messages that invalid input raises. Series 1
''' holds relay 1's curve, series 3 holds relay 3's curve, and series 21 holds the test points, as
''' the relay number and the asserts show.
''' </summary>
Public Class PlotTests

    <Fact>
    Sub PlotsTheSelectedCurve()
        Dim f = NewMain()
        SetCurve(f, f.RadioButton1, "IEC", "NORMAL INVERSA", "1", "0.1")
        f.ToolStripButton1.PerformClick()

        Dim curve = f.Chart1.Series(1)
        ' The series name starts with the relay number typed in TextBox21, "1", followed by a
        ' dash.
        Assert.Equal("1- ", curve.Name.Substring(0, 3))
        Assert.True(curve.Points.Count > 4000)
        ' Samples the first, tenth, hundred-and-first and last points against the IEC normal
        ' inverse formula, to three decimals.
        For Each i In {0, 9, 100, curve.Points.Count - 1}
            Dim p = curve.Points(i)
            Assert.Equal(IecNormal(p.XValue, 0.1), p.YValues(0), 3)
        Next
        ' With Ip 1, the first plotted point is at 1.1 times Ip rather than at 1, where the
        ' formula's denominator 1^0.02 − 1 would be zero.
        Assert.Equal(1.1, curve.Points(0).XValue, 4)
    End Sub

    <Fact>
    Sub DefiniteTimeDrawsTwoSteps()
        Dim f = NewMain()
        ' Ip 2 at 0.5 s, then a second threshold of 10 at 0.1 s, passed through SetCurve's pickup
        ' and instant-time arguments.
        SetCurve(f, f.RadioButton1, "ANSI", "TIEMPO DEFINIDO", "2", "0.5", "10", "0.1")
        f.ToolStripButton1.PerformClick()

        Dim points = f.Chart1.Series(1).Points.Cast(Of DataVisualization.Charting.DataPoint)().ToList()
        Assert.Equal(2, points(0).XValue, 4)
        Assert.Equal(0.5, points(0).YValues(0), 4)
        ' The curve stays flat at 0.5 s between 2 and 10 (checked near 6), drops to 0.1 s at 10,
        ' and runs at 0.1 s to 100.
        Assert.Contains(points, Function(p) Math.Abs(p.XValue - 6) < 0.05 And p.YValues(0) = 0.5)
        Assert.Contains(points, Function(p) p.XValue = 10 And Math.Abs(p.YValues(0) - 0.1) < 0.001)
        Assert.Equal(100, points.Last().XValue, 4)
        Assert.Equal(0.1, points.Last().YValues(0), 4)

        ' A negative threshold, second one empty: refused, and the steps end.
        SetCurve(f, f.RadioButton1, "ANSI", "TIEMPO DEFINIDO", "-2", "0.5")
        Assert.Equal(1, Warnings(Sub() f.ToolStripButton1.PerformClick()))
    End Sub

    <Fact>
    Sub WrongSettingsAreRefusedAndNothingIsPlotted()
        Dim f = NewMain()
        f.TextBox21.Text = "1"
        ' With only the relay number typed, the plot is refused with exactly one warning.
        Assert.Equal(1, Warnings(Sub() f.ToolStripButton1.PerformClick()))

        ' Each case breaks one thing in an otherwise valid IEC setting: relay number 21, empty Ip,
        ' empty dial, a pickup of 0.5 below Ip 1, ANSI MUY INVERSA chosen with the fourth
        ' manufacturer, or an empty curve.
        Dim cases As New List(Of Action(Of Form1)) From {
            Sub(x) x.TextBox21.Text = "21",
            Sub(x) x.TextBox1.Text = "",
            Sub(x) x.TextBox2.Text = "",
            Sub(x) x.TextBox3.Text = "0.5",
            Sub(x) SetCurve(x, x.RadioButton4, "ANSI", "MUY INVERSA", "1", "0.3"),
            Sub(x) x.ComboBox2.Text = ""}
        For Each wrong In cases
            SetCurve(f, f.RadioButton1, "IEC", "NORMAL INVERSA", "1", "0.1")
            wrong(f)
            ' The series is cleared first, so a count of zero afterwards shows the refused click
            ' added nothing.
            f.Chart1.Series(1).Points.Clear()
            Assert.Equal(1, Warnings(Sub() f.ToolStripButton1.PerformClick()))
            Assert.Equal(0, f.Chart1.Series(1).Points.Count)
        Next
    End Sub

    <Fact>
    Sub StandardsCurvesAndTheEquationFollowTheManufacturer()
        Dim f = NewMain()
        f.RadioButton5.Checked = True
        ' Each manufacturer radio button refills the standards list. The fifth offers ANSI and
        ' IEC, the second offers IEEE, IEC and IAC.
        Assert.Equal({"ANSI", "IEC"}, f.ComboBox1.Items.Cast(Of String)())
        Assert.NotNull(f.PictureBox7.Image)
        f.ComboBox1.SelectedItem = "IEC"
        Assert.Equal({"CURVA A", "CURVA B", "CURVA C", "INVERSA CORTA", "TIEMPO DEFINIDO"}, f.ComboBox2.Items.Cast(Of String)())
        ' The curve picture stays empty until a curve is picked, then shows an image.
        Assert.Null(f.PictureBox6.Image)
        f.ComboBox2.SelectedItem = "CURVA B"
        Assert.NotNull(f.PictureBox6.Image)

        f.RadioButton2.Checked = True
        Assert.Equal({"IEEE", "IEC", "IAC"}, f.ComboBox1.Items.Cast(Of String)())
        f.ComboBox1.SelectedItem = "IAC"
        Assert.Equal("INVERSA", f.ComboBox2.Items(0))
    End Sub

    <Fact>
    Sub PrimaryAndSecondaryValuesSetTheAxesAndTheBoxes()
        Dim f = NewMain()
        Dim x = f.Chart1.ChartAreas(0).AxisX
        ' Primary values set the X axis to 10–10000 and secondary values set it to 0.1–100. Each
        ' choice unchecks the other and swaps which of TextBox7 and TextBox9 is enabled.
        f.ValoresPrimariosToolStripMenuItem.PerformClick()
        Assert.Equal({10.0, 10000.0}, {x.Minimum, x.Maximum})
        Assert.False(f.ValoresSecundariosToolStripMenuItem.Checked)
        Assert.False(f.TextBox7.Enabled)
        Assert.True(f.TextBox9.Enabled)

        f.ValoresSecundariosToolStripMenuItem.PerformClick()
        Assert.Equal({0.1, 100.0}, {x.Minimum, x.Maximum})
        Assert.False(f.ValoresPrimariosToolStripMenuItem.Checked)
        Assert.True(f.TextBox7.Enabled)
        Assert.False(f.TextBox9.Enabled)
    End Sub

    <Fact>
    Sub CleanCurveBackgroundAndPlotName()
        Dim f = NewMain()
        ' Relay 3 plots into series 3, which the clean button empties.
        SetCurve(f, f.RadioButton1, "IEC", "NORMAL INVERSA", "1", "0.1", relay:="3")
        f.ToolStripButton1.PerformClick()
        Assert.NotEqual(0, f.Chart1.Series(3).Points.Count)
        f.ToolStripButton8.PerformClick()
        Assert.Equal(0, f.Chart1.Series(3).Points.Count)

        f.FondoBlancoToolStripMenuItem1.PerformClick()
        Assert.Equal(Color.White, f.Chart1.ChartAreas(0).BackColor)
        f.FondoNegroToolStripMenuItem.PerformClick()
        Assert.Equal(Color.Black, f.Chart1.ChartAreas(0).BackColor)

        f.ToolStripTextBox1.Text = "Feeder 7"
        ' The title is copied on mouse-up, so the test raises the protected OnMouseUp on the
        ' hosted TextBox through reflection.
        GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.ToolStripTextBox1.TextBox, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
        Assert.Equal("Feeder 7", f.Chart1.Titles(0).Text)
    End Sub

    <Fact>
    Sub TestPointsArePlottedAndCleaned()
        Dim f = NewMain()
        f.CheckBox1.Checked = True
        f.TextBox5.Text = "2"
        f.TextBox6.Text = "1.5"
        f.CheckBox2.Checked = True
        f.TextBox11.Text = "4"
        ' A time of 0 on the second point raises one warning. Only the first point, at (2, 1.5),
        ' reaches series 21.
        f.TextBox12.Text = "0"
        Assert.Equal(1, Warnings(Sub() f.ToolStripButton4.PerformClick()))

        Dim points = f.Chart1.Series(21).Points
        Assert.Equal(1, points.Count)
        Assert.Equal({2.0, 1.5}, {points(0).XValue, points(0).YValues(0)})
        f.ToolStripButton6.PerformClick()
        Assert.Equal(0, points.Count)
    End Sub

End Class
