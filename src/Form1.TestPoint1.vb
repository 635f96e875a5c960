' Predicts the operating time of one test point on the chosen relay curve and adds a row to
' Form8_PUNTOS.ListView1 comparing it with the measured time. The time dial, the CT ratio, the
' test current and the measured time are read from text boxes. A point with zero current, zero
' time or zero TextBox1 is rejected before anything else happens. The test current is then
' expressed as a multiple M of TextBox1. A series of separate If blocks, keyed by a manufacturer
' flag, ComboBox1 (standard) and ComboBox2 (curve), picks one formula that writes the shared value
' Y2T. The percentage error against _tolerance then decides the row's final mark. Under Option
' Compare Text, every combo-box and label comparison here ignores case.
Option Compare Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    '.................RESULTADOS PARA LOS PUNTOS SELECCIONADOS..................

    Private Sub RESULTADOS_PTO1()

        ' Val returns 0 for blank or non-numeric text. An empty dial therefore gives TD = 0, which
        ' makes most curves return 0 s. The ABB ANSI curves instead get a multiplier of (0 − 5) /
        ' 9 ≈ −0.556.
        Dim TD As Single = Val(TextBox2.Text)
        Dim TC_PRIMARIO As Single = Val(TextBox7.Text)
        Dim TC_SECUNDARIO As Single = Val(TextBox8.Text)
        ' RELACION_TC only feeds the scaled-current column near the end. It plays no part in the
        ' curve time.
        Dim RELACION_TC = (TC_PRIMARIO / TC_SECUNDARIO)

        Dim I1 As Single = Val(TextBox5.Text)
        Dim T1 As Single = Val(TextBox6.Text)

        ' This guard also protects the percentage at DIFF_PTO1, which divides by T1.
        If I1 = 0 Or T1 = 0 Or Val(TextBox1.Text) = 0 Then
            ' Only "EN" (in any case) selects the English message. Any other label text shows the
            ' Spanish one.
            If Label30.Text = "EN" Then
                MessageBox.Show("You can select value of I and T and plot the Point .. ", " IMPORTANT ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                MessageBox.Show("Puede seleccionar valor de I y T y graficar el Punto..", "IMPORTANTE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

            ' Returning here adds no row and leaves Y2T and DIFF_PTO1 holding whatever they held
            ' before.
            Exit Sub
        End If


        ' TextBox5 and TextBox1 are read with Val, like the values above. M is the test
        ' current as a multiple of TextBox1, e.g. 5 / 2 = 2.5.
        Dim M As Single = Val(TextBox5.Text) / Val(TextBox1.Text)
        ' Y2T is cleared so that an unmatched curve or an unchecked CheckBox1 records 0. In that
        ' case DIFF_PTO1 becomes (T1 − 0) / T1 × 100 = 100%.
        Y2T = 0


        '------------------------------SIEMENS----------------------------------


        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" Then
            ' The blocks are not chained with Else, so every condition is tested on each call. If
            ' more than one manufacturer flag is true, the last matching block in file order sets
            ' Y2T.
            If CheckBox1.Checked Then
                ' With M = 2 and TD = 1: 2^2.0938 ≈ 4.269, so 8.9341 / 3.269 + 0.17966 ≈ 2.91 s.
                ' At M = 1 the denominator is 0 and the expression evaluates to Infinity. Below 1
                ' it turns negative.
                Y2T = ((8.9341 / ((M ^ 2.0938) - 1) + 0.17966) * TD)
            End If
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA CORTA" Then
            If CheckBox1.Checked Then
                Y2T = ((0.2663 / ((M ^ 1.2969) - 1) + 0.03393) * TD)
            End If
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA LARGA" Then
            If CheckBox1.Checked Then
                ' This curve divides by M − 1 with no exponent. At M = 2 and TD = 1 the result is
                ' 5.6143 + 2.18592 ≈ 7.80 s.
                Y2T = ((5.6143 / (M - 1) + 2.18592) * TD)
            End If
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" Then
            If CheckBox1.Checked Then
                ' The 0.02 exponent keeps the denominator small. At M = 2: 0.0103 / 0.01396 +
                ' 0.0228 ≈ 0.76 s with TD = 1.
                Y2T = ((0.0103 / ((M ^ 0.02) - 1) + 0.0228) * TD)
            End If
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
            If CheckBox1.Checked Then
                ' Worked example with M = 2 and TD = 1: 3.922 / 3 + 0.0982 ≈ 1.41 s.
                Y2T = ((3.922 / ((M ^ 2) - 1) + 0.0982) * TD)
            End If
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((5.64 / ((M ^ 2) - 1) + 0.02434) * TD)
            End If
        End If

        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA DEFINIDA" Then
            If CheckBox1.Checked Then
                Y2T = ((0.4797 / ((M ^ 1.5625) - 1) + 0.21359) * TD)
            End If
        End If


        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "NORMAL INVERSA" Then
            If CheckBox1.Checked Then
                ' Worked example with M = 2 and TD = 1: 2^0.02 − 1 ≈ 0.01396, so t ≈ 0.14 /
                ' 0.01396 ≈ 10.03 s.
                Y2T = ((0.14 / ((M ^ 0.02) - 1) * TD))
            End If
        End If


        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" Then
            If CheckBox1.Checked Then
                ' M ^ 1 equals M, so at M = 2 the time is 13.5 × TD.
                Y2T = (13.5 / ((M ^ 1) - 1) * TD)
            End If
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = (80 / ((M ^ 2) - 1) * TD)
            End If
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA" Then
            If CheckBox1.Checked Then
                Y2T = (120 / ((M ^ 1) - 1) * TD)
            End If
        End If

        '------------------------------SCHNEIDER----------------------------------
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "INVERSA MODERADA" Then
            If CheckBox1.Checked Then
                ' Schneider IEEE curves divide TD by a per-curve constant (0.241, 0.138, 0.081).
                ' Setting TD to that constant makes the multiplier 1. For example, with TD = 0.241
                ' and M = 2: 0.01 / 0.01396 + 0.023 ≈ 0.739 s.
                Y2T = ((0.01 / ((M ^ 0.02) - 1) + 0.023) * (TD / 0.241))
            End If
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "MUY INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((3.922 / ((M ^ 2) - 1) + 0.098) * (TD / 0.138))
            End If
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((5.64 / ((M ^ 2) - 1) + 0.0243) * (TD / 0.081))
            End If
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA/A" Then
            If CheckBox1.Checked Then
                ' The IEC divisors are 2.97, 1.5, 13.33 and 0.808. ULTRA INVERSA further down
                ' multiplies by TD unchanged.
                Y2T = ((0.14 / ((M ^ 0.02) - 1) * (TD / 2.97)))
            End If
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA/B" Then
            If CheckBox1.Checked Then
                Y2T = (13.5 / ((M - 1)) * (TD / 1.5))
            End If
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA/B" Then
            If CheckBox1.Checked Then
                Y2T = (120 / ((M - 1)) * (TD / 13.33))
            End If
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA/C" Then
            If CheckBox1.Checked Then
                Y2T = (80 / ((M ^ 2) - 1) * (TD / 0.808))
            End If
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "ULTRA INVERSA" Then
            If CheckBox1.Checked Then
                ' With M = 2: 2^2.5 ≈ 5.657, so 315.2 / 4.657 ≈ 67.7 s at TD = 1.
                Y2T = (315.2 / ((M ^ 2.5) - 1) * TD)
            End If
        End If

        '------------KCEG/m
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "INVERSA" Then
            If CheckBox1.Checked Then
                ' The IAC curves sum a constant and terms in 1/(M − C), 1/(M − C)^2 and 1/(M −
                ' C)^3. Because ^ binds tighter than /, each coefficient divides the powered term.
                ' Here C = 0.8, so M = 1.8 gives 0.863 − 0.418 + 0.195 + 0.208 = 0.848 s when TD =
                ' 0.297. The pole sits at M = 0.8, which the zero checks above do not exclude.
                Y2T = ((0.863 / (M - 0.8) + -0.418 / (M - 0.8) ^ 2 + 0.195 / (M - 0.8) ^ 3 + 0.208) * (TD / 0.297))
            End If
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "MUY INVERSA" Then
            If CheckBox1.Checked Then
                ' The shift is 0.1. M = 1.1 gives 0.795 − 1.288 + 7.958 + 0.09 = 7.555, which is
                ' then scaled by TD / 0.165.
                Y2T = ((0.795 / (M - 0.1) + -1.288 / (M - 0.1) ^ 2 + 7.958 / (M - 0.1) ^ 3 + 0.09) * (TD / 0.165))
            End If
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            If CheckBox1.Checked Then
                ' The shift is 0.62 and all coefficients are positive. M = 1.62 gives 0.638 +
                ' 1.787 + 0.246 + 0.004 = 2.675 × TD / 0.092.
                Y2T = ((0.638 / (M - 0.62) + 1.787 / (M - 0.62) ^ 2 + 0.246 / (M - 0.62) ^ 3 + 0.004) * (TD / 0.092))
            End If
        End If


        '------------------------------SEL----------------------------------

        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U1-MODERAD. INVERSA" Then
            If CheckBox1.Checked Then
                ' SEL US curves multiply by TD directly, with no rescaling of the dial.
                Y2T = ((0.0104 / ((M ^ 0.02) - 1) + (0.0226)) * TD)
            End If
        End If
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U2-INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((5.95 / ((M ^ 2) - 1) + (0.18)) * TD)
            End If
        End If


        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U3-MUY INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((3.88 / ((M ^ 2) - 1) + (0.0963)) * TD)
            End If
        End If

        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U4-EXTREM. INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((5.67 / ((M ^ 2) - 1) + (0.0352)) * TD)
            End If
        End If

        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U5-CORTO TIEMPO INVERSA" Then
            If CheckBox1.Checked Then
                ' At M = 2: 0.00342 / 0.01396 + 0.00262 ≈ 0.248 s with TD = 1.
                Y2T = ((0.00342 / ((M ^ 0.02) - 1) + (0.00262)) * TD)
            End If
        End If

        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C1-ESTANDARD INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = 0.14 / ((M ^ 0.02) - 1) * TD
            End If
        End If

        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C2-MUY INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = (13.5 / ((M - 1)) * (TD))
            End If
        End If


        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C3-EXTREM. INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = 80 / ((M ^ 2) - 1) * TD
            End If
        End If
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C4-LARGO TIEMPO INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = (120 / ((M ^ 1) - 1) * TD)
            End If
        End If


        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C5-CORTO TIEMPO INVERSA" Then
            If CheckBox1.Checked Then
                ' The exponent is 0.04 rather than 0.02. At M = 2: 2^0.04 ≈ 1.0281, so 0.05 /
                ' 0.0281 ≈ 1.78 s with TD = 1.
                Y2T = (0.05 / ((M ^ 0.04) - 1) * TD)
            End If

        End If


        '------------------------------ABB----------------------------------
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            If CheckBox1.Checked Then
                ' ABB ANSI curves rescale the multiplier as (14 × TD − 5) / 9. A TD of 1
                ' gives 1, and 0.5 gives 0.222. Any TD below 5/14 (about 0.357) makes the time
                ' negative.
                Y2T = ((6.407 / ((M ^ 2) - 1) + 0.025) * (((14 * TD - 5) / 9)))
            End If
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((2.855 / ((M ^ 2) - 1) + 0.0712) * (((14 * TD - 5) / 9)))
            End If
        End If

        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA" Then
            If CheckBox1.Checked Then
                ' With M = 2 and TD = 1: 0.0086 / 0.01396 + 0.0185 ≈ 0.635 s. The (14 × TD − 5) /
                ' 9 factor equals 1 here.
                Y2T = ((0.0086 / ((M ^ 0.02) - 1) + 0.0185) * (((14 * TD - 5) / 9)))
            End If
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((0.00172 / ((M ^ 0.02) - 1) + 0.0037) * (((14 * TD - 5) / 9)))
            End If
        End If


        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO EXTREM INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((1.281 / ((M ^ 2) - 1) + 0.005) * (((14 * TD - 5) / 9)))
            End If
        End If

        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO MUY INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((28.55 / ((M ^ 2) - 1) + 0.712) * (((14 * TD - 5) / 9)))
            End If
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO EXTREM INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((64.07 / ((M ^ 2) - 1) + 0.25) * (((14 * TD - 5) / 9)))
            End If
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((0.086 / ((M ^ 0.02) - 1) + 0.185) * (((14 * TD - 5) / 9)))
            End If
        End If


        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            If CheckBox1.Checked Then
                ' Unlike the ABB ANSI blocks above, the ABB IEC curves take TD unscaled.
                Y2T = 80 / ((M ^ 2) - 1) * TD
            End If
        End If
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = (13.5 / ((M - 1)) * (TD))
            End If
        End If

        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = 0.14 / ((M ^ 0.02) - 1) * (TD)
            End If
        End If
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "LARGO TIEMPO INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = (120 / ((M ^ 1) - 1) * (TD))
            End If
        End If

        '------------------------------MULTILIN----------------------------------

        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            If CheckBox1.Checked Then
                ' Multilin ANSI curves use the same three-term form as IAC, with shifts 0.5, 0.34,
                ' 0.3 and 0.8 and no TD divisor. At M = 1.5 and TD = 1: 0.2294 + 3.0094 + 0.7222 +
                ' 0.0399 ≈ 4.00 s.
                Y2T = ((0.2294 / (M - 0.5) + 3.0094 / (M - 0.5) ^ 2 + 0.7222 / (M - 0.5) ^ 3 + 0.0399) * (TD))
            End If
        End If

        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((0.7989 / (M - 0.34) + -0.284 / (M - 0.34) ^ 2 + 4.0505 / (M - 0.34) ^ 3 + 0.0615) * (TD))
            End If
        End If

        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" Then
            If CheckBox1.Checked Then
                ' The squared term is negative. At M = 1.3: 2.2614 − 4.1899 + 9.1272 + 0.0274 ≈
                ' 7.23 s with TD = 1.
                Y2T = ((2.2614 / (M - 0.3) + -4.1899 / (M - 0.3) ^ 2 + 9.1272 / (M - 0.3) ^ 3 + 0.0274) * (TD))
            End If
        End If

        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" Then
            If CheckBox1.Checked Then
                Y2T = ((0.6791 / (M - 0.8) + -0.08 / (M - 0.8) ^ 2 + 0.1271 / (M - 0.8) ^ 3 + 0.1735) * (TD))
            End If
        End If


        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA A" Then
            If CheckBox1.Checked Then
                Y2T = 0.14 / ((M ^ 0.02) - 1) * (TD)
            End If
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA B" Then
            If CheckBox1.Checked Then
                Y2T = (13.5 / ((M - 1)) * (TD))
            End If
        End If


        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA C" Then
            If CheckBox1.Checked Then
                Y2T = (80 / ((M ^ 2) - 1) * (TD))
            End If
        End If

        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" Then
            If CheckBox1.Checked Then
                ' This is the same formula as the SEL C5 block, so M = 2 and TD = 1 also give
                ' about 1.78 s.
                Y2T = (0.05 / ((M ^ 0.04) - 1) * (TD))
            End If
        End If

        '--------------------------------RESULTADOS POR PUNTO----------------------------------------

        Dim ITEM1 As New ListViewItem(Label24.Text)
        ' Subitems are appended in a fixed column order: current, measured time, curve time,
        ' tolerance, error %, scaled current, mark. The numeric values are turned into text
        ' implicitly. The list view's columns must follow this order.
        ITEM1.SubItems.Add(I1)
        ITEM1.SubItems.Add(T1)
        ITEM1.SubItems.Add(Y2T)
        ITEM1.SubItems.Add(_tolerance)
        ' The error is relative to the measured time. With T1 = 1.5 and Y2T = 1.41: 0.09 / 1.5 ×
        ' 100 = 6%. A positive value means the measured time is longer than the curve's.
        DIFF_PTO1 = ((T1 - Y2T) / T1 * 100)

        ITEM1.SubItems.Add(DIFF_PTO1)
        ' The scaled current is I1 × TextBox7 / TextBox8. For example, 2 × 400 / 5 = 160. If
        ' TextBox8 is 0, the Single division yields Infinity or NaN rather than throwing.
        ITEM1.SubItems.Add(I1 * RELACION_TC)


        ' The band is two-sided and inclusive. With _tolerance = 5, an error of 6 or −6 gets NOP,
        ' while exactly 5 or −5 gets the check symbol.
        If DIFF_PTO1 > _tolerance Or DIFF_PTO1 < (-_tolerance) Then
            ITEM1.SubItems.Add(NOP)
        Else
            ITEM1.SubItems.Add(_squareRootSymbol)
        End If
        ' Each call appends one row and nothing here clears the list, so repeated runs accumulate
        ' rows.
        Form8_PUNTOS.ListView1.Items.Add(ITEM1)

    End Sub

End Class
