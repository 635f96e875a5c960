' Sets up the main form's chart and controls and draws a two-stage definite-time curve into a
' chart series. On load the form starts in secondary-values mode, with a 0.1–100 by 0.01–100 plot
' area. VALORES_PRIMARIOS and VALORES_SECUNDARIOS are each reached from two parallel menu items;
' they switch modes by moving the checkmarks, enabling the matching input boxes and rescaling the
' X axis. TIEMPO_DEFINIDO reads those checkmarks to choose where its curve ends, and it reads
' TextBox21 for its target series, as ConfGraph does. ConfGraph_PTOS prepares series 21 as a
' separate marker-only series.
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Startup matches secondary mode in its menu checks and axis range, but leaves TextBox7–10 and
    ''' Label14–20 all enabled, whereas VALORES_SECUNDARIOS disables TextBox9, TextBox10 and
    ''' Label17–20.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Translation runs only when ENGLISH is set and ESPAÑOL is not; any other combination
        ' keeps the designer's text.
        If My.Settings.ENGLISH = True Then
            If My.Settings.ESPAÑOL = False Then
                TRANSLATE_ENGLISH()
                Label30.Text = "EN"
            End If
        End If

        ValoresSecundariosToolStripMenuItem.Checked = True
        ValoresSecundariosToolStripMenuItem.CheckOnClick = True
        ValoresSecundariosToolStripMenuItem1.Checked = True
        ValoresSecundariosToolStripMenuItem1.CheckOnClick = True
        ToolTip1.Active = True
        ToolTip2.Active = False
        ' Mono's ToolStripTextBox forwards no Click from its TextBox: a click in the plot-name box
        ' reaches ToolStripTextBox1_Click through the box's MouseUp.
        AddHandler ToolStripTextBox1.TextBox.MouseUp, Sub() ToolStripTextBox1.PerformClick()

        ' Each secondary form gets the same tooltip pairing as this form: ToolTip1 on, ToolTip2
        ' off.
        Form3_ESCALA.ToolTip1.Active = True
        Form3_ESCALA.ToolTip2.Active = False
        Form4_RESULT_NUM.ToolTip1.Active = True
        Form4_RESULT_NUM.ToolTip2.Active = False
        Form5_SELECTIVIDAD.ToolTip1.Active = True
        Form5_SELECTIVIDAD.ToolTip2.Active = False
        Form7_ARRANQUE.ToolTip1.Active = True
        Form7_ARRANQUE.ToolTip2.Active = False
        Form8_PUNTOS.ToolTip1.Active = True
        Form8_PUNTOS.ToolTip2.Active = False


        TextBox7.Enabled = True
        TextBox8.Enabled = True
        TextBox9.Enabled = True
        TextBox10.Enabled = True
        Label14.Enabled = True
        Label15.Enabled = True
        Label16.Enabled = True
        Label17.Enabled = True
        Label18.Enabled = True
        Label19.Enabled = True
        Label20.Enabled = True

        ' This is the same range that VALORES_SECUNDARIOS sets, so it fits the secondary menu
        ' items checked above.
        Chart1.ChartAreas(0).AxisX.Minimum = 0.1
        Chart1.ChartAreas(0).AxisX.Maximum = 100
        Chart1.ChartAreas(0).AxisY.Minimum = 0.01
        Chart1.ChartAreas(0).AxisY.Maximum = 100

        Me.HelpProvider1.HelpNamespace = strHelpPath
        Me.HelpProvider2.HelpNamespace = strHelpPath_EN


    End Sub
    ''' <summary>
    ''' Checks both primary menu items and unchecks both secondary ones, keeping the two menus in
    ''' step for TIEMPO_DEFINIDO. It then enables only TextBox9, TextBox10 and Label17–20 and widens
    ''' X to 10–10000, which is the same end value TIEMPO_DEFINIDO uses for VlimX in this mode.
    ''' </summary>
    Private Sub VALORES_PRIMARIOS()
        ValoresPrimariosToolStripMenuItem.Checked = True
        ValoresPrimariosToolStripMenuItem1.Checked = True

        If ValoresPrimariosToolStripMenuItem.CheckState = -1 Then
            ValoresSecundariosToolStripMenuItem.CheckState = CheckState.Unchecked
        End If

        If ValoresPrimariosToolStripMenuItem.Checked = True Then
            ValoresSecundariosToolStripMenuItem.Checked = False
        End If

        If ValoresPrimariosToolStripMenuItem1.CheckState = -1 Then
            ValoresSecundariosToolStripMenuItem1.CheckState = CheckState.Unchecked
        End If

        If ValoresPrimariosToolStripMenuItem1.Checked = True Then
            ValoresSecundariosToolStripMenuItem1.Checked = False
        End If

        TextBox7.Enabled = False
        TextBox8.Enabled = False
        TextBox9.Enabled = True
        TextBox10.Enabled = True

        Label14.Enabled = False
        Label15.Enabled = False
        Label16.Enabled = False
        Label17.Enabled = True
        Label18.Enabled = True
        Label19.Enabled = True
        Label20.Enabled = True

        Chart1.ChartAreas(0).AxisX.Minimum = 10
        Chart1.ChartAreas(0).AxisX.Maximum = 10000
        Chart1.ChartAreas(0).AxisY.Minimum = 0.01
        Chart1.ChartAreas(0).AxisY.Maximum = 100
    End Sub
    Private Sub ValoresPrimariosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValoresPrimariosToolStripMenuItem.Click

        VALORES_PRIMARIOS()

    End Sub

    Private Sub ValoresPrimariosToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValoresPrimariosToolStripMenuItem1.Click
        VALORES_PRIMARIOS()

    End Sub

    ''' <summary>
    ''' Mirror of VALORES_PRIMARIOS: it checks the secondary items, enables TextBox7, TextBox8 and
    ''' Label14–16, and sets X to 0.1–100, which matches VlimX = 100 in TIEMPO_DEFINIDO.
    ''' </summary>
    Private Sub VALORES_SECUNDARIOS()
        ValoresSecundariosToolStripMenuItem.Checked = True
        ValoresSecundariosToolStripMenuItem1.Checked = True
        If ValoresSecundariosToolStripMenuItem.CheckState = -1 Then
            ValoresPrimariosToolStripMenuItem.CheckState = CheckState.Unchecked
        End If

        If ValoresSecundariosToolStripMenuItem.Checked = True Then
            ValoresPrimariosToolStripMenuItem.Checked = False
        End If

        If ValoresSecundariosToolStripMenuItem1.CheckState = -1 Then
            ValoresPrimariosToolStripMenuItem1.CheckState = CheckState.Unchecked
        End If

        If ValoresSecundariosToolStripMenuItem1.Checked = True Then
            ValoresPrimariosToolStripMenuItem1.Checked = False
        End If

        TextBox7.Enabled = True
        TextBox8.Enabled = True
        TextBox9.Enabled = False
        TextBox10.Enabled = False


        Label14.Enabled = True
        Label15.Enabled = True
        Label16.Enabled = True
        Label17.Enabled = False
        Label18.Enabled = False
        Label19.Enabled = False
        Label20.Enabled = False

        Chart1.ChartAreas(0).AxisX.Minimum = 0.1
        Chart1.ChartAreas(0).AxisX.Maximum = 100
        Chart1.ChartAreas(0).AxisY.Minimum = 0.01
        Chart1.ChartAreas(0).AxisY.Maximum = 100

    End Sub
    Private Sub ValoresSecundariosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValoresSecundariosToolStripMenuItem.Click

        VALORES_SECUNDARIOS()

    End Sub

    Private Sub ValoresSecundariosToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValoresSecundariosToolStripMenuItem1.Click

        VALORES_SECUNDARIOS()

    End Sub

    ''' <summary>
    ''' Styles the series picked by TextBox21 as a 2-pixel line shown in the legend and names it
    ''' from its index and TextBox19, e.g. index 3 with TextBox19 "X" gives "3- X". Val turns
    ''' non-numeric text into 0, so such text targets series 0.
    ''' </summary>
    Private Sub ConfGraph()
        'GENERAR GRAFICO BASADO EN SELECCION
        _seriesIndex = Val(TextBox21.Text)                    'No
        Dim Curva As String = ToolStripTextBox1.Text
        Dim Norma As String = TextBox19.Text        'NORMA

        Chart1.Series(_seriesIndex).ChartType = DataVisualization.Charting.SeriesChartType.Line
        Chart1.Series(_seriesIndex).BorderWidth = 2
        Chart1.Series(_seriesIndex).IsVisibleInLegend = True
        Chart1.Series(_seriesIndex).Name = _seriesIndex & "- " & (Norma)

    End Sub
    ''' <summary>
    ''' Clears series 21 and restyles it as size-10 fuchsia circle markers kept out of the legend,
    ''' so any points for it must be added after this call.
    ''' </summary>
    Private Sub ConfGraph_PTOS()

        Chart1.Series(21).Points.Clear()
        Chart1.Series(21).ChartType = DataVisualization.Charting.SeriesChartType.Point
        Chart1.Series(21).MarkerBorderWidth = 0
        Chart1.Series(21).MarkerColor = Color.Fuchsia
        Chart1.Series(21).MarkerSize = 10
        Chart1.Series(21).MarkerStyle = MarkerStyle.Circle
        Chart1.Series(21).IsVisibleInLegend = False

    End Sub
    ''' <summary>
    ''' Builds the curve as four runs of points appended in order to one line series: up from t1 at
    ''' the first threshold, across at t1, up from t2 to t1 at the second threshold, then across at
    ''' t2 to the axis end.
    ''' </summary>
    Private Sub TIEMPO_DEFINIDO()
        Dim i As Single

        'LIMPIA EL GRAFICO
        _seriesIndex = Val(TextBox21.Text)                    'No
        Chart1.Series(_seriesIndex).Points.Clear()

        Dim Volt_ref_graph As Single = Val(TextBox9.Text)
        Dim Volt_ref As Single = Val(TextBox10.Text)

        ' Zero, or text that Val cannot read, falls back to 1, so the ratio below never divides by
        ' zero.
        If Volt_ref = 0 Then Volt_ref = 1
        If Volt_ref_graph = 0 Then Volt_ref_graph = 1

        ' Thresholds entered against the reference voltage are scaled to the graph voltage, e.g.
        ' TextBox10 = 13200 and TextBox9 = 480 give 27.5, so a threshold of 2 plots at 55.
        Dim RATIO_Volt As Single = Volt_ref / Volt_ref_graph
        Label44.Text = "Volt Ref Graph:" & Volt_ref_graph & " V"

        Dim Ix1V1_ec As Single = Val(TextBox1.Text)
        Dim Ix2V2_ec As Single = Val(TextBox3.Text)
        Dim Ix1V1 As Single = Ix1V1_ec * RATIO_Volt
        Dim Ix2V2 As Single = Ix2V2_ec * RATIO_Volt
        Dim t1 As Single = Val(TextBox2.Text)
        Dim t2 As Single = Val(TextBox4.Text)


        ' An empty second stage collapses onto the first: its threshold here and its time below
        ' fall back to stage one, which leaves a single step.
        If Ix2V2 = 0 Then Ix2V2 = Ix1V1
        Dim STEP_X2 As Single
        ' 1000 applies when the second threshold, after the fallback above, is zero or negative,
        ' so the final run from there to VlimX stays short.
        If Ix2V2 <= 0 Then STEP_X2 = 1000
        If Ix2V2 > 0 Then STEP_X2 = 1
        If t2 = 0 Then t2 = t1

        Dim STEP_X As Single
        ' Sets the step for the horizontal run between thresholds and also for the vertical run
        ' from t2 to t1.
        If Ix1V1 < 1 Then STEP_X = 0.01
        If Ix1V1 >= 1 Then STEP_X = 0.08

        Dim VlimX As Integer

        ' Later checks override earlier ones, so primary wins if both are checked; if none is
        ' checked, VlimX stays 0.
        If ValoresSecundariosToolStripMenuItem.Checked Then VlimX = 100
        If ValoresSecundariosToolStripMenuItem1.Checked Then VlimX = 100
        If ValoresPrimariosToolStripMenuItem.Checked Then VlimX = 10000
        If ValoresPrimariosToolStripMenuItem1.Checked Then VlimX = 10000

        Dim ii As Double
        ' Vertical run at Ix1V1 from t1 up to 100, the top of the time axis, in whole steps, e.g.
        ' t1 = 0.5 gives 0.5, 1.5 … 99.5; a t1 above 100 gives no points.
        For i = t1 To 100 Step 1
            Chart1.Series(_seriesIndex).Points.AddXY(Ix1V1, i)

        Next i
        ' Horizontal run at t1 between the two thresholds; it is empty when the second threshold
        ' is below the first. The counter accumulates rounding, so the last point may fall just
        ' short of Ix2V2.
        For ii = Ix1V1 To Ix2V2 Step STEP_X
            Chart1.Series(_seriesIndex).Points.AddXY(ii, t1)
        Next ii
        ' A line series joins points in order, so the jumps into and out of this run retrace the
        ' same vertical and the drawn shape stays a staircase. The run is empty when t2 > t1; e.g.
        ' t2 = 0.1, t1 = 1 with step 0.08 gives 0.1, 0.18 … 0.98.
        For i = t2 To t1 Step STEP_X
            Chart1.Series(_seriesIndex).Points.AddXY(Ix2V2, i)
        Next i

        ' Final run at t2 out to the X-axis end, e.g. Ix2V2 = 10 in secondary mode gives x = 10,
        ' 11 … 100.
        For ii = Ix2V2 To VlimX Step STEP_X2
            Chart1.Series(_seriesIndex).Points.AddXY(ii, t2)
        Next ii


    End Sub

End Class
