' Wires the relay selection controls, the log-log chart's cursor and tooltips, and the toolbar
' shortcuts of the main form. A manufacturer radio button sets its class-level OPCION_* flag,
' refills ComboBox1 with that maker's curve standards and swaps the relay picture. Picking a
' standard in ComboBox1 then refills ComboBox2 with the curve types for whichever flag is true, so
' a manufacturer must be chosen before ComboBox2 gets any items. Option Compare Text makes the
' Select Case string matches ignore case, so "iec" and "IEC" pick the same list.
Option Compare Text

Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each block clears ComboBox2 only when ComboBox1.Text matches one of its cases, so an
    ''' unmatched or empty text leaves the previous curve list in place. If more than one flag were
    ''' true, the last matching block would decide the list, since each clears before adding.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' "IEC" appears under every manufacturer with a different list, so the flag, not the
        ' standard name, chooses which curves are offered.
        If OPCION_SIEMENS = True Then
            Select Case ComboBox1.Text
                Case "ANSI"
                    ComboBox2.Items.Clear()
                    ComboBox2.Items.Add("NORMAL INVERSA")
                    ComboBox2.Items.Add("INVERSA CORTA")
                    ComboBox2.Items.Add("INVERSA LARGA")
                    ComboBox2.Items.Add("MODERAD. INVERSA")
                    ComboBox2.Items.Add("MUY INVERSA")
                    ComboBox2.Items.Add("EXTREMADAMENTE INVERSA")
                    ComboBox2.Items.Add("INVERSA DEFINIDA")
                    ComboBox2.Items.Add("TIEMPO DEFINIDO")
                Case "IEC"
                    ComboBox2.Items.Clear()
                    ComboBox2.Items.Add("NORMAL INVERSA")
                    ComboBox2.Items.Add("INVERSA CORTA")
                    ComboBox2.Items.Add("EXTREMADAMENTE INVERSA")
                    ComboBox2.Items.Add("INVERSA LARGA")
                    ComboBox2.Items.Add("TIEMPO DEFINIDO")
            End Select

        End If

        ' Schneider offers three families (IEEE, IEC, IAC), matching the three entries its radio
        ' button puts in ComboBox1.
        If OPCION_SCHNEIDER = True Then
            Select Case ComboBox1.Text
                Case "IEEE"
                    ComboBox2.Items.Clear()
                    ComboBox2.Items.Add("INVERSA MODERADA")
                    ComboBox2.Items.Add("MUY INVERSA")
                    ComboBox2.Items.Add("EXTREMADAMENTE INVERSA")
                    ComboBox2.Items.Add("TIEMPO DEFINIDO")
                Case "IEC"
                    ComboBox2.Items.Clear()
                    ComboBox2.Items.Add("INVERSA/A")
                    ComboBox2.Items.Add("MUY INVERSA/B")
                    ComboBox2.Items.Add("INVERSA LARGA/B")
                    ComboBox2.Items.Add("EXTREMADAMENTE INVERSA/C")
                    ComboBox2.Items.Add("ULTRA INVERSA")
                    ComboBox2.Items.Add("TIEMPO DEFINIDO")
                Case "IAC"
                    ComboBox2.Items.Clear()
                    ComboBox2.Items.Add("INVERSA")
                    ComboBox2.Items.Add("MUY INVERSA")
                    ComboBox2.Items.Add("EXTREMADAMENTE INVERSA")
                    ComboBox2.Items.Add("TIEMPO DEFINIDO")
            End Select
        End If

        ' The SEL entries carry curve codes (U1 to U5, C1 to C5) as prefixes, and the US family is
        ' matched by the text "Curvas US", not "ANSI".
        If OPCION_SEL = True Then
            Select Case ComboBox1.Text
                Case "Curvas US"
                    ComboBox2.Items.Clear()
                    ComboBox2.Items.Add("U1-MODERAD. INVERSA")
                    ComboBox2.Items.Add("U2-INVERSA")
                    ComboBox2.Items.Add("U3-MUY INVERSA")
                    ComboBox2.Items.Add("U4-EXTREM. INVERSA")
                    ComboBox2.Items.Add("U5-CORTO TIEMPO INVERSA")
                    ComboBox2.Items.Add("TIEMPO DEFINIDO")
                Case "IEC"
                    ComboBox2.Items.Clear()
                    ComboBox2.Items.Add("C1-ESTANDARD INVERSA")
                    ComboBox2.Items.Add("C2-MUY INVERSA")
                    ComboBox2.Items.Add("C3-EXTREM. INVERSA")
                    ComboBox2.Items.Add("C4-LARGO TIEMPO INVERSA")
                    ComboBox2.Items.Add("C5-CORTO TIEMPO INVERSA")
                    ComboBox2.Items.Add("TIEMPO DEFINIDO")

            End Select
        End If

        If OPCION_ABB = True Then
            Select Case ComboBox1.Text
                Case "ANSI"
                    ComboBox2.Items.Clear()
                    ComboBox2.Items.Add("EXTREMADAMENTE INVERSA")
                    ComboBox2.Items.Add("MUY INVERSA")
                    ComboBox2.Items.Add("INVERSA")
                    ComboBox2.Items.Add("CORTO TIEMPO INVERSA")
                    ComboBox2.Items.Add("CORTO TIEMPO EXTREM INVERSA")
                    ComboBox2.Items.Add("LARGO TIEMPO MUY INVERSA")
                    ComboBox2.Items.Add("LARGO TIEMPO EXTREM INVERSA")
                    ComboBox2.Items.Add("LARGO TIEMPO INVERSA")
                    ComboBox2.Items.Add("TIEMPO DEFINIDO")
                Case "IEC"
                    ComboBox2.Items.Clear()
                    ComboBox2.Items.Add("EXTREMADAMENTE INVERSA")
                    ComboBox2.Items.Add("MUY INVERSA")
                    ComboBox2.Items.Add("INVERSA")
                    ComboBox2.Items.Add("LARGO TIEMPO INVERSA")
                    ComboBox2.Items.Add("TIEMPO DEFINIDO")
            End Select
        End If

        ' The parentheses around ComboBox1.Text change nothing; the match works like the other
        ' blocks.
        If OPCION_MULTILIN = True Then
            Select Case (ComboBox1.Text)
                Case "ANSI"
                    ComboBox2.Items.Clear()
                    ComboBox2.Items.Add("EXTREMADAMENTE INVERSA")
                    ComboBox2.Items.Add("MUY INVERSA")
                    ComboBox2.Items.Add("NORMAL INVERSA")
                    ComboBox2.Items.Add("MODERAD. INVERSA")
                    ComboBox2.Items.Add("TIEMPO DEFINIDO")
                Case "IEC"
                    ComboBox2.Items.Clear()
                    ComboBox2.Items.Add("CURVA A")
                    ComboBox2.Items.Add("CURVA B")
                    ComboBox2.Items.Add("CURVA C")
                    ComboBox2.Items.Add("INVERSA CORTA")
                    ComboBox2.Items.Add("TIEMPO DEFINIDO")
            End Select
        End If

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when the button is checked and when it is unchecked, so copying
    ''' Checked into the flag also clears it for the manufacturer just left. The items are refilled
    ''' only on the checked call.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        OPCION_SIEMENS = RadioButton1.Checked

        If OPCION_SIEMENS = True Then
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("ANSI")
            ComboBox1.Items.Add("IEC")
        End If

        ' The picture is assigned on both the checked and the unchecked call, so after a switch
        ' the image shown comes from whichever of the two handlers runs last.
        PictureBox7.Image = My.Resources.Relays_Siemens1
    End Sub
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        OPCION_SCHNEIDER = RadioButton2.Checked

        If OPCION_SCHNEIDER = True Then
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("IEEE")
            ComboBox1.Items.Add("IEC")
            ComboBox1.Items.Add("IAC")
        End If

        PictureBox7.Image = My.Resources.Relays_Schneider
    End Sub
    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        OPCION_SEL = RadioButton3.Checked

        If OPCION_SEL = True Then
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("Curvas US")
            ComboBox1.Items.Add("IEC")
        End If

        PictureBox7.Image = My.Resources.Relays_Sel
    End Sub
    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        OPCION_ABB = RadioButton4.Checked

        If OPCION_ABB = True Then
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("ANSI")
            ComboBox1.Items.Add("IEC")
        End If

        PictureBox7.Image = My.Resources.Relays_ABB
    End Sub
    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        OPCION_MULTILIN = RadioButton5.Checked

        If OPCION_MULTILIN = True Then
            ComboBox1.Items.Clear()
            ComboBox1.Items.Add("ANSI")
            ComboBox1.Items.Add("IEC")
        End If

        PictureBox7.Image = My.Resources.Relays_MULTILIN
    End Sub


    ''' <summary>
    ''' Val turns a non-numeric TextBox21 entry into 0, so text such as "abc" selects series 0
    ''' rather than raising an error.
    ''' </summary>
    Private Sub Chart1_MouseMove(sender As Object, e As MouseEventArgs) Handles Chart1.MouseMove

        Dim INDICE_SERIE As Integer = Val(TextBox21.Text)
        Dim XY As Point
        XY = New Point(e.X, e.Y)
        Dim YXCERO As Point
        YXCERO = New Point(0, 0)

        If ActivarCursorToolStripMenuItem.Checked = True Then
            ' Interval 0 lets the cursor sit at the exact mouse position instead of snapping to
            ' grid steps.
            Chart1.ChartAreas(0).CursorX.Interval = 0
            Chart1.ChartAreas(0).CursorX.SetCursorPixelPosition(XY, True)
            Chart1.ChartAreas(0).CursorY.Interval = 0
            Chart1.ChartAreas(0).CursorY.SetCursorPixelPosition(XY, True)
        End If
        ' With the cursor option off, both cursors are moved to pixel (0,0) on every move, keeping
        ' them parked at the chart's corner.
        If ActivarCursorToolStripMenuItem.Checked = False Then
            Chart1.ChartAreas(0).CursorX.SetCursorPixelPosition(YXCERO, True)
            Chart1.ChartAreas(0).CursorY.SetCursorPixelPosition(YXCERO, True)
        End If

        ' HitTest reports PointIndex -1 when the mouse is not over a data point, so tooltips are
        ' only set while hovering a plotted point.
        Dim point As HitTestResult = Chart1.HitTest(e.X, e.Y)

        If point.PointIndex > -1 AndAlso point.ChartArea IsNot Nothing Then
            ' #VALX and #VALY are chart keywords that are filled in per point, and {F} formats
            ' them as fixed-point numbers. A relay number with no series of its own sets none.
            If INDICE_SERIE >= 0 And INDICE_SERIE < Chart1.Series.Count Then
                Chart1.Series(INDICE_SERIE).ToolTip =
                    "I: " & "#VALX{F} Amp" & " , " & "T: " & "#VALY{F} Seg"
            End If

            ' Series 21 gets the same tooltip on every hit without a bounds check, so the chart
            ' must hold at least 22 series whenever the mouse is over a point.
            Chart1.Series(21).ToolTip =
                "I: " & "#VALX{F} Amp" & " , " & "T: " & "#VALY{F} Seg"

        End If
    End Sub

    ''' <summary>
    ''' The menu item and ToolStripButton10 open the same default form instance, so Show on an
    ''' already open form only brings it forward.
    ''' </summary>
    Private Sub CálculoDeltaTiempoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CálculoDeltaTiempoToolStripMenuItem.Click
        Form5_SELECTIVIDAD.Show()
    End Sub

    Private Sub ToolStripButton10_Click(sender As Object, e As EventArgs) Handles ToolStripButton10.Click
        Form5_SELECTIVIDAD.Show()
    End Sub

    ''' <summary>
    ''' Shares its target with ToolStripButton9, so both routes open the same form instance.
    ''' </summary>
    Private Sub CorrientesDeCargaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CorrientesDeCargaToolStripMenuItem.Click
        Form7_ARRANQUE.Show()
    End Sub
    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        Form7_ARRANQUE.Show()
    End Sub

    ''' <summary>
    ''' The list is cleared first so each click shows only the results for the points checked now,
    ''' not rows from earlier clicks.
    ''' </summary>
    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click

        Form8_PUNTOS.ListView1.Items.Clear()

        ' With no point checked the form is shown with an empty list; the later Show call finds it
        ' already open and does nothing new.
        If CheckBox1.Checked = False And CheckBox2.Checked = False And CheckBox3.Checked = False And CheckBox4.Checked = False And CheckBox5.Checked = False And CheckBox6.Checked = False Then
            Form8_PUNTOS.Show()
        End If

        ' Each checked box runs its own results routine in order 1 to 6, so rows appear in point
        ' order when several are checked.
        If CheckBox1.Checked = True Then
            Call RESULTADOS_PTO1()
        End If

        If CheckBox2.Checked = True Then
            Call RESULTADOS_PTO2()
        End If

        If CheckBox3.Checked = True Then
            Call RESULTADOS_PTO3()
        End If

        If CheckBox4.Checked = True Then
            Call RESULTADOS_PTO4()
        End If

        If CheckBox5.Checked = True Then
            Call RESULTADOS_PTO5()
        End If

        If CheckBox6.Checked = True Then
            Call RESULTADOS_PTO6()
        End If

        ' Showing after all routines have run means the form appears with the full set of results
        ' for the checked points.
        Form8_PUNTOS.Show()

    End Sub

    ''' <summary>
    ''' AutoToolTip is turned off so the button shows ToolTipText as its tooltip instead of
    ''' repeating its Text.
    ''' </summary>
    Private Sub ToolTip_BOTON_1()

        Me.ToolStripButton1.Text = "Plot Curves"
        Me.ToolStripButton1.AutoToolTip = False
        Me.ToolStripButton1.ToolTipText = "Graph Curves in the Log-Log Plot"

    End Sub
    ''' <summary>
    ''' Same pattern as the first button: a short caption plus a longer tooltip kept separate by
    ''' disabling AutoToolTip.
    ''' </summary>
    Private Sub ToolTip_BOTON_2()

        Me.ToolStripButton2.Text = "Num Calculations"
        Me.ToolStripButton2.AutoToolTip = False
        Me.ToolStripButton2.ToolTipText = "Numerical Calculations of the Graph Curves"

    End Sub
    Private Sub ToolTip_BOTON_7()

        Me.ToolStripButton7.Text = "Plot Scale"
        Me.ToolStripButton7.AutoToolTip = False
        Me.ToolStripButton7.ToolTipText = "Adjust the Log-Log Plot Scale"

    End Sub
    ''' <summary>
    ''' The drop-down button follows the same pattern; its tooltip describes choosing between
    ''' primary and secondary values.
    ''' </summary>
    Private Sub ToolTip_Drop_BOTON_3()

        Me.ToolStripDropDownButton3.Text = "Prim/Sec Values"
        Me.ToolStripDropDownButton3.AutoToolTip = False
        Me.ToolStripDropDownButton3.ToolTipText = "Select Primary or Secondary Values"

    End Sub

End Class
