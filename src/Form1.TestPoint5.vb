' Calculates the expected trip time for test point 5 and appends a result row for it to the point
' list on Form8_PUNTOS. RESULTADOS_PTO5 reads its numbers from the form's text boxes and stops
' with a language-dependent warning when the current, the time or the TextBox1 base is zero.
' Otherwise it turns the test current into a multiple of the base and picks an inverse-time
' formula from the OPCION_ flags, the two combo boxes and CheckBox5. It writes Y2T and DIFF_PTO5,
' which are not locals, so both values remain on the form after it returns, and it judges the
' measured time against _tolerance.
Option Compare Text

Imports System.Math
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Val yields 0 for blank or non-numeric text, so every empty box arrives here as 0 rather than
    ''' raising an error. TD5 from TextBox2 multiplies every curve below.
    ''' </summary>
    Private Sub RESULTADOS_PTO5()
        Dim TD5 As Single = Val(TextBox2.Text)
        Dim TC_PRIMARIO As Single = Val(TextBox7.Text)
        Dim TC_SECUNDARIO As Single = Val(TextBox8.Text)
        ' With a zero in TextBox8 this floating-point division gives Infinity, or NaN when both
        ' boxes read 0, instead of throwing. The ratio is only used for the scaled-current column.
        Dim RELACION_TC As Single = TC_PRIMARIO / TC_SECUNDARIO

        Dim I5 As Single = Val(TextBox17.Text)
        Dim T5 As Single = Val(TextBox18.Text)
        ' The guard keeps M5 from dividing by a zero TextBox1 and DIFF_PTO5 from dividing by a
        ' zero T5. Or evaluates all three tests, which costs nothing here. Label30 showing "EN"
        ' selects the English message.
        If I5 = 0 Or T5 = 0 Or Val(TextBox1.Text) = 0 Then
            If Label30.Text = "EN" Then
                MessageBox.Show("You can select value of I and T and plot the Point .. ", " IMPORTANT ", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("Puede seleccionar valor de I y T y graficar el Punto..", "IMPORTANTE", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            ' Returning here adds no row and leaves Y2T and DIFF_PTO5 as they were.
            Exit Sub
        End If


        ' M5 is the test current as a multiple of TextBox1. For example, 10 / 2 gives M5 = 5.
        ' Both are read with Val, like the values above.
        Dim M5 As Single = Val(TextBox17.Text) / Val(TextBox1.Text)
        ' Resetting prevents an earlier call's time from showing up when no curve block matches.
        Y2T = 0

        ' Every block below is a separate If, not an ElseIf. If more than one OPCION_ flag is
        ' true, the last block that matches sets Y2T. If no block matches, or CheckBox5 is
        ' unchecked, Y2T stays at the 0 set above. Option
        ' Compare Text makes the combo-box text tests case-insensitive.
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" AndAlso CheckBox5.Checked = True Then
            ' Worked example with M5 = 2 and TD5 = 1: 2 ^ 2.0938 ≈ 4.2687, and 8.9341 / 3.2687 ≈
            ' 2.7332. Adding 0.17966 gives Y2T ≈ 2.913.
            Y2T = (8.9341 / ((M5 ^ 2.0938) - 1) + 0.17966) * TD5
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA CORTA" AndAlso CheckBox5.Checked = True Then
            Y2T = (0.2663 / ((M5 ^ 1.2969) - 1) + 0.03393) * TD5
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA LARGA" AndAlso CheckBox5.Checked = True Then
            ' At M5 = 1 this denominator and those of the power forms become 0, giving Infinity.
            ' Below 1 they go negative, so Y2T turns negative.
            Y2T = (5.6143 / (M5 - 1) + 2.18592) * TD5
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (0.0103 / (M5 ^ 0.02 - 1) + 0.0228) * TD5
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (3.922 / (M5 ^ 2 - 1) + 0.0982) * TD5
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (5.64 / (M5 ^ 2 - 1) + 0.02434) * TD5
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA DEFINIDA" AndAlso CheckBox5.Checked = True Then
            Y2T = (0.4797 / (M5 ^ 1.5625 - 1) + 0.21359) * TD5
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "NORMAL INVERSA" AndAlso CheckBox5.Checked = True Then
            ' Worked example with M5 = 2 and TD5 = 1: 2 ^ 0.02 ≈ 1.01396, so 0.14 / 0.01396 gives
            ' Y2T ≈ 10.03. The exponent is small, so a slight change in M5 near 1 moves the time a
            ' lot.
            Y2T = (0.14 / (M5 ^ 0.02 - 1)) * TD5
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" AndAlso CheckBox5.Checked = True Then
            Y2T = (13.5 / (M5 ^ 1 - 1)) * TD5
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (80 / (M5 ^ 2 - 1)) * TD5
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA" AndAlso CheckBox5.Checked = True Then
            Y2T = (120 / (M5 ^ 1 - 1)) * TD5
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "INVERSA MODERADA" AndAlso CheckBox5.Checked = True Then
            ' In these blocks TD5 is divided by a fixed constant before it multiplies the curve.
            ' Setting TD5 = 0.241 here therefore makes the multiplier exactly 1.
            Y2T = (0.01 / (M5 ^ 0.02 - 1) + 0.023) * (TD5 / 0.241)
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (3.922 / (M5 ^ 2 - 1) + 0.098) * (TD5 / 0.138)
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (5.64 / (M5 ^ 2 - 1) + 0.0243) * (TD5 / 0.081)
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA/A" AndAlso CheckBox5.Checked = True Then
            Y2T = (0.14 / (M5 ^ 0.02 - 1)) * (TD5 / 2.97)
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA/B" AndAlso CheckBox5.Checked = True Then
            Y2T = (13.5 / (M5 - 1)) * (TD5 / 1.5)
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA/B" AndAlso CheckBox5.Checked = True Then
            Y2T = (120 / (M5 - 1)) * (TD5 / 13.33)
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA/C" AndAlso CheckBox5.Checked = True Then
            Y2T = (80 / (M5 ^ 2 - 1)) * (TD5 / 0.808)
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "ULTRA INVERSA" AndAlso CheckBox5.Checked = True Then
            ' This block multiplies by TD5 directly with no divisor, unlike the other blocks in
            ' this group.
            Y2T = (315.2 / (M5 ^ 2.5 - 1)) * TD5
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "INVERSA" AndAlso CheckBox5.Checked = True Then
            ' The form is a cubic in 1 / (M5 − c) plus a constant, with c = 0.8 here. The time is
            ' undefined where M5 equals c rather than at M5 = 1.
            Y2T = (0.863 / (M5 - 0.8) + (-0.418 / (M5 - 0.8) ^ 2) + (0.195 / (M5 - 0.8) ^ 3) + 0.208) * (TD5 / 0.297)
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (0.795 / (M5 - 0.1) + (-1.288 / (M5 - 0.1) ^ 2) + (7.958 / (M5 - 0.1) ^ 3) + 0.09) * (TD5 / 0.165)
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (0.638 / (M5 - 0.62) + (1.787 / (M5 - 0.62) ^ 2) + (0.246 / (M5 - 0.62) ^ 3) + 0.004) * (TD5 / 0.092)
        End If

        ' These blocks combine the ComboBox1 text "Curvas US" with the OPCION_SEL flag. Because
        ' Option Compare Text is in effect, a mixed-case entry also matches.
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U1-MODERAD. INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (0.0104 / (M5 ^ 0.02 - 1) + 0.0226) * TD5
        End If
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U2-INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (5.95 / (M5 ^ 2 - 1) + 0.18) * TD5
        End If
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U3-MUY INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (3.88 / (M5 ^ 2 - 1) + 0.0963) * TD5
        End If
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U4-EXTREM. INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (5.67 / (M5 ^ 2 - 1) + 0.0352) * TD5
        End If
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U5-CORTO TIEMPO INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (0.00342 / (M5 ^ 0.02 - 1) + 0.00262) * TD5
        End If
        ' The same IEC expressions appear again under other flags. Changing one copy does not
        ' change the others.
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C1-ESTANDARD INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (0.14 / (M5 ^ 0.02 - 1)) * TD5
        End If
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C2-MUY INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (13.5 / (M5 - 1)) * TD5
        End If
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C3-EXTREM. INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (80 / (M5 ^ 2 - 1)) * TD5
        End If
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C4-LARGO TIEMPO INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (120 / (M5 ^ 1 - 1)) * TD5
        End If
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C5-CORTO TIEMPO INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (0.05 / (M5 ^ 0.04 - 1)) * TD5
        End If

        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox5.Checked = True Then
            ' The dial term here is (14·TD5 − 5) / 9. For TD5 = 5 that gives 65 / 9 ≈ 7.22, and
            ' for TD5 = 0.5 it gives 0.222. Any TD5 below 5/14 ≈ 0.357 makes it negative.
            Y2T = (6.407 / (M5 ^ 2 - 1) + 0.025) * ((14 * TD5 - 5) / 9)
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (2.855 / (M5 ^ 2 - 1) + 0.0712) * ((14 * TD5 - 5) / 9)
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (0.0086 / (M5 ^ 0.02 - 1) + 0.0185) * ((14 * TD5 - 5) / 9)
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (0.00172 / (M5 ^ 0.02 - 1) + 0.0037) * ((14 * TD5 - 5) / 9)
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO EXTREM INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (1.281 / (M5 ^ 2 - 1) + 0.005) * ((14 * TD5 - 5) / 9)
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO MUY INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (28.55 / (M5 ^ 2 - 1) + 0.712) * ((14 * TD5 - 5) / 9)
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO EXTREM INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (64.07 / (M5 ^ 2 - 1) + 0.25) * ((14 * TD5 - 5) / 9)
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (0.086 / (M5 ^ 0.02 - 1) + 0.185) * ((14 * TD5 - 5) / 9)
        End If
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (80 / (M5 ^ 2 - 1)) * TD5
        End If
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (13.5 / (M5 - 1)) * TD5
        End If
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (0.14 / (M5 ^ 0.02 - 1)) * TD5
        End If
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "LARGO TIEMPO INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (120 / (M5 ^ 1 - 1)) * TD5
        End If

        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox5.Checked = True Then
            ' This is the same cubic form as the IAC blocks. The offset is 0.5 here and 0.34, 0.3
            ' and 0.8 in the blocks that follow.
            Y2T = (0.2294 / (M5 - 0.5) + (3.0094 / (M5 - 0.5) ^ 2) + (0.7222 / (M5 - 0.5) ^ 3) + 0.0399) * TD5
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (0.7989 / (M5 - 0.34) + (-0.284 / (M5 - 0.34) ^ 2) + (4.0505 / (M5 - 0.34) ^ 3) + 0.0615) * TD5
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (2.2614 / (M5 - 0.3) + (-4.1899 / (M5 - 0.3) ^ 2) + (9.1272 / (M5 - 0.3) ^ 3) + 0.0274) * TD5
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" AndAlso CheckBox5.Checked = True Then
            Y2T = (0.6791 / (M5 - 0.8) + (-0.08 / (M5 - 0.8) ^ 2) + (0.1271 / (M5 - 0.8) ^ 3) + 0.1735) * TD5
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA A" AndAlso CheckBox5.Checked = True Then
            Y2T = (0.14 / (M5 ^ 0.02 - 1)) * TD5
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA B" AndAlso CheckBox5.Checked = True Then
            Y2T = (13.5 / (M5 - 1)) * TD5
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA C" AndAlso CheckBox5.Checked = True Then
            Y2T = (80 / (M5 ^ 2 - 1)) * TD5
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" AndAlso CheckBox5.Checked = True Then
            ' This exponent is 0.04, double the 0.02 used in the other small-exponent curves. It
            ' matches the C5 block under OPCION_SEL.
            Y2T = (0.05 / (M5 ^ 0.04 - 1)) * TD5
        End If

        ' Label34 supplies the row's first column. The sub-items that follow keep the column order
        ' I, T, expected time, tolerance, deviation, scaled current and verdict. Each numeric
        ' value is converted to text as it is added.
        Dim ITEM5 As New ListViewItem(Label34.Text)
        ITEM5.SubItems.Add(I5)
        ITEM5.SubItems.Add(T5)
        ITEM5.SubItems.Add(Y2T)
        ITEM5.SubItems.Add(_tolerance)
        ' The deviation is a percentage of the measured time T5. Worked example: T5 = 3 and Y2T =
        ' 2.913 give (0.087 / 3)·100 ≈ 2.9. When no curve matched, Y2T is 0 and the result is
        ' exactly 100.
        DIFF_PTO5 = ((T5 - Y2T) / T5) * 100
        ITEM5.SubItems.Add(DIFF_PTO5)
        ' The test current is multiplied by the ratio of TextBox7 to TextBox8.
        ITEM5.SubItems.Add(I5 * RELACION_TC)
        ' The band is inclusive. A deviation exactly equal to ±_tolerance takes the
        ' _squareRootSymbol branch, and anything outside the band takes NOP.
        If DIFF_PTO5 > _tolerance Or DIFF_PTO5 < -_tolerance Then
            ITEM5.SubItems.Add(NOP)
        Else
            ITEM5.SubItems.Add(_squareRootSymbol)
        End If


        ' Each successful call appends one more row. A repeated run for the same point adds a
        ' duplicate rather than replacing the earlier row.
        Form8_PUNTOS.ListView1.Items.Add(ITEM5)

    End Sub
End Class
