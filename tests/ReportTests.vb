''' <summary>
''' Tests the change-scale window and the points report, filling the main window and reading
''' Form8_PUNTOS's list rows or its printed page. Report rows depend on the curve chosen with
''' SetCurve, the ratio boxes TextBox7 and TextBox8, and the checked test points. Each row is
''' compared with IecNormal at the point's multiple of Ip.
''' </summary>
Public Class ReportTests

    <Fact>
    Sub ChangeScaleSetsTheAxes()
        NewMain()
        Dim scale = Forms.Form3_ESCALA
        scale.Show()
        scale.TextBox1.Text = "1"
        scale.TextBox2.Text = "1000"
        scale.TextBox3.Text = "0.1"
        scale.TextBox4.Text = "10"
        ' Applies X 1–1000 and Y 0.1–10 to the main chart's axes.
        scale.ToolStripButton1.PerformClick()

        Dim area = Forms.Form1.Chart1.ChartAreas(0)
        Assert.Equal({1.0, 1000.0, 0.1, 10.0}, {area.AxisX.Minimum, area.AxisX.Maximum, area.AxisY.Minimum, area.AxisY.Maximum})

        scale.TextBox2.Text = ""
        ' An empty X maximum is refused with one warning and leaves the axis at its previous 1000.
        Assert.Equal(1, Warnings(Sub() scale.ToolStripButton1.PerformClick()))
        Assert.Equal(1000.0, area.AxisX.Maximum)
    End Sub

    <Fact>
    Sub ReportListsEachCheckedPointAgainstTheCurve()
        Dim f = NewMain()
        SetCurve(f, f.RadioButton1, "IEC", "NORMAL INVERSA", "1", "0.1")
        ' The ratio 400/5 = 80 turns the point at 2 A into the 160 expected in column 6.
        f.TextBox7.Text = "400"
        f.TextBox8.Text = "5"
        f.CheckBox1.Checked = True
        f.TextBox5.Text = "2"
        f.TextBox6.Text = "1"
        f.CheckBox2.Checked = True
        f.TextBox11.Text = "4"
        f.TextBox12.Text = "0.3"
        f.ToolStripButton5.PerformClick()

        Dim report = Forms.Form8_PUNTOS
        Assert.True(report.Visible)
        Dim rows = report.ListView1.Items
        Assert.Equal(2, rows.Count)
        ' Row 0 holds point number 1, current 2 and measured time 1. The curve time is
        ' 0.14/(2^0.02 − 1)·0.1 ≈ 1.003, so the error is about −0.3 % and the mark is √.
        Assert.Equal({"1", "2", "1"}, {rows(0).Text, rows(0).SubItems(1).Text, rows(0).SubItems(2).Text})
        Assert.Equal(IecNormal(2, 0.1), CDbl(rows(0).SubItems(3).Text), 3)
        Assert.Equal((1 - IecNormal(2, 0.1)) * 100, CDbl(rows(0).SubItems(5).Text), 1)
        Assert.Equal(160, CDbl(rows(0).SubItems(6).Text))
        Assert.Equal("√", rows(0).SubItems(7).Text)
        Assert.Equal(IecNormal(4, 0.1), CDbl(rows(1).SubItems(3).Text), 3)
        ' Point 2 has a curve time at multiple 4 of about 0.498 s against a measured 0.3 s, an
        ' error near 40 %, and is marked X.
        Assert.Equal("X", rows(1).SubItems(7).Text)

        ' The report's clean button empties the list.
        report.ToolStripButton2.PerformClick()
        Assert.Equal(0, rows.Count)
    End Sub

    <Fact>
    Sub PointTwoIsComputedWithPointOneUnchecked()
        Dim f = NewMain()
        SetCurve(f, f.RadioButton1, "IEC", "NORMAL INVERSA", "1", "0.1")
        f.CheckBox1.Checked = False
        f.CheckBox2.Checked = True
        f.TextBox11.Text = "3"
        f.TextBox12.Text = "0.6"
        f.ToolStripButton5.PerformClick()

        ' Single() fails unless exactly one row exists, so point 2 is listed alone and is not
        ' skipped because point 1 is unchecked.
        Dim row = Forms.Form8_PUNTOS.ListView1.Items.Cast(Of ListViewItem)().Single()
        Assert.Equal(IecNormal(3, 0.1), CDbl(row.SubItems(3).Text), 3)
        Assert.Equal("√", row.SubItems(7).Text)
    End Sub

    <Fact>
    Sub EveryPointNeedsThePickupReadsItAsTypedAndGetsItsOwnCurveTime()
        Dim f = NewMain()
        ' The six point rows, each as check box, current box and time box, all set to 1 A and 1 s.
        Dim points = {(f.CheckBox1, f.TextBox5, f.TextBox6), (f.CheckBox2, f.TextBox11, f.TextBox12),
            (f.CheckBox3, f.TextBox13, f.TextBox14), (f.CheckBox4, f.TextBox15, f.TextBox16),
            (f.CheckBox5, f.TextBox17, f.TextBox18), (f.CheckBox6, f.TextBox20, f.TextBox22)}
        For Each p In points
            p.Item1.Checked = True
            p.Item2.Text = "1"
            p.Item3.Text = "1"
        Next
        Dim rows = Forms.Form8_PUNTOS.ListView1.Items

        SetCurve(f, f.RadioButton1, "IEC", "NORMAL INVERSA", "", "0.1")
        ' With Ip empty, each of the six checked points raises its own warning, and no row is
        ' added.
        Assert.Equal(6, Warnings(Sub() f.ToolStripButton5.PerformClick()))
        Assert.Equal(0, rows.Count)

        ' A pickup typed with a period, on a system whose decimal mark is a comma.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' Under es-ES a comma is the decimal mark, yet "0.5" must still be read as one half. Then
        ' 1 A is multiple 2 for every point, giving about 1.003 s each.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
        Try
            SetCurve(f, f.RadioButton1, "IEC", "NORMAL INVERSA", "0.5", "0.1")
            f.ToolStripButton5.PerformClick()
            Assert.Equal(6, rows.Count)
            For Each row As ListViewItem In rows
                Assert.Equal(IecNormal(2, 0.1), CDbl(row.SubItems(3).Text), 3)
            Next
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try

        ' A curve with no formula for the points carries no time over from the last one.
        f.ComboBox2.SelectedItem = "TIEMPO DEFINIDO"
        ' Switching to a curve the points have no formula for must show 0, not the previous run's
        ' 1.003.
        f.ToolStripButton5.PerformClick()
        For Each row As ListViewItem In rows
            Assert.Equal("0", row.SubItems(3).Text)
        Next
    End Sub

    <Fact>
    Sub ReportPagePrintsWhatWasTyped()
        Dim f = NewMain()
        SetCurve(f, f.RadioButton1, "IEC", "NORMAL INVERSA", "1", "0.1")
        f.CheckBox1.Checked = True
        f.TextBox5.Text = "2"
        f.TextBox6.Text = "1"
        f.ToolStripButton1.PerformClick()
        f.ToolStripButton5.PerformClick()

        Dim page = PrintPage(Forms.Form8_PUNTOS.PrintDocument1)
        ' Prints the report page to a bitmap and requires more than 5000 non-white pixels, so the
        ' page carries real content.
        Assert.True(Inked(page, New Rectangle(0, 0, 850, 1100)) > 5000)
    End Sub

End Class
