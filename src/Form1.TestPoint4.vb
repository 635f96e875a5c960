' Computes the relay's expected trip time for the fourth test point and appends a result row to
' the points list on another form. It reads the time dial, the CT ratio, the test current and the
' measured time from text boxes, and the pickup from TextBox1. It turns the current into a
' multiple of pickup and applies the curve formula chosen by the vendor flag and the two combo
' boxes. It then records the percent difference and a pass or fail mark. Option Compare Text makes
' every string "=" test in the file case-insensitive, including the combo box and Label30 checks.
Option Compare Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' VARIABLES GLOBALES   

    Private Sub RESULTADOS_PTO4()

        Dim TD As Single
        ' Val reads only the leading numeric part of the text and needs "." as the decimal point,
        ' so "0,5" reads as 0 and blank or non-numeric text reads as 0.
        TD = Val(TextBox2.Text)


        Dim TC_PRIMARIO As Single
        ' The CT primary and secondary values only feed the primary-current column; the trip-time
        ' formulas never use them.
        TC_PRIMARIO = Val(TextBox7.Text)

        Dim TC_SECUNDARIO As Single
        TC_SECUNDARIO = Val(TextBox8.Text)

        Dim RELACION_TC As Single
        ' Factor for the primary-current column, e.g. 400 / 5 = 80. This is Single
        ' division, so a TC_SECUNDARIO of 0 gives Infinity or NaN rather than an exception.
        RELACION_TC = TC_PRIMARIO / TC_SECUNDARIO
        ' ------------ PUNTO 4 --------------------
        ' VALORES DE I Y T BASICOS, LUEGO LA FALLA MULTIPLICADA 

        Dim I4 As Single = Val(TextBox15.Text)
        ' I4 is the injected test current and T4 is the measured trip time; both are kept for the
        ' list row and the percent difference.
        Dim T4 As Single = Val(TextBox16.Text)

        ' The guard keeps TextBox1 from being zero before it is used as the divisor in M, and
        ' keeps T4 from being zero before it is used as the divisor in DIFF_PTO4. Or evaluates all
        ' three tests.
        If I4 = 0 Or T4 = 0 Or Val(TextBox1.Text) = 0 Then
            ' Because of Option Compare Text, "en" or "En" also selects the English message.
            ' Either branch leaves without touching Y2T or the list.
            If Label30.Text = "EN" Then
                MessageBox.Show("You can select value of I and T and plot the Point .. ", " IMPORTANT ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            Else
                MessageBox.Show("Puede seleccionar valor de I y T y graficar el Punto..", "IMPORTANTE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Exit Sub
            End If

        End If

        ' Multiple of pickup, M = test current / TextBox1, e.g. 5 / 1 = 5, read with Val as above.
        Dim M As Single = (Val(TextBox15.Text) / Val(TextBox1.Text))
        ' Y2T is reset so that a value left from an earlier call cannot carry over. If no block
        ' below matches, or CheckBox4 is unchecked, it stays 0, and the difference later comes out
        ' as exactly 100 %.
        Y2T = 0
        '-----------------------------   FINAL  ---------------------------------
        ' ----------- CALCULOS MATEMATICOS  PARA PUNTO MULTIPLO   
        If OPCION_SIEMENS And (ComboBox1.Text = "ANSI") And ComboBox2.Text = "NORMAL INVERSA" AndAlso CheckBox4.Checked Then
            ' Example: M = 5 and TD = 1 give 5^2.0938 ≈ 29.1. Then 8.9341 / 28.1 ≈ 0.318, plus
            ' 0.17966, is ≈ 0.498 s.
            Y2T = ((8.9341 / (M ^ 2.0938 - 1)) + 0.17966) * (TD)
        End If
        If OPCION_SIEMENS And (ComboBox1.Text = "ANSI") And ComboBox2.Text = "INVERSA CORTA" AndAlso CheckBox4.Checked Then
            Y2T = ((0.2663 / (M ^ 1.2969 - 1)) + 0.03393) * (TD)
        End If
        If OPCION_SIEMENS And (ComboBox1.Text = "ANSI") And ComboBox2.Text = "INVERSA LARGA" AndAlso CheckBox4.Checked Then
            ' Here M is not raised to a power. Example: M = 3 gives 5.6143 / 2 ≈ 2.807, plus
            ' 2.18592, is ≈ 4.99 × TD.
            Y2T = ((5.6143 / (M - 1) + 2.18592)) * (TD)
        End If
        If OPCION_SIEMENS And (ComboBox1.Text = "ANSI") And ComboBox2.Text = "MODERAD. INVERSA" AndAlso CheckBox4.Checked Then
            ' Example: M = 2 gives 2^0.02 - 1 ≈ 0.01396, so 0.0103 / 0.01396 ≈ 0.738, plus 0.0228,
            ' is ≈ 0.761 × TD.
            Y2T = ((0.0103 / (M ^ 0.02 - 1)) + 0.0228) * TD
        End If
        If OPCION_SIEMENS And (ComboBox1.Text = "ANSI") And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox4.Checked Then
            ' Example: M = 5 and TD = 1 give 3.922 / 24 ≈ 0.163, plus 0.0982, is ≈ 0.262 s.
            Y2T = ((3.922 / (M ^ 2 - 1)) + 0.0982) * TD
        End If
        If OPCION_SIEMENS And (ComboBox1.Text = "ANSI") And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((5.64 / (M ^ 2 - 1)) + 0.02434) * TD
        End If
        If OPCION_SIEMENS And (ComboBox1.Text = "ANSI") And ComboBox2.Text = "INVERSA DEFINIDA" AndAlso CheckBox4.Checked Then
            Y2T = ((0.4797 / (M ^ 1.5625 - 1)) + 0.21359) * TD
        End If
        If OPCION_SIEMENS And (ComboBox1.Text = "IEC") And ComboBox2.Text = "NORMAL INVERSA" AndAlso CheckBox4.Checked Then
            ' Example: M = 2 and TD = 0.1 give 2^0.02 ≈ 1.01396, then 0.14 / 0.01396 ≈ 10.03,
            ' times 0.1 ≈ 1.003 s.
            Y2T = ((0.14 / (M ^ 0.02 - 1))) * TD
        End If
        If OPCION_SIEMENS And (ComboBox1.Text = "IEC") And ComboBox2.Text = "INVERSA CORTA" AndAlso CheckBox4.Checked Then
            Y2T = ((13.5 / (M ^ 1 - 1))) * TD
        End If
        If OPCION_SIEMENS And (ComboBox1.Text = "IEC") And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((80 / (M ^ 2 - 1))) * TD
        End If
        If OPCION_SIEMENS And (ComboBox1.Text = "IEC") And ComboBox2.Text = "INVERSA LARGA" AndAlso CheckBox4.Checked Then
            Y2T = ((120 / (M ^ 1 - 1))) * TD
        End If
        '------------------------------- SCHNEIDER ---------------------------------------------------
        If OPCION_SCHNEIDER And (ComboBox1.Text = "IEEE") And ComboBox2.Text = "INVERSA MODERADA" AndAlso CheckBox4.Checked Then '    TD=0,05  
            ' Schneider curves divide TD by a per-curve constant before using it as the
            ' multiplier, so a TD of 0.241 scales this curve by exactly 1. ULTRA INVERSA below
            ' uses TD unscaled.
            Y2T = ((0.01 / (M ^ 0.02 - 1)) + 0.023) * (TD / 0.241)
        End If
        ' Here the divisor of TD is 0.138, so a TD of 0.138 leaves this curve unscaled.
        If OPCION_SCHNEIDER And (ComboBox1.Text = "IEEE") And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox4.Checked Then '     TD=0,05  
            Y2T = ((3.922 / (M ^ 2 - 1)) + 0.098) * (TD / 0.138)
        End If
        If OPCION_SCHNEIDER And (ComboBox1.Text = "IEEE") And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox4.Checked Then '    TD=0,05  
            Y2T = ((5.64 / (M ^ 2 - 1)) + 0.0243) * (TD / 0.081)
        End If
        If OPCION_SCHNEIDER And (ComboBox1.Text = "IEC") And ComboBox2.Text = "INVERSA/A" AndAlso CheckBox4.Checked Then
            Y2T = ((0.14 / (M ^ 0.02 - 1))) * (TD / 2.97)
        End If
        If OPCION_SCHNEIDER And (ComboBox1.Text = "IEC") And ComboBox2.Text = "MUY INVERSA/B" AndAlso CheckBox4.Checked Then
            Y2T = ((13.5 / (M - 1))) * (TD / 1.5)
        End If
        '---------------------------------------
        If OPCION_SCHNEIDER And (ComboBox1.Text = "IEC") And ComboBox2.Text = "INVERSA LARGA/B" AndAlso CheckBox4.Checked Then
            ' Example: M = 3 gives 120 / 2 = 60, and a TD of 13.33 keeps the full 60 s.
            Y2T = ((120 / (M - 1))) * (TD / 13.33)
        End If
        If OPCION_SCHNEIDER And (ComboBox1.Text = "IEC") And ComboBox2.Text = "EXTREMADAMENTE INVERSA/C" AndAlso CheckBox4.Checked Then
            Y2T = ((80 / (M ^ 2 - 1))) * (TD / 0.808)
        End If
        If OPCION_SCHNEIDER And (ComboBox1.Text = "IEC") And ComboBox2.Text = "ULTRA INVERSA" AndAlso CheckBox4.Checked Then
            ' Example: M = 2 gives 2^2.5 - 1 ≈ 4.657, so 315.2 / 4.657 ≈ 67.7 × TD.
            Y2T = ((315.2 / (M ^ 2.5 - 1))) * (TD)
        End If
        If OPCION_SCHNEIDER And (ComboBox1.Text = "IAC") And ComboBox2.Text = "INVERSA" AndAlso CheckBox4.Checked Then
            ' The IAC forms are polynomials in 1 / (M - 0.8), so the pole sits at M = 0.8 rather
            ' than 1. Example: M = 2 gives 0.719 - 0.290 + 0.113 + 0.208 ≈ 0.750, times TD /
            ' 0.297.
            Y2T = ((0.863 / (M - 0.8) + (-0.418 / (M - 0.8) ^ 2) + (0.195 / (M - 0.8) ^ 3) + 0.208)) * (TD / 0.297)
        End If
        If OPCION_SCHNEIDER And (ComboBox1.Text = "IAC") And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox4.Checked Then
            ' Example: M = 2 gives M - 0.1 = 1.9, then 0.418 - 0.357 + 1.160 + 0.09 ≈ 1.312, times
            ' TD / 0.165.
            Y2T = ((0.795 / (M - 0.1) + (-1.288 / (M - 0.1) ^ 2) + (7.958 / (M - 0.1) ^ 3) + 0.09)) * (TD / 0.165)
        End If
        If OPCION_SCHNEIDER And (ComboBox1.Text = "IAC") And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((0.638 / (M - 0.62) + (1.787 / (M - 0.62) ^ 2) + (0.246 / (M - 0.62) ^ 3) + 0.004)) * (TD / 0.092)
        End If
        '------------------------------- FIN DE CALCULOS MATEMATICOS PARA SCHNEIDER ---------------------------------------------------
        ' ------------------ SEL ---------------------------
        If OPCION_SEL And (ComboBox1.Text = "Curvas US") And ComboBox2.Text = "U1-MODERAD. INVERSA" AndAlso CheckBox4.Checked Then
            ' The SEL US curves multiply by TD directly, with no per-curve scaling.
            Y2T = ((0.0104 / (M ^ 0.02 - 1)) + 0.0226) * (TD)
        End If
        If OPCION_SEL And (ComboBox1.Text = "Curvas US") And ComboBox2.Text = "U2-INVERSA" AndAlso CheckBox4.Checked Then
            ' Example: M = 2 gives 5.95 / 3 ≈ 1.983, plus 0.18, is ≈ 2.163 × TD.
            Y2T = ((5.95 / (M ^ 2 - 1)) + 0.18) * (TD)
        End If
        If OPCION_SEL And (ComboBox1.Text = "Curvas US") And ComboBox2.Text = "U3-MUY INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((3.88 / (M ^ 2 - 1)) + 0.0963) * TD
        End If
        If OPCION_SEL And (ComboBox1.Text = "Curvas US") And ComboBox2.Text = "U4-EXTREM. INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((5.67 / (M ^ 2 - 1)) + 0.0352) * TD
        End If
        If OPCION_SEL And (ComboBox1.Text = "Curvas US") And ComboBox2.Text = "U5-CORTO TIEMPO INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((0.00342 / (M ^ 0.02 - 1)) + 0.00262) * TD
        End If
        If OPCION_SEL And (ComboBox1.Text = "IEC") And ComboBox2.Text = "C1-ESTANDARD INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((0.14 / (M ^ 0.02 - 1))) * TD
        End If
        If OPCION_SEL And (ComboBox1.Text = "IEC") And ComboBox2.Text = "C2-MUY INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((13.5 / (M - 1))) * TD
        End If
        If OPCION_SEL And (ComboBox1.Text = "IEC") And ComboBox2.Text = "C3-EXTREM. INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((80 / (M ^ 2 - 1))) * TD
        End If
        If OPCION_SEL And (ComboBox1.Text = "IEC") And ComboBox2.Text = "C4-LARGO TIEMPO INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((120 / (M ^ 1 - 1))) * TD
        End If
        If OPCION_SEL And (ComboBox1.Text = "IEC") And ComboBox2.Text = "C5-CORTO TIEMPO INVERSA" AndAlso CheckBox4.Checked Then
            ' The 0.04 exponent makes the curve very flat. Example: M = 2 gives 2^0.04 - 1 ≈
            ' 0.0281, so 0.05 / 0.0281 ≈ 1.78 × TD.
            Y2T = ((0.05 / (M ^ 0.04 - 1))) * TD
        End If
        ' ------------------ ABB --------------------------- 
        If OPCION_ABB And (ComboBox1.Text = "ANSI") And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox4.Checked Then
            ' ABB ANSI curves map TD linearly. (14 × TD − 5) / 9 gives 1 at TD = 1 and 0
            ' near TD = 0.357, and any smaller TD makes the time negative.
            Y2T = ((6.407 / (M ^ 2 - 1)) + 0.025) * (((14 * TD) - 5) / 9)
        End If
        If OPCION_ABB And (ComboBox1.Text = "ANSI") And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((2.855 / (M ^ 2 - 1)) + 0.0712) * (((14 * TD) - 5) / 9)
        End If
        If OPCION_ABB And (ComboBox1.Text = "ANSI") And ComboBox2.Text = "INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((0.0086 / (M ^ 0.02 - 1)) + 0.0185) * (((14 * TD) - 5) / 9)
        End If
        If OPCION_ABB And (ComboBox1.Text = "ANSI") And ComboBox2.Text = "CORTO TIEMPO INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((0.00172 / (M ^ 0.02 - 1)) + 0.0037) * (((14 * TD) - 5) / 9)
        End If
        If OPCION_ABB And (ComboBox1.Text = "ANSI") And ComboBox2.Text = "CORTO TIEMPO EXTREM INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((1.281 / (M ^ 2 - 1)) + 0.005) * (((14 * TD) - 5) / 9)
        End If
        If OPCION_ABB And (ComboBox1.Text = "ANSI") And ComboBox2.Text = "LARGO TIEMPO MUY INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((28.55 / (M ^ 2 - 1)) + 0.712) * (((14 * TD) - 5) / 9)
        End If
        If OPCION_ABB And (ComboBox1.Text = "ANSI") And ComboBox2.Text = "LARGO TIEMPO EXTREM INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((64.07 / (M ^ 2 - 1)) + 0.25) * (((14 * TD) - 5) / 9)
        End If
        If OPCION_ABB And (ComboBox1.Text = "ANSI") And ComboBox2.Text = "LARGO TIEMPO INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((0.086 / (M ^ 0.02 - 1)) + 0.185) * (((14 * TD) - 5) / 9)
        End If
        If OPCION_ABB And (ComboBox1.Text = "IEC") And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox4.Checked Then
            ' Unlike the ABB ANSI curves above, the ABB IEC curves take TD directly, without the
            ' linear remap.
            Y2T = ((80 / (M ^ 2 - 1))) * TD
        End If
        If OPCION_ABB And (ComboBox1.Text = "IEC") And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((13.5 / (M - 1))) * TD
        End If
        If OPCION_ABB And (ComboBox1.Text = "IEC") And ComboBox2.Text = "INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((0.14 / (M ^ 0.02 - 1))) * TD
        End If
        If OPCION_ABB And (ComboBox1.Text = "IEC") And ComboBox2.Text = "LARGO TIEMPO INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((120 / (M ^ 1 - 1))) * TD
        End If
        ' --------------------------------------- MULTILIN ---------------------------------------------------------------
        If OPCION_MULTILIN And (ComboBox1.Text = "ANSI") And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox4.Checked Then
            ' The Multilin ANSI forms use shifts such as M - 0.5, so they stay finite at M = 1.
            ' Example: M = 1 gives 0.459 + 12.038 + 5.778 + 0.040 ≈ 18.26 × TD.
            Y2T = ((0.2294 / (M - 0.5) + (3.0094 / (M - 0.5) ^ 2) + (0.7222 / (M - 0.5) ^ 3) + 0.0399)) * (TD)
        End If
        If OPCION_MULTILIN And (ComboBox1.Text = "ANSI") And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox4.Checked Then
            ' Here the pole sits at M = 0.34. Currents at or below that give infinite or
            ' sign-flipping terms.
            Y2T = ((0.7989 / (M - 0.34) + (-0.284 / (M - 0.34) ^ 2) + (4.0505 / (M - 0.34) ^ 3) + 0.0615)) * (TD)
        End If
        If OPCION_MULTILIN And (ComboBox1.Text = "ANSI") And ComboBox2.Text = "NORMAL INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((2.2614 / (M - 0.3) + (-4.1899 / (M - 0.3) ^ 2) + (9.1272 / (M - 0.3) ^ 3) + 0.0274)) * (TD)
        End If
        If OPCION_MULTILIN And (ComboBox1.Text = "ANSI") And ComboBox2.Text = "MODERAD. INVERSA" AndAlso CheckBox4.Checked Then
            Y2T = ((0.6791 / (M - 0.8) + (-0.08 / (M - 0.8) ^ 2) + (0.1271 / (M - 0.8) ^ 3) + 0.1735)) * (TD)
        End If
        If OPCION_MULTILIN And (ComboBox1.Text = "IEC") And ComboBox2.Text = "CURVA A" AndAlso CheckBox4.Checked Then
            Y2T = ((0.14 / (M ^ 0.02 - 1))) * TD
        End If
        If OPCION_MULTILIN And (ComboBox1.Text = "IEC") And ComboBox2.Text = "CURVA B" AndAlso CheckBox4.Checked Then
            Y2T = ((13.5 / (M - 1))) * TD
        End If
        If OPCION_MULTILIN And (ComboBox1.Text = "IEC") And ComboBox2.Text = "CURVA C" AndAlso CheckBox4.Checked Then
            Y2T = ((80 / (M ^ 2 - 1))) * TD
        End If
        If OPCION_MULTILIN And (ComboBox1.Text = "IEC") And ComboBox2.Text = "INVERSA CORTA" AndAlso CheckBox4.Checked Then
            Y2T = ((0.05 / (M ^ 0.04 - 1))) * TD
        End If

        ' ============== AGREGAR VALOR A LA LISTA ===============
        Dim ITEM4 As New ListViewItem(Label31.Text)
        ' The numeric values are added as their text form, without explicit formatting.
        ITEM4.SubItems.Add(I4)
        ITEM4.SubItems.Add(T4)
        ITEM4.SubItems.Add(Y2T)
        ITEM4.SubItems.Add(_tolerance)

        ' --------------- INGRESO DE DATO A LISTA PARA EXPORTAR RESULTADOS   ,,,,,,,,,,,,,,,,
        DIFF_PTO4 = ((T4 - Y2T) / T4) * 100
        ITEM4.SubItems.Add(DIFF_PTO4)
        ' The test current is scaled to the primary side. Example: 2 A with a 200 / 1 ratio gives
        ' 400 A.
        ITEM4.SubItems.Add((I4 * RELACION_TC))

        ' The band is inclusive, so a difference exactly equal to ±_tolerance still gets the check
        ' mark. Example: with a tolerance of 5, -0.3 % passes and 100 % (no curve matched) fails.
        If DIFF_PTO4 > _tolerance Or DIFF_PTO4 < -_tolerance Then
            ITEM4.SubItems.Add(NOP)
        Else
            ITEM4.SubItems.Add(_squareRootSymbol)

        End If

        '-------------------------------------------------------------------------------------

        Form8_PUNTOS.ListView1.Items.Add(ITEM4)


    End Sub
End Class
