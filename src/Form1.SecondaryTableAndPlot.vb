' Builds a table of trip times for inverse-time overcurrent curves and checks the inputs before a
' curve is plotted. CALCULOS_NUMERICOS_SECUNDARIOS reads the pickup, upper current, dial and CT
' values from text boxes. It steps the current in whole units, picks a formula from the
' manufacturer flag and the two combo box texts, and fills a three-column list on
' Form4_RESULT_NUM. ToolStripButton1_Click first stores the series number in _seriesIndex. It then
' requires a manufacturer flag, both combo texts and a series number from 1 to 20 before it calls
' the plotting routines in a fixed order. With Option Compare Text, every string comparison in the
' file ignores case.
Option Compare Text

Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the list from scratch on each call. The formula chosen for a row depends on
    ''' OPCION_SIEMENS, OPCION_SCHNEIDER, OPCION_SEL, OPCION_ABB or OPCION_MULTILIN together with
    ''' the ComboBox1 and ComboBox2 texts, all read again in every pass of the loop.
    ''' </summary>
    Private Sub CALCULOS_NUMERICOS_SECUNDARIOS()
        Dim PU As Single
        ' Val reads only the leading number and takes only a period as the decimal separator, so
        ' "1,5" becomes 1 and "abc" becomes 0. The Double result is narrowed to Single.
        PU = Val(TextBox1.Text)
        Dim PS As Single
        ' PS is the upper bound of the loop and is reached only if PS − PU is a whole number.
        PS = Val(TextBox3.Text)
        Dim TD As Single
        ' TD multiplies every formula directly, except for the Schneider divisors and the ABB ANSI
        ' dial factor below.
        TD = Val(TextBox2.Text)
        Dim M As Single
        Dim TIEMPO_DISPARO As Single
        Dim RELACION_TC As Single
        Dim TC_SECUNDARIO As Single
        Dim TC_PRIMARIO As Single
        ' The primary and secondary CT values feed only the third column. They have no effect on
        ' the trip time.
        TC_PRIMARIO = Val(TextBox7.Text)
        TC_SECUNDARIO = Val(TextBox8.Text)
        ' Columns are cleared along with the items, so repeated runs rebuild the three headers
        ' instead of adding more columns.
        Form4_RESULT_NUM.ListView1.Items.Clear()
        Form4_RESULT_NUM.ListView1.Columns.Clear()
        Form4_RESULT_NUM.ListView1.Columns.Add("Amp P", 50, HorizontalAlignment.Center)
        Form4_RESULT_NUM.ListView1.Columns.Add("T en Seg", 125, HorizontalAlignment.Center)
        Form4_RESULT_NUM.ListView1.Columns.Add("Amp S", 100, HorizontalAlignment.Center)
        ' X steps by 1 and starts at the pickup current, so the first row has M = 1. Curves
        ' that divide by M^n − 1 give an infinite time there, because floating-point
        ' division by zero does not throw. If the upper limit is below the pickup, or the pickup
        ' is blank or zero, only the headers remain.
        If PU = 0 Then Exit Sub
        ' The loop ends at the last value that does not exceed PS. For example, PU = 100.5 and PS
        ' = 103 give rows at 100.5, 101.5 and 102.5 only.
        For X = PU To PS
            ' This is the ratio applied to X for the "Amp S" column: 400 / 5 with X = 2 gives
            ' 160. It does not depend on X, and a zero divisor gives infinity or NaN in every row.
            RELACION_TC = TC_PRIMARIO / TC_SECUNDARIO
            ' Multiple of pickup: X = 300 with PU = 100 gives 3.
            M = X / PU

            ' The blocks are independent Ifs, so if more than one matched, the last assignment
            ' would win. If none matches, TIEMPO_DISPARO keeps the previous row's value, or 0 on
            ' the first row. The same standard and curve texts recur under several manufacturers,
            ' so the flag is what separates them. Option Compare Text makes these comparisons
            ' case-insensitive.
            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" Then
                ' At M = 2, 2^2.0938 ≈ 4.269, and 8.9341 / 3.269 ≈ 2.733. Adding 0.17966 gives
                ' about 2.913 × TD.
                TIEMPO_DISPARO = ((8.9341 / ((M ^ 2.0938) - 1)) + 0.17966) * TD
            End If

            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA CORTA" Then
                TIEMPO_DISPARO = ((0.2663 / ((M ^ 1.2969) - 1)) + 0.03393) * TD
            End If

            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA LARGA" Then
                ' With an exponent of 1, the denominator is simply M − 1, so at M = 3 the time is
                ' (2.807 + 2.186) × TD ≈ 4.99 × TD.
                TIEMPO_DISPARO = ((5.6143 / (M - 1)) + 2.18592) * TD
            End If

            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" Then
                ' The 0.02 exponent makes the denominator small. At M = 2, 2^0.02 − 1 ≈ 0.01396,
                ' so 0.0103 / 0.01396 + 0.0228 ≈ 0.761 × TD.
                TIEMPO_DISPARO = ((0.0103 / ((M ^ 0.02) - 1)) + 0.0228) * TD
            End If

            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
                TIEMPO_DISPARO = ((3.922 / ((M ^ 2) - 1)) + 0.0982) * TD
            End If

            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                TIEMPO_DISPARO = ((5.64 / ((M ^ 2) - 1)) + 0.02434) * TD
            End If

            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA DEFINIDA" Then
                TIEMPO_DISPARO = ((0.4797 / ((M ^ 1.5625) - 1)) + 0.21359) * TD
            End If

            If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "NORMAL INVERSA" Then
                ' M = 2 gives 0.14 / (2^0.02 − 1) ≈ 10.03, so TD = 0.1 lists about 1.0 s.
                TIEMPO_DISPARO = (0.14 / ((M ^ 0.02) - 1)) * TD
            End If

            If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" Then
                ' M ^ 1 equals M, so this is the same form as the Schneider and SEL C2 curves.
                TIEMPO_DISPARO = (13.5 / ((M ^ 1) - 1)) * TD
            End If

            If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                TIEMPO_DISPARO = (80 / ((M ^ 2) - 1)) * TD
            End If

            If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA" Then
                TIEMPO_DISPARO = (120 / ((M ^ 1) - 1)) * TD
            End If


            ' Each Schneider divisor is, to about two figures, the curve's own time at M =
            ' 10. For example, (3.922 / 99) + 0.098 ≈ 0.138 and 0.14 / (10^0.02 − 1) ≈ 2.97. So TD
            ' here is the trip time in seconds at ten times pickup.
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "INVERSA MODERADA" Then
                TIEMPO_DISPARO = ((0.01 / ((M ^ 0.02) - 1)) + 0.023) * (TD / 0.241)
            End If

            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "MUY INVERSA" Then
                TIEMPO_DISPARO = ((3.922 / ((M ^ 2) - 1)) + 0.098) * (TD / 0.138)
            End If

            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                TIEMPO_DISPARO = ((5.64 / ((M ^ 2) - 1)) + 0.0243) * (TD / 0.081)
            End If

            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA/A" Then
                TIEMPO_DISPARO = (0.14 / ((M ^ 0.02) - 1)) * (TD / 2.97)
            End If

            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA/B" Then
                TIEMPO_DISPARO = (13.5 / (M - 1)) * (TD / 1.5)
            End If

            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA/B" Then
                TIEMPO_DISPARO = (120 / (M - 1)) * (TD / 13.33)
            End If

            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA/C" Then
                TIEMPO_DISPARO = ((80 / ((M ^ 2) - 1))) * (TD / 0.808)
            End If

            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "ULTRA INVERSA" Then
                ' 315.2 / (10^2.5 − 1) is 1, so this curve already equals TD at ten times pickup
                ' and needs no divisor.
                TIEMPO_DISPARO = (315.2 / ((M ^ 2.5) - 1)) * TD
            End If

            ' These IAC forms subtract 0.8, 0.1 or 0.62 from M instead of subtracting 1 from
            ' a power of it, so they stay finite at the first row where M = 1.
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "INVERSA" Then
                ' At M = 1 the offset is 0.2, and the terms are 4.315 − 10.45 + 24.375 + 0.208 ≈
                ' 18.45. At M = 10 they sum to about 0.297, which is the divisor used here.
                TIEMPO_DISPARO = ((0.863 / (M - 0.8)) + (-0.418 / ((M - 0.8) ^ 2)) + (0.195 / ((M - 0.8) ^ 3)) + 0.208) * (TD / 0.297)
            End If

            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "MUY INVERSA" Then
                ' The offset of 0.1 is below the first M of 1, so no row in this loop makes M −
                ' 0.1 zero.
                TIEMPO_DISPARO = ((0.795 / (M - 0.1)) + (-1.288 / ((M - 0.1) ^ 2)) + (7.958 / ((M - 0.1) ^ 3)) + 0.09) * (TD / 0.165)
            End If

            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                TIEMPO_DISPARO = ((0.638 / (M - 0.62)) + (1.787 / ((M - 0.62) ^ 2)) + (0.246 / ((M - 0.62) ^ 3)) + 0.004) * (TD / 0.092)
            End If

            ' The SEL US curves use the same constant-plus-ratio form as the Siemens ANSI curves,
            ' with TD applied as a plain multiplier.
            If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U1-MODERAD. INVERSA" Then
                TIEMPO_DISPARO = ((0.0104 / ((M ^ 0.02) - 1)) + 0.0226) * TD
            End If

            If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U2-INVERSA" Then
                TIEMPO_DISPARO = ((5.95 / ((M ^ 2) - 1)) + 0.18) * TD
            End If

            If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U3-MUY INVERSA" Then
                TIEMPO_DISPARO = ((3.88 / ((M ^ 2) - 1)) + 0.0963) * TD
            End If

            If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U4-EXTREM. INVERSA" Then
                TIEMPO_DISPARO = ((5.67 / ((M ^ 2) - 1)) + 0.0352) * TD
            End If

            If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U5-CORTO TIEMPO INVERSA" Then
                TIEMPO_DISPARO = ((0.00342 / ((M ^ 0.02) - 1)) + 0.00262) * TD
            End If

            If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C1-ESTANDARD INVERSA" Then
                TIEMPO_DISPARO = (0.14 / ((M ^ 0.02) - 1)) * TD
            End If

            If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C2-MUY INVERSA" Then
                TIEMPO_DISPARO = (13.5 / (M - 1)) * TD
            End If

            If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C3-EXTREM. INVERSA" Then
                TIEMPO_DISPARO = (80 / ((M ^ 2) - 1)) * TD
            End If

            If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C4-LARGO TIEMPO INVERSA" Then
                TIEMPO_DISPARO = (120 / ((M ^ 1) - 1)) * TD
            End If

            If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C5-CORTO TIEMPO INVERSA" Then
                TIEMPO_DISPARO = (0.05 / ((M ^ 0.04) - 1)) * TD
            End If



            ' The dial factor ((14 × TD) − 5) / 9 is 1 at TD = 1 and 15 at TD = 10. It is zero at
            ' TD = 5/14 ≈ 0.357 and negative below that, which gives negative times.
            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                ' At M = 2 and TD = 1, the time is 6.407 / 3 + 0.025 ≈ 2.161, and the dial factor
                ' is 1.
                TIEMPO_DISPARO = ((6.407 / ((M ^ 2) - 1)) + 0.025) * (((14 * TD) - 5) / 9)
            End If

            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
                TIEMPO_DISPARO = ((2.855 / ((M ^ 2) - 1)) + 0.0712) * (((14 * TD) - 5) / 9)
            End If

            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA" Then
                TIEMPO_DISPARO = ((0.0086 / ((M ^ 0.02) - 1)) + 0.0185) * (((14 * TD) - 5) / 9)
            End If

            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO INVERSA" Then
                TIEMPO_DISPARO = ((0.00172 / ((M ^ 0.02) - 1)) + 0.0037) * (((14 * TD) - 5) / 9)
            End If

            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO EXTREM INVERSA" Then
                TIEMPO_DISPARO = ((1.281 / ((M ^ 2) - 1)) + 0.005) * (((14 * TD) - 5) / 9)
            End If

            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO MUY INVERSA" Then
                TIEMPO_DISPARO = ((28.55 / ((M ^ 2) - 1)) + 0.712) * (((14 * TD) - 5) / 9)
            End If

            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO EXTREM INVERSA" Then
                TIEMPO_DISPARO = ((64.07 / ((M ^ 2) - 1)) + 0.25) * (((14 * TD) - 5) / 9)
            End If

            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO INVERSA" Then
                TIEMPO_DISPARO = ((0.086 / ((M ^ 0.02) - 1)) + 0.185) * (((14 * TD) - 5) / 9)
            End If

            If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                ' The ABB IEC curves multiply by TD directly and do not use the dial factor of the
                ' ANSI curves above.
                TIEMPO_DISPARO = (80 / ((M ^ 2) - 1)) * TD
            End If

            If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA" Then
                TIEMPO_DISPARO = (13.5 / (M - 1)) * TD
            End If

            If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA" Then
                TIEMPO_DISPARO = (0.14 / ((M ^ 0.02) - 1)) * TD
            End If

            If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "LARGO TIEMPO INVERSA" Then
                TIEMPO_DISPARO = (120 / ((M ^ 1) - 1)) * TD
            End If

            If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                ' Like the IAC forms, these curves are offset by 0.5, 0.34, 0.3 or 0.8, so the row
                ' at M = 1 is finite.
                TIEMPO_DISPARO = ((0.2294 / (M - 0.5)) + (3.0094 / ((M - 0.5) ^ 2)) + (0.7222 / ((M - 0.5) ^ 3)) + 0.0399) * TD
            End If

            If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
                ' At M = 1 the offset is 0.66, and the terms are about 1.211 − 0.652 + 14.089 +
                ' 0.0615 ≈ 14.71 × TD.
                TIEMPO_DISPARO = ((0.7989 / (M - 0.34)) + (-0.284 / ((M - 0.34) ^ 2)) + (4.0505 / ((M - 0.34) ^ 3)) + 0.0615) * TD
            End If

            If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" Then
                TIEMPO_DISPARO = ((2.2614 / (M - 0.3)) + (-4.1899 / ((M - 0.3) ^ 2)) + (9.1272 / ((M - 0.3) ^ 3)) + 0.0274) * TD
            End If

            If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" Then
                TIEMPO_DISPARO = ((0.6791 / (M - 0.8)) + (-0.08 / ((M - 0.8) ^ 2)) + (0.1271 / ((M - 0.8) ^ 3)) + 0.1735) * TD
            End If

            If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA A" Then
                TIEMPO_DISPARO = (0.14 / ((M ^ 0.02) - 1)) * TD
            End If

            If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA B" Then
                TIEMPO_DISPARO = (13.5 / (M - 1)) * TD
            End If

            If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA C" Then
                TIEMPO_DISPARO = (80 / ((M ^ 2) - 1)) * TD
            End If

            If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" Then
                ' This formula matches SEL C5: 0.05 over M^0.04 − 1, multiplied by TD.
                TIEMPO_DISPARO = (0.05 / ((M ^ 0.04) - 1)) * TD
            End If

            ' Each row holds the current step X, the trip time and the secondary current. Rows are
            ' added in ascending order of X.
            Dim item As New ListViewItem(CStr(X))
            ' If no block matched, this column repeats the time carried over from the previous
            ' row.
            item.SubItems.Add(CStr(TIEMPO_DISPARO))
            ' RELACION_TC × X fills the "Amp S" column.
            item.SubItems.Add(CStr(RELACION_TC * X))
            Form4_RESULT_NUM.ListView1.Items.Add(item)


        Next
    End Sub

    ''' <summary>
    ''' The validation runs in a fixed order: manufacturer, then standard and curve, then series
    ''' number. Only the first failing check shows a message, and nothing is plotted unless every
    ''' check passes.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ' Only 1 to 20 passes the check below. Blank or non-numeric text reads as 0 and is
        ' rejected, and a value beyond the Integer range makes CInt throw.
        _seriesIndex = CInt(Val(TextBox21.Text))

        ' At least one manufacturer flag must be True. When more than one is True, the check
        ' passes, and CALCULOS_NUMERICOS_SECUNDARIOS would evaluate the blocks for each set flag.
        If OPCION_SIEMENS = False And OPCION_SCHNEIDER = False And OPCION_SEL = False And OPCION_ABB = False And OPCION_MULTILIN = False Then
            ' The exact text "EN" selects the English messages, and any other text selects
            ' Spanish. Under Option Compare Text, "en" also counts.
            If Label30.Text = "EN" Then
                MessageBox.Show("Please select a manufacturer .. ", "IMPORTANT",
                MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("Favor seleccionar un fabricante.. ", "IMPORTANTE",
                MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf ComboBox1.Text = "" Or ComboBox2.Text = "" Then
            If Label30.Text = "EN" Then
                MessageBox.Show("Select STANDARD and / or CURVE", "IMPORTANT",
                MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("Favor seleccionar NORMA y/o CURVA", "IMPORTANTE",
                MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        ElseIf _seriesIndex <= 0 Or _seriesIndex > 20 Then
            If Label30.Text = "EN" Then
                MessageBox.Show("Maximum 20 curves can be plotted", "IMPORTANT",
                MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("Máximo 20 curvas se pueden graficar", "IMPORTANTE",
                MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Else
            ' ConfGraph runs before GRAFICO_CURVAS_INVERSAS on every valid click. _seriesIndex
            ' already holds the checked value by this point. The numeric table is not rebuilt
            ' here.
            ConfGraph()
            GRAFICO_CURVAS_INVERSAS()
            ' TIEMPO_DEFINIDO runs only after the inverse-curve routine, and only when the curve
            ' text is "TIEMPO DEFINIDO", compared without regard to case.
            If ComboBox2.Text = "TIEMPO DEFINIDO" Then
                TIEMPO_DEFINIDO()
            End If

        End If
    End Sub

    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs)

    End Sub
End Class
