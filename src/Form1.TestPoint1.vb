Option Compare Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    '.................RESULTADOS PARA LOS PUNTOS SELECCIONADOS..................

    Private Sub RESULTADOS_PTO1()

        Dim Escala_V As Integer = Val(TextBox21.Text)

        ' Val reads a period as the decimal separator regardless of culture, and it returns 0 for
        ' text that does not start with a number. An empty TextBox5 or TextBox6 therefore reaches
        ' the zero check below as 0.
        Dim factor As Single = Val(TextBox2.Text)
        Dim factor_tap As Single = Val(TextBox7.Text)
        Dim factor_O As Single = Val(TextBox8.Text)
        Dim FACTOR_TAF = (factor_tap / factor_O)

        Dim PTO_I As Single = Val(TextBox5.Text)
        Dim PTO_t As Single = Val(TextBox6.Text)

        ' This guard also protects the percentage at DIFF_PTO1, which divides by PTO_t.
        If PTO_I = 0 Or PTO_t = 0 Or Val(TextBox1.Text) = 0 Then
            ' Label30 carries the language code, and "EN" selects the English message.
            If Label30.Text = "EN" Then
                MessageBox.Show("You can select value of I and T and plot the Point .. ", " IMPORTANT ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                MessageBox.Show("Puede seleccionar valor de I y T y graficar el Punto..", "IMPORTANTE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

            Exit Sub
        End If


        ' TextBox5 and TextBox1 are read with Val, like the values above. MUL_TIME is the test
        ' current as a multiple of TextBox1, e.g. 5 / 2 = 2.5.
        Dim MUL_TIME As Single = Val(TextBox5.Text) / Val(TextBox1.Text)
        Y2T = 0


        '------------------------------SIEMENS----------------------------------


        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" Then
            ' Every block has the form t = (A / (M^p − 1) + B) × multiplier. At M = 1 the Double
            ' denominator is zero and the time is infinite. Below 1 the time comes out negative,
            ' so test currents must exceed TextBox1.
            If CheckBox1.Checked Then
                Y2T = ((8.9341 / ((CDbl((MUL_TIME ^ 2.0938)) - 1)) + 0.17966) * factor)
            End If
        End If
        ' These are independent Ifs, not an Else chain. If more than one OPCION flag is set, the
        ' last matching block decides Y2T. Under Option Compare Text these comparisons ignore
        ' case.
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA CORTA" Then
            If CheckBox1.Checked Then
                Y2T = ((0.2663 / ((CDbl((MUL_TIME ^ 1.2969)) - 1)) + 0.03393) * factor)
            End If
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA LARGA" Then
            If CheckBox1.Checked Then
                Y2T = ((5.6143 / (MUL_TIME - 1) + 2.18592) * factor)
            End If
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((0.0103 / ((CDbl((MUL_TIME ^ 0.02)) - 1)) + 0.0228) * factor)
            End If
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
            If CheckBox1.Checked Then
                ' Worked example with M = 2 and factor = 1: 3.922 / 3 + 0.0982 ≈ 1.41 s.
                Y2T = ((3.922 / ((CDbl((MUL_TIME ^ 2)) - 1)) + 0.0982) * factor)
            End If
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((5.64 / ((CDbl((MUL_TIME ^ 2)) - 1)) + 0.02434) * factor)
            End If
        End If

        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA DEFINIDA" Then
            If CheckBox1.Checked Then
                Y2T = ((0.4797 / (CDbl((MUL_TIME ^ 1.5625)) - 1) + 0.21359) * factor)
            End If
        End If


        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "NORMAL INVERSA" Then
            If CheckBox1.Checked Then
                ' Worked example with M = 2 and factor = 1: 2^0.02 − 1 ≈ 0.01396, so t ≈ 0.14 /
                ' 0.01396 ≈ 10.03 s.
                Y2T = ((0.14 / ((CDbl((MUL_TIME ^ 0.02)) - 1)) * factor))
            End If
        End If


        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" Then
            If CheckBox1.Checked Then
                Y2T = (13.5 / ((CDbl((MUL_TIME ^ 1)) - 1)) * factor)
            End If
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = (80 / ((CDbl((MUL_TIME ^ 2)) - 1)) * factor)
            End If
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA" Then
            If CheckBox1.Checked Then
                Y2T = (120 / ((CDbl((MUL_TIME ^ 1)) - 1)) * factor)
            End If
        End If

        '------------------------------SCHNEIDER----------------------------------
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "INVERSA MODERADA" Then
            If CheckBox1.Checked Then
                ' Schneider curves divide the multiplier by a per-curve constant, unlike the
                ' Siemens blocks, which apply it directly.
                Y2T = ((0.01 / ((CDbl((MUL_TIME ^ 0.02)) - 1)) + 0.023) * (factor / 0.241))
            End If
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "MUY INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((3.922 / ((CDbl((MUL_TIME ^ 2)) - 1)) + 0.098) * (factor / 0.138))
            End If
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((5.64 / ((CDbl((MUL_TIME ^ 2)) - 1)) + 0.0243) * (factor / 0.081))
            End If
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA/A" Then
            If CheckBox1.Checked Then
                Y2T = ((0.14 / ((CDbl((MUL_TIME ^ 0.02)) - 1)) * (factor / 2.97)))
            End If
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA/B" Then
            If CheckBox1.Checked Then
                Y2T = (13.5 / ((MUL_TIME - 1)) * (factor / 1.5))
            End If
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA/B" Then
            If CheckBox1.Checked Then
                Y2T = (120 / ((MUL_TIME - 1)) * (factor / 13.33))
            End If
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA/C" Then
            If CheckBox1.Checked Then
                Y2T = (80 / ((CDbl((MUL_TIME ^ 2)) - 1)) * (factor / 0.808))
            End If
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "ULTRA INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = (315.2 / ((CDbl((MUL_TIME ^ 2.5)) - 1)) * factor)
            End If
        End If

        '------------KCEG/m
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "INVERSA" Then
            If CheckBox1.Checked Then
                ' The IAC form is A/(M−C) + B/(M−C)² + D/(M−C)³ + E. Its pole sits at M = C (0.8
                ' here), not at 1.
                Y2T = ((0.863 / (MUL_TIME - 0.8) + -0.418 / (MUL_TIME - 0.8) ^ 2 + 0.195 / (MUL_TIME - 0.8) ^ 3 + 0.208) * (factor / 0.297))
            End If
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "MUY INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((0.795 / (MUL_TIME - 0.1) + -1.288 / (MUL_TIME - 0.1) ^ 2 + 7.958 / (MUL_TIME - 0.1) ^ 3 + 0.09) * (factor / 0.165))
            End If
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((0.638 / (MUL_TIME - 0.62) + 1.787 / (MUL_TIME - 0.62) ^ 2 + 0.246 / (MUL_TIME - 0.62) ^ 3 + 0.004) * (factor / 0.092))
            End If
        End If


        '------------------------------SEL----------------------------------

        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U1-MODERAD. INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((0.0104 / ((CDbl((MUL_TIME ^ 0.02)) - 1)) + (0.0226)) * factor)
            End If
        End If
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U2-INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((5.95 / ((CDbl((MUL_TIME ^ 2)) - 1)) + (0.18)) * factor)
            End If
        End If


        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U3-MUY INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((3.88 / ((CDbl((MUL_TIME ^ 2)) - 1)) + (0.0963)) * factor)
            End If
        End If

        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U4-EXTREM. INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((5.67 / ((CDbl((MUL_TIME ^ 2)) - 1)) + (0.0352)) * factor)
            End If
        End If

        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U5-CORTO TIEMPO INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((0.00342 / ((CDbl((MUL_TIME ^ 0.02)) - 1)) + (0.00262)) * factor)
            End If
        End If

        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C1-ESTANDARD INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = 0.14 / ((CDbl((MUL_TIME ^ 0.02)) - 1)) * factor
            End If
        End If

        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C2-MUY INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = (13.5 / ((MUL_TIME - 1)) * (factor))
            End If
        End If


        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C3-EXTREM. INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = 80 / ((CDbl((MUL_TIME ^ 2)) - 1)) * factor
            End If
        End If
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C4-LARGO TIEMPO INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = (120 / ((CDbl((MUL_TIME ^ 1)) - 1)) * factor)
            End If
        End If


        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C5-CORTO TIEMPO INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = (0.05 / ((CDbl((MUL_TIME ^ 0.04)) - 1)) * factor)
            End If

        End If


        '------------------------------ABB----------------------------------
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            If CheckBox1.Checked Then
                ' ABB ANSI curves rescale the multiplier as (14 × factor − 5) / 9. A factor of 1
                ' gives 1, and 0.5 gives 0.222. Any factor below 5/14 (about 0.357) makes the time
                ' negative.
                Y2T = ((6.407 / ((CDbl((MUL_TIME ^ 2)) - 1)) + 0.025) * (((14 * factor - 5) / 9)))
            End If
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((2.855 / ((CDbl((MUL_TIME ^ 2)) - 1)) + 0.0712) * (((14 * factor - 5) / 9)))
            End If
        End If

        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((0.0086 / ((CDbl((MUL_TIME ^ 0.02)) - 1)) + 0.0185) * (((14 * factor - 5) / 9)))
            End If
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((0.00172 / ((CDbl((MUL_TIME ^ 0.02)) - 1)) + 0.0037) * (((14 * factor - 5) / 9)))
            End If
        End If


        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO EXTREM INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((1.281 / ((CDbl((MUL_TIME ^ 2)) - 1)) + 0.005) * (((14 * factor - 5) / 9)))
            End If
        End If

        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO MUY INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((28.55 / ((CDbl((MUL_TIME ^ 2)) - 1)) + 0.712) * (((14 * factor - 5) / 9)))
            End If
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO EXTREM INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((64.07 / ((CDbl((MUL_TIME ^ 2)) - 1)) + 0.25) * (((14 * factor - 5) / 9)))
            End If
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((0.086 / ((CDbl((MUL_TIME ^ 0.02)) - 1)) + 0.185) * (((14 * factor - 5) / 9)))
            End If
        End If


        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = 80 / ((CDbl((MUL_TIME ^ 2)) - 1)) * factor
            End If
        End If
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = (13.5 / ((MUL_TIME - 1)) * (factor))
            End If
        End If

        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = 0.14 / ((CDbl((MUL_TIME ^ 0.02)) - 1)) * (factor)
            End If
        End If
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "LARGO TIEMPO INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = (120 / ((CDbl((MUL_TIME ^ 1)) - 1)) * (factor))
            End If
        End If

        '------------------------------MULTILIN----------------------------------

        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((0.2294 / (MUL_TIME - 0.5) + 3.0094 / (MUL_TIME - 0.5) ^ 2 + 0.7222 / (MUL_TIME - 0.5) ^ 3 + 0.0399) * (factor))
            End If
        End If

        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((0.7989 / (MUL_TIME - 0.34) + -0.284 / (MUL_TIME - 0.34) ^ 2 + 4.0505 / (MUL_TIME - 0.34) ^ 3 + 0.0615) * (factor))
            End If
        End If

        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((2.2614 / (MUL_TIME - 0.3) + -4.1899 / (MUL_TIME - 0.3) ^ 2 + 9.1272 / (MUL_TIME - 0.3) ^ 3 + 0.0274) * (factor))
            End If
        End If

        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((0.6791 / (MUL_TIME - 0.8) + -0.08 / (MUL_TIME - 0.8) ^ 2 + 0.1271 / (MUL_TIME - 0.8) ^ 3 + 0.1735) * (factor))
            End If
        End If


        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA A" Then
            If CheckBox1.Checked Then
                Y2T = 0.14 / ((CDbl((MUL_TIME ^ 0.02)) - 1)) * (factor)
            End If
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA B" Then
            If CheckBox1.Checked Then
                Y2T = (13.5 / ((MUL_TIME - 1)) * (factor))
            End If
        End If


        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA C" Then
            If CheckBox1.Checked Then
                Y2T = (80 / ((CDbl((MUL_TIME ^ 2)) - 1)) * (factor))
            End If
        End If

        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" Then
            If CheckBox1.Checked Then
                Y2T = (0.05 / ((CDbl((MUL_TIME ^ 0.04)) - 1)) * (factor))
            End If
        End If

        '---------------------------------------Ajuste------------------------------------------------------------

        Dim Ajuste = Label24.Text


        '--------------------------------RESULTADOS POR PUNTO----------------------------------------

        Dim ListaY As New ListViewItem(Ajuste)
        ' The subitem order must match the ListView1 columns on Form8_PUNTOS. The order is:
        ' setting, test current, measured time, expected time, tolerance, deviation %, scaled
        ' current, pass mark.
        ListaY.SubItems.Add(PTO_I)
        ListaY.SubItems.Add(PTO_t)
        ListaY.SubItems.Add(Y2T)
        ListaY.SubItems.Add(_tolerance)
        ' The deviation is taken relative to the measured time. For measured 1.00 s and expected
        ' 0.95 s it is +5 %. Its sign is positive when the relay trips later than the curve.
        DIFF_PTO1 = ((PTO_t - Y2T) / PTO_t * 100)

        ListaY.SubItems.Add(DIFF_PTO1)
        ' The scaled current is PTO_I × TextBox7 / TextBox8. For example, 2 × 400 / 5 = 160. If
        ' TextBox8 is 0, the Single division yields Infinity or NaN rather than throwing.
        ListaY.SubItems.Add(PTO_I * FACTOR_TAF)


        ' The pass band is inclusive. With a tolerance of 5, a deviation of exactly ±5 passes and
        ' 5.1 fails.
        If DIFF_PTO1 > _tolerance Or DIFF_PTO1 < (-_tolerance) Then
            ' NOP marks a point outside tolerance, and _squareRootSymbol marks a point within it.
            ListaY.SubItems.Add(NOP)
        Else
            ListaY.SubItems.Add(_squareRootSymbol)
        End If
        ' Each call appends one row, so earlier points stay in the list.
        Form8_PUNTOS.ListView1.Items.Add(ListaY)

    End Sub

End Class
