''' <summary>
''' Tests the numerical results window and the printed pages of the results and the chart. Each test
''' plots or tabulates through the main window and then reads Form4_RESULT_NUM's list or prints a
''' page to a bitmap with PrintPage. Inked counts the non-white pixels in chosen regions.
''' </summary>
Public Class ResultsTests

    <Fact>
    Sub NumericalResultsTabulateTheCurve()
        Dim f = NewMain()
        ' Ip 1, dial 0.1, and pickup 5 passed as the seventh argument. The table gets 5 rows, and
        ' row 1 is multiple 2 with 2 × 400/5 = 160 in the current column.
        SetCurve(f, f.RadioButton1, "IEC", "NORMAL INVERSA", "1", "0.1", "5")
        f.TextBox7.Text = "400"
        f.TextBox8.Text = "5"
        f.ToolStripButton2.PerformClick()

        Dim table = Forms.Form4_RESULT_NUM.ListView1
        Assert.True(Forms.Form4_RESULT_NUM.Visible)
        Assert.NotNull(Forms.Form4_RESULT_NUM.PictureBox7.Image)
        Assert.Equal(5, table.Items.Count)
        Assert.Equal("2", table.Items(1).Text)
        Assert.Equal(IecNormal(2, 0.1), CDbl(table.Items(1).SubItems(1).Text), 3)
        Assert.Equal(160, CDbl(table.Items(1).SubItems(2).Text), 3)

        ' The results window's own primary-values item must check both primary menus and uncheck
        ' both secondary ones.
        f.ValoresPrimariosToolStripMenuItem1.PerformClick()
        Assert.True(f.ValoresPrimariosToolStripMenuItem.Checked And f.ValoresPrimariosToolStripMenuItem1.Checked)
        Assert.False(f.ValoresSecundariosToolStripMenuItem.Checked Or f.ValoresSecundariosToolStripMenuItem1.Checked)
        SetCurve(f, f.RadioButton1, "IEC", "NORMAL INVERSA", "100", "0.1", "200")
        f.ToolStripButton2.PerformClick()
        ' In primary values, Ip 100 and pickup 200 give 21 rows. The last row, 200, is multiple 2
        ' and shows 200 unscaled in the current column.
        Assert.Equal(21, table.Items.Count)
        Assert.Equal("200", table.Items(20).Text)
        Assert.Equal(IecNormal(2, 0.1), CDbl(table.Items(20).SubItems(1).Text), 3)
        Assert.Equal(200, CDbl(table.Items(20).SubItems(2).Text), 3)
    End Sub

    <Fact>
    Sub PrintPagesHoldTheChartAndTheTable()
        Dim f = NewMain()
        SetCurve(f, f.RadioButton1, "IEC", "NORMAL INVERSA", "1", "0.1", "5")
        f.ToolStripButton1.PerformClick()
        f.ToolStripButton2.PerformClick()

        Dim results = PrintPage(Forms.Form4_RESULT_NUM.PrintDocument1)
        ' Both pages must ink the chart region and a smaller region at the left.
        Assert.True(Inked(results, New Rectangle(269, 90, 570, 450)) > 1000)
        Assert.True(Inked(results, New Rectangle(20, 160, 230, 100)) > 100)

        f.Chart1.Series(21).MarkerSize = 7
        Dim graph = PrintPage(f.PrintDocument1)
        Assert.True(Inked(graph, New Rectangle(269, 90, 570, 450)) > 1000)
        Assert.True(Inked(graph, New Rectangle(10, 130, 240, 80)) > 100)
        ' Printing the chart page leaves series 21's marker size at 10, even though it was 7
        ' before printing.
        Assert.Equal(10, f.Chart1.Series(21).MarkerSize)
    End Sub

End Class
