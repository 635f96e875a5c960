''' <summary>
''' Tests the selectivity study, the starting-current window for the loads, and the language switch.
''' Each test works through the main window and reads the child forms' labels, series 22 or texts.
''' Relay 1 and relay 2 are set in turn with SetCurve, and the study reads both when its button is
''' clicked.
''' </summary>
Public Class StudyTests

    <Fact>
    Sub SelectivityGivesDeltaTAndItsColour()
        ' On a system whose decimal mark is a comma.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' Val always reads a period as the decimal mark, so the label asserts hold whatever
        ' culture the program writes in.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
        Try
            Dim f = NewMain()
            Dim study = Forms.Form5_SELECTIVIDAD
            study.Show()
            study.TextBox1.Text = "10"
            SetCurve(f, f.RadioButton1, "IEC", "NORMAL INVERSA", "1", "0.1", relay:="1")
            study.ToolStripButton1.PerformClick()
            ' At 10 A with Ip 1 and dial 0.1, relay 1 trips at 0.14/(10^0.02 − 1)·0.1 ≈ 0.297 s.
            Assert.Equal(IecNormal(10, 0.1), Val(study.Label2.Text), 1)

            ' Dial 0.2 gives about 0.594 s, a ΔT of 0.297, shown green. Dial 0.15 gives about
            ' 0.446 s, a ΔT of 0.149, below 0.2 and shown red.
            For Each dial In {"0.2", "0.15"}
                SetCurve(f, f.RadioButton1, "IEC", "NORMAL INVERSA", "1", dial, relay:="2")
                study.ToolStripButton1.PerformClick()
                Assert.Equal(IecNormal(10, Val(dial)), Val(study.Label3.Text), 1)
                Dim deltaT = Val(study.Label3.Text) - Val(study.Label2.Text)
                Assert.Equal(deltaT, Val(study.Label4.Text), 3)
                Assert.Equal(If(deltaT >= 0.2, Color.Green, Color.Red), study.Label4.ForeColor)
            Next

            ' A fault current that the voltage ratio scales past two million.
            SetCurve(f, f.RadioButton1, "IEC", "NORMAL INVERSA", "2000", "0.1", relay:="1")
            f.TextBox10.Text = "138000"
            f.TextBox9.Text = "120"
            study.TextBox1.Text = "2530001"
            study.ToolStripButton1.PerformClick()
            ' The expected time fits 2530001 ÷ (138000/120 = 1150) ≈ 2200, which is 1.1 times Ip
            ' 2000.
            Assert.Equal(IecNormal(1.1, 0.1), Val(study.Label2.Text), 1)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Sub StartingCurrentsOfTheLoadsArePlottedAndCleared()
        Dim f = NewMain()
        Dim loads = Forms.Form7_ARRANQUE
        loads.Show()
        ' The four load-current boxes are the text boxes on one row at Top 230, taken from left to
        ' right.
        Dim boxes = loads.Controls.OfType(Of TextBox)().Where(Function(b) b.Top = 230).OrderBy(Function(b) b.Left).ToList()
        Assert.Equal(4, boxes.Count)
        For i = 0 To 3
            boxes(i).Text = {"100", "20", "20", "10"}(i)
        Next
        loads.TextBox3.Text = ""

        Dim before = f.Chart1.Series(22).Points.Count
        loads.TextBox4.Text = "2"
        ' Factor 2 is refused with one warning, and series 22 keeps its point count.
        Assert.Equal(1, Warnings(Sub() loads.ToolStripButton1.PerformClick()))
        Assert.Equal(before, f.Chart1.Series(22).Points.Count)

        loads.TextBox4.Text = "6"
        loads.ToolStripButton1.PerformClick()
        Dim curve = f.Chart1.Series(22).Points
        Assert.Equal(7, curve.Count)
        ' Factor 6 gives 7 points, from (650, 0.01) to (150, 80), with times rising. 150 equals
        ' the sum 100 + 20 + 20 + 10.
        Assert.Equal({650.0, 0.01}, {curve(0).XValue, curve(0).YValues(0)})
        Assert.Equal({150.0, 80.0}, {curve(6).XValue, curve(6).YValues(0)})
        Dim times = curve.Select(Function(p) p.YValues(0)).ToList()
        Assert.Equal(times.OrderBy(Function(t) t), times)
        Assert.Contains("150", loads.Result.Text)

        ' The clear button empties series 22.
        loads.ToolStripButton2.PerformClick()
        Assert.Equal(0, curve.Count)
    End Sub

    <Fact>
    Sub LanguageSwitchesEveryWindow()
        Dim f = NewMain()
        ' English has to reach the main window, the scale window's button and the report's
        ' tooltip, which is active only in English.
        f.EnglishToolStripMenuItem.PerformClick()
        Assert.Equal("EN", f.Label30.Text)
        Assert.Equal("Control Panel", f.Text)
        Assert.Equal(WindowsApp1.My.Resources.Ingles.Label21, f.Label21.Text)
        Assert.Equal("Secondary Values", f.ValoresSecundariosToolStripMenuItem.Text)
        Assert.Equal("Change Scale", Forms.Form3_ESCALA.ToolStripButton1.Text)
        Assert.True(Forms.Form8_PUNTOS.ToolTip2.Active)

        f.EspañolToolStripMenuItem1.PerformClick()
        Assert.Equal("SP", f.Label30.Text)
        Assert.Equal("Panel de Control", f.Text)
        Assert.Equal(WindowsApp1.My.Resources.Español.Label21, f.Label21.Text)
        Assert.Equal("Valores Secundarios", f.ValoresSecundariosToolStripMenuItem.Text)
        Assert.Equal("Seleccionar Valores Secundarios", f.ValoresSecundariosToolStripMenuItem.ToolTipText)
        Assert.Equal("Cambiar Escala", Forms.Form3_ESCALA.ToolStripButton1.Text)
        Assert.False(Forms.Form8_PUNTOS.ToolTip2.Active)
    End Sub

End Class
