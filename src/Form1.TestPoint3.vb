' Option Compare Text makes string comparisons with = in this file ignore case, which affects the
' Label30 language check and every ComboBox match below. RESULTADOS_PTO3 turns one test point, a
' current and a measured time, into a pass or fail row. It reads the settings and the point from
' text boxes and divides the current by the TextBox1 value to get the multiple M. It then picks a
' time formula from the OPCION_ flags, the two combo boxes and CheckBox3, and stores the computed
' time in Y2T. Finally it stores the percent gap between the measured and computed times in
' DIFF_PTO3, checks it against _tolerance and appends a row to the ListView on Form8_PUNTOS,
' leaving Y2T and DIFF_PTO3 set after the call because neither is declared locally.
Option Compare Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns nothing and works through side effects. Each call that gets past the input check
    ''' adds one row to Form8_PUNTOS.ListView1 and overwrites Y2T and DIFF_PTO3.
    ''' </summary>
    Private Sub RESULTADOS_PTO3()
        ' In VB.NET a single As clause types every name in the list, so all six of these locals
        ' are Single.
        Dim I3, TMS, TC_PRIMARIO, TC_SECUNDARIO, RELACION_TC, T3 As Single
        ' Val reads only the leading number and always uses a period as the decimal separator, so
        ' "0,5" becomes 0, not 0.5.
        TMS = Val(TextBox2.Text)
        TC_PRIMARIO = Val(TextBox7.Text)
        TC_SECUNDARIO = Val(TextBox8.Text)
        ' Computed before the input check. Floating-point division by a zero secondary gives
        ' infinity instead of an exception. For example, 600 / 5 = 120, the factor used in the
        ' primary-current column further down.
        RELACION_TC = TC_PRIMARIO / TC_SECUNDARIO
        I3 = Val(TextBox13.Text)
        T3 = Val(TextBox14.Text)
        ' Val turns blank or non-numeric text into 0, so those inputs also stop here. Checking T3
        ' here also means the division by T3 further down never divides by zero.
        If I3 = 0 Or T3 = 0 Or Val(TextBox1.Text) = 0 Then
            ' With Option Compare Text, "en" or "En" in Label30 also selects the English message.
            ' Any other text gives the Spanish one.
            If Label30.Text = "EN" Then
                MessageBox.Show("You can select value of I and T and plot the Point .. ", " IMPORTANT ", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("Puede seleccionar valor de I y T y graficar el Punto..", "IMPORTANTE", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            ' Leaving here adds no row and skips the reset of Y2T, so Y2T still holds whatever an
            ' earlier call left in it.
            Exit Sub
        End If
        Dim M As Single
        ' Read with Val, like I3. For a positive time, M must be above 1 on the power-law
        ' curves. At exactly 1 their denominator is zero.
        M = Val(TextBox13.Text) / Val(TextBox1.Text)
        ' Y2T is not a local, so without this reset a selection that matches none of the blocks
        ' below would report the previous point's computed time in the new row.
        Y2T = 0
        ' Each curve test is a separate If, not ElseIf, so only the combination matching all three
        ' selections sets Y2T. If CheckBox3 is cleared, no branch runs and Y2T stays 0.
        ' Example for the Siemens IEC normal curve with M = 2 and TMS = 0.1: 2^0.02 = 1.01396, so
        ' 0.14 / 0.01396 = 10.03, giving 1.003 s.
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 8.9341 *[ --------------  - 1] + 0.17966 *M^b    
            '              M^a -1
            Y2T = (8.9341 / ((M ^ 2.0938) - 1) + 0.17966) * TMS
        End If
        ' Same form as the block above, K / (M^a - 1) + B, scaled by TMS. For M below 1 the
        ' denominator is negative and the computed time is negative. If more than one OPCION_ flag
        ' is set and the combo texts also match a later block, that later block overwrites Y2T.
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA CORTA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 0.2663 *[ --------------  - 1] + 0.03393 *M^b    
            '              M^a -1
            Y2T = (0.2663 / ((M ^ 1.2969) - 1) + 0.03393) * TMS
        End If
        ' The exponent is 1 here, so M - 1 is used directly. With M = 3 and TMS = 1: 5.6143 / 2 +
        ' 2.18592 = 4.993 s.
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA LARGA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 5.6143 *[ --------------  - 1] + 2.18592 *M^b    
            '              M^a -1
            Y2T = (5.6143 / (M - 1) + 2.18592) * TMS
        End If
        ' With an exponent of 0.02, M^a - 1 stays small well above 1, so the time is very
        ' sensitive to M. With M = 2 and TMS = 1: 0.0103 / 0.01396 + 0.0228 = 0.761 s.
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 0.0103 *[ --------------  - 1] + 0.0228 *M^b    
            '              M^a -1
            Y2T = (0.0103 / ((M ^ 0.02) - 1) + 0.0228) * TMS
        End If
        ' With M = 2 and TMS = 1: 3.922 / 3 + 0.0982 = 1.406 s.
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 3.922 *[ --------------  - 1] + 0.0982 *M^b    
            '              M^a -1
            Y2T = (3.922 / ((M ^ 2) - 1) + 0.0982) * TMS
        End If
        ' Same quadratic denominator as the previous block, with a larger K and a smaller
        ' constant. At M = 2: 5.64 / 3 + 0.02434 = 1.904 s per unit of TMS.
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 5.64 *[ --------------  - 1] + 0.02434 *M^b    
            '              M^a -1
            Y2T = (5.64 / ((M ^ 2) - 1) + 0.02434) * TMS
        End If
        ' The exponent 1.5625 falls between the linear and quadratic forms. The pole is still at M
        ' = 1.
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA DEFINIDA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 0.4797 *[ --------------  - 1] + 0.21359 *M^b    
            '              M^a -1
            Y2T = (0.4797 / ((M ^ 1.5625) - 1) + 0.21359) * TMS
        End If
        ' The IEC blocks have no added constant, so the time grows without bound as M approaches 1
        ' from above.
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "NORMAL INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 0.14 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (0.14 / ((M ^ 0.02) - 1)) * TMS
        End If
        ' The ^ operator returns Double even for an exponent of 1, so this equals 13.5 / (M - 1).
        ' With M = 2 and TMS = 0.1 the result is 1.35 s.
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 13.5 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (13.5 / ((M ^ 1) - 1)) * TMS
        End If
        ' With M = 2: 80 / 3 = 26.67 s per unit of TMS.
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 80 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (80 / ((M ^ 2) - 1)) * TMS
        End If
        ' With M = 2 the denominator is 1, so the time is 120 × TMS.
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 120 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (120 / ((M ^ 1) - 1)) * TMS
        End If
        ' For this flag, several blocks divide TMS by a fixed value before scaling. Here, an
        ' entered TMS of 0.241 gives a multiplier of exactly 1.
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "INVERSA MODERADA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 0.01 *[ --------------  - 1] + 0.023 *M^b    
            '              M^a -1
            Y2T = (0.01 / ((M ^ 0.02) - 1) + 0.023) * (TMS / 0.241)
        End If
        ' Divisor 0.138. With M = 2 and TMS = 0.138: 3.922 / 3 + 0.098 = 1.405 s.
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 3.922 *[ --------------  - 1] + 0.098 *M^b    
            '              M^a -1
            Y2T = (3.922 / ((M ^ 2) - 1) + 0.098) * (TMS / 0.138)
        End If
        ' Same pattern with divisor 0.081. An entry of 0.081 scales the curve by 1.
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 5.64 *[ --------------  - 1] + 0.0243 *M^b    
            '              M^a -1
            Y2T = (5.64 / ((M ^ 2) - 1) + 0.0243) * (TMS / 0.081)
        End If
        ' With M = 2 and TMS = 2.97 the multiplier is 1, giving 0.14 / 0.01396 = 10.03 s.
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA/A" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 0.14 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (0.14 / ((M ^ 0.02) - 1)) * (TMS / 2.97)
        End If
        ' The divisor is 1.5, so TMS = 1.5 with M = 2 gives 13.5 s.
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA/B" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 13.5 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (13.5 / (M - 1)) * (TMS / 1.5)
        End If
        ' The divisor is 13.33. With M = 2 and TMS = 13.33 the result is 120 s.
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA/B" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 120 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (120 / (M - 1)) * (TMS / 13.33)
        End If
        ' The divisor is 0.808. At M = 2 and TMS = 0.808 the result is 80 / 3 = 26.67 s.
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA/C" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 80 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (80 / ((M ^ 2) - 1)) * (TMS / 0.808)
        End If
        ' Unlike the other blocks for this flag, TMS is applied directly here. The exponent is
        ' 2.5, and the pole is still at M = 1.
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "ULTRA INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 315.2 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (315.2 / ((M ^ 2.5) - 1)) * TMS
        End If
        ' The IAC form is A + B/(M-C) + D/(M-C)^2 + E/(M-C)^3, with its pole at M = C = 0.8 rather
        ' than 1. With M = 1.8 every power of (M - C) is 1: 0.863 - 0.418 + 0.195 + 0.208 = 0.848,
        ' which at TMS = 0.297 gives 0.848 s.
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 0.863 *[ --------------  - 0.418 * -------------- + 0.195 * --------------- + 0.208]    *M^b     
            '              M          M                M   
            Y2T = ((0.863 / (M - 0.8)) + (-0.418 / ((M - 0.8) ^ 2)) + (0.195 / ((M - 0.8) ^ 3)) + 0.208) * (TMS / 0.297)
        End If
        ' The pole is at M = 0.1. With M = 1.1: 0.795 - 1.288 + 7.958 + 0.09 = 7.555, times TMS /
        ' 0.165.
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 0.795 *[ --------------  - 1.288 * -------------- + 7.958 * --------------- + 0.09]    *M^b     
            '              M          M                M   
            Y2T = ((0.795 / (M - 0.1)) + (-1.288 / ((M - 0.1) ^ 2)) + (7.958 / ((M - 0.1) ^ 3)) + 0.09) * (TMS / 0.165)
        End If
        ' All terms are positive here and the pole is at M = 0.62. With M = 1.62 the sum is 2.675,
        ' times TMS / 0.092.
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 0.638 *[ --------------  + 1.787 * -------------- + 0.246 * --------------- + 0.004]    *M^b     
            '              M          M                M   
            Y2T = ((0.638 / (M - 0.62)) + (1.787 / ((M - 0.62) ^ 2)) + (0.246 / ((M - 0.62) ^ 3)) + 0.004) * (TMS / 0.092)
        End If
        ' The US curves use the same K / (M^a - 1) + B form, with TMS applied directly. With M =
        ' 2: 0.0104 / 0.01396 + 0.0226 = 0.768 s per unit of TMS.
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U1-MODERAD. INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 0.0104 *[ --------------  - 1] + 0.0226 *M^b    
            '              M^a -1
            Y2T = (0.0104 / ((M ^ 0.02) - 1) + 0.0226) * TMS
        End If
        ' With M = 2: 5.95 / 3 + 0.18 = 2.163 s per unit of TMS.
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U2-INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 5.95 *[ --------------  - 1] + 0.18 *M^b    
            '              M^a -1
            Y2T = (5.95 / ((M ^ 2) - 1) + 0.18) * TMS
        End If
        ' With M = 2: 3.88 / 3 + 0.0963 = 1.390 s per unit of TMS.
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U3-MUY INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 3.88 *[ --------------  - 1] + 0.0963 *M^b    
            '              M^a -1
            Y2T = (3.88 / ((M ^ 2) - 1) + 0.0963) * TMS
        End If
        ' With M = 2: 5.67 / 3 + 0.0352 = 1.925 s per unit of TMS.
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U4-EXTREM. INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 5.67 *[ --------------  - 1] + 0.0352 *M^b    
            '              M^a -1
            Y2T = (5.67 / ((M ^ 2) - 1) + 0.0352) * TMS
        End If
        ' Uses the 0.02 exponent with very small coefficients. With M = 2: 0.00342 / 0.01396 +
        ' 0.00262 = 0.248 s per unit of TMS.
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U5-CORTO TIEMPO INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 0.00342 *[ --------------  - 1] + 0.00262 *M^b    
            '              M^a -1
            Y2T = (0.00342 / ((M ^ 0.02) - 1) + 0.00262) * TMS
        End If
        ' This is the same formula as the IEC normal block above, reached here through OPCION_SEL
        ' and a different ComboBox2 text.
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C1-ESTANDARD INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 0.14 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (0.14 / ((M ^ 0.02) - 1)) * TMS
        End If
        ' With M = 3 and TMS = 1: 13.5 / 2 = 6.75 s.
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C2-MUY INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 13.5 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (13.5 / (M - 1)) * TMS
        End If
        ' With M = 3: 80 / 8 = 10 s per unit of TMS.
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C3-EXTREM. INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 80 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (80 / ((M ^ 2) - 1)) * TMS
        End If
        ' With M = 3: 120 / 2 = 60 s per unit of TMS.
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C4-LARGO TIEMPO INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 120 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (120 / ((M ^ 1) - 1)) * TMS
        End If
        ' The exponent is 0.04 rather than 0.02. With M = 2: 2^0.04 - 1 = 0.02811, and 0.05 /
        ' 0.02811 = 1.779 s per unit of TMS.
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C5-CORTO TIEMPO INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 0.05 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (0.05 / ((M ^ 0.04) - 1)) * TMS
        End If
        ' For this flag, the ANSI blocks scale by (14 × TMS - 5) / 9 instead of TMS. TMS = 1 gives
        ' a factor of 1, and each added unit adds 14/9. At TMS = 5/14 the factor is zero, and
        ' below that the computed time is negative.
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 6.407 *[ --------------  - 1] + 0.025 *M^b    
            '              M^a -1
            Y2T = (6.407 / ((M ^ 2) - 1) + 0.025) * ((14 * TMS - 5) / 9)
        End If
        ' With M = 2 and TMS = 1: 2.855 / 3 + 0.0712 = 1.023 s.
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 2.855 *[ --------------  - 1] + 0.0712 *M^b    
            '              M^a -1
            Y2T = (2.855 / ((M ^ 2) - 1) + 0.0712) * ((14 * TMS - 5) / 9)
        End If
        ' Uses the 0.02 exponent. With M = 2 and TMS = 1: 0.0086 / 0.01396 + 0.0185 = 0.635 s.
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 0.0086 *[ --------------  - 1] + 0.0185 *M^b    
            '              M^a -1
            Y2T = (0.0086 / ((M ^ 0.02) - 1) + 0.0185) * ((14 * TMS - 5) / 9)
        End If
        ' Both coefficients are exactly one fifth of those in the block for "INVERSA", so at the
        ' same M and TMS the time is one fifth as long.
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 0.00172 *[ --------------  - 1] + 0.0037 *M^b    
            '              M^a -1
            Y2T = (0.00172 / ((M ^ 0.02) - 1) + 0.0037) * ((14 * TMS - 5) / 9)
        End If
        ' With M = 2 and TMS = 1: 1.281 / 3 + 0.005 = 0.432 s.
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO EXTREM INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 1.281 *[ --------------  - 1] + 0.005 *M^b    
            '              M^a -1
            Y2T = (1.281 / ((M ^ 2) - 1) + 0.005) * ((14 * TMS - 5) / 9)
        End If
        ' Both coefficients are exactly ten times those of the "MUY INVERSA" block above, so the
        ' time is ten times as long at the same M and TMS.
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO MUY INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 28.55 *[ --------------  - 1] + 0.712 *M^b    
            '              M^a -1
            Y2T = (28.55 / ((M ^ 2) - 1) + 0.712) * ((14 * TMS - 5) / 9)
        End If
        ' These coefficients are ten times those of the "EXTREMADAMENTE INVERSA" block for this
        ' flag, which gives ten times the time.
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO EXTREM INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 64.07 *[ --------------  - 1] + 0.25 *M^b    
            '              M^a -1
            Y2T = (64.07 / ((M ^ 2) - 1) + 0.25) * ((14 * TMS - 5) / 9)
        End If
        ' These are ten times the coefficients of the "INVERSA" block for this flag. With M = 2
        ' and TMS = 1 the result is 6.35 s.
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 0.086 *[ --------------  - 1] + 0.185 *M^b    
            '              M^a -1
            Y2T = (0.086 / ((M ^ 0.02) - 1) + 0.185) * ((14 * TMS - 5) / 9)
        End If
        ' The IEC blocks for this flag apply TMS directly, without the ANSI conversion factor.
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 80 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (80 / ((M ^ 2) - 1)) * TMS
        End If
        ' With M = 2 and TMS = 0.1: 13.5 × 0.1 = 1.35 s.
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 13.5 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (13.5 / (M - 1)) * TMS
        End If
        ' This is the same 0.14 / (M^0.02 - 1) form as the other IEC normal blocks.
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 0.14 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (0.14 / ((M ^ 0.02) - 1)) * TMS
        End If
        ' With M = 2 the result is 120 × TMS.
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "LARGO TIEMPO INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 120 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (120 / ((M ^ 1) - 1)) * TMS
        End If
        ' The code adds four terms over powers of (M - 0.5). With M = 1.5 each power is 1: 0.2294
        ' + 3.0094 + 0.7222 + 0.0399 = 4.001 s per unit of TMS.
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 0.2294  *[ --------------  + 3.0094 *M^b    
            '              M - 0.5
            Y2T = ((0.2294 / (M - 0.5)) + (3.0094 / ((M - 0.5) ^ 2)) + (0.7222 / ((M - 0.5) ^ 3)) + 0.0399) * TMS
        End If
        ' The pole is at M = 0.34. With M = 1.34: 0.7989 - 0.284 + 4.0505 + 0.0615 = 4.627 s per
        ' unit of TMS.
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 0.7989  *[ --------------  - 0.284 *M^b    
            '              M - 0.34
            Y2T = ((0.7989 / (M - 0.34)) + (-0.284 / ((M - 0.34) ^ 2)) + (4.0505 / ((M - 0.34) ^ 3)) + 0.0615) * TMS
        End If
        ' The pole is at M = 0.3. With M = 1.3: 2.2614 - 4.1899 + 9.1272 + 0.0274 = 7.226 s per
        ' unit of TMS.
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 2.2614  *[ --------------  - 4.1899 *M^b    
            '              M - 0.3
            Y2T = ((2.2614 / (M - 0.3)) + (-4.1899 / ((M - 0.3) ^ 2)) + (9.1272 / ((M - 0.3) ^ 3)) + 0.0274) * TMS
        End If
        ' The pole is at M = 0.8. With M = 1.8: 0.6791 - 0.08 + 0.1271 + 0.1735 = 0.900 s per unit
        ' of TMS.
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" AndAlso CheckBox3.Checked = True Then
            '    i             i
            ' 0.6791  *[ --------------  - 0.08 *M^b    
            '              M - 0.8
            Y2T = ((0.6791 / (M - 0.8)) + (-0.08 / ((M - 0.8) ^ 2)) + (0.1271 / ((M - 0.8) ^ 3)) + 0.1735) * TMS
        End If
        ' This is the same formula as the other IEC normal blocks, reached through the "CURVA A"
        ' text.
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA A" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 0.14 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (0.14 / ((M ^ 0.02) - 1)) * TMS
        End If
        ' With M = 3 and TMS = 1: 13.5 / 2 = 6.75 s.
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA B" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 13.5 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (13.5 / (M - 1)) * TMS
        End If
        ' With M = 3: 80 / 8 = 10 s per unit of TMS.
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA C" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 80 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (80 / ((M ^ 2) - 1)) * TMS
        End If
        ' The text "INVERSA CORTA" here runs 0.05 / (M^0.04 - 1), while under OPCION_SIEMENS the
        ' same text runs 13.5 / (M - 1). Which formula applies depends on the flag.
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" AndAlso CheckBox3.Checked = True Then
            '    i
            ' 0.05 *[ --------------  ]    * M^b     
            '              M^a -1
            Y2T = (0.05 / ((M ^ 0.04) - 1)) * TMS
        End If
        ' Label28 supplies the first column. The sub-items follow in a fixed order: current,
        ' measured time, computed time, tolerance, percent difference, primary current and
        ' verdict. The ListView columns must match this order.
        Dim ITEM3 As New ListViewItem(Label28.Text)
        ' CStr formats the Single using the current culture, so the decimal separator shown can
        ' differ from the period that Val expects.
        ITEM3.SubItems.Add(CStr(I3))
        ITEM3.SubItems.Add(CStr(T3))
        ITEM3.SubItems.Add(CStr(Y2T))
        ITEM3.SubItems.Add(CStr(_tolerance))
        ' This is the gap as a percent of the measured time, and it is positive when the measured
        ' time is longer. T3 = 1.05 and Y2T = 1.003 give 4.48. If no block matched, Y2T is 0 and
        ' the result is 100. The input check guarantees that T3 is not zero.
        DIFF_PTO3 = ((T3 - Y2T) / T3) * 100
        ITEM3.SubItems.Add(CStr(DIFF_PTO3))
        ' Scales the test current to the primary side. For example, 10 × 120 = 1200.
        ITEM3.SubItems.Add(CStr(I3 * RELACION_TC))
        ' A value exactly equal to ±_tolerance passes. With a tolerance of 5, a gap of 4.48
        ' passes. At M = 1 an infinite Y2T makes the gap negative infinity, which fails.
        If DIFF_PTO3 > _tolerance Or DIFF_PTO3 < -_tolerance Then
            ITEM3.SubItems.Add(NOP)
        Else
            ITEM3.SubItems.Add(_squareRootSymbol)
        End If
        ' Each call appends one row, and rows from earlier points stay in the list.
        Form8_PUNTOS.ListView1.Items.Add(ITEM3)
    End Sub
End Class
