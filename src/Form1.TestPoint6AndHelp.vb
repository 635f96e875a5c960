' Computes the expected trip time for test point 6 from the inverse-time curve the user selected
' and checks it against the measured time. It also holds the handlers for closing, opening a web
' page, showing help and showing the about form. RESULTADOS_PTO6 reads its inputs from the form's
' text boxes. It picks one formula from whichever OPCION_ flag is true and from the two combo box
' texts, and leaves the result in the shared fields Y2T and DIFF_PTO6. It then appends one row to
' Form8_PUNTOS.ListView1. Option Compare Text makes every "=" on strings here ignore case, so
' "ansi" or "en" match as well.
Option Compare Text

Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Math
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs as one pass: validate the inputs, compute M, evaluate the curve into Y2T, then build
    ''' and append a result row. The OPCION_ flags, ComboBox1, ComboBox2 and CheckBox6 must already
    ''' hold the relay setup when it is called.
    ''' </summary>
    Private Sub RESULTADOS_PTO6()

        ' TD is the multiplier applied to every curve below. Some branches first scale it, either
        ' by a fixed divisor or by (14·TD − 5)/9.
        Dim TD As Single = Val(TextBox2.Text)
        Dim TC_PRIMARIO As Single = Val(TextBox7.Text)
        Dim TC_SECUNDARIO As Single = Val(TextBox8.Text)
        ' This ratio is used only for the last numeric column. For example, 600 / 5 = 120. A blank
        ' TextBox8 makes this a Single division by zero, which gives Infinity or NaN rather than
        ' an exception.
        Dim RELACION_TC As Single = TC_PRIMARIO / TC_SECUNDARIO


        ''''''seleccion de los valores de del punto'''''
        Dim I6 As Single = Val(TextBox20.Text)
        ' T6 is the measured trip time that the computed time is compared against.
        Dim T6 As Single = Val(TextBox22.Text)

        ' Val turns empty or non-numeric text into 0, so this guard also catches blank fields.
        ' Both values must be non-zero because T6 is the divisor of the deviation below.
        If I6 = 0 Or T6 = 0 Or Val(TextBox1.Text) = 0 Then

            ' Label30 holds the interface language code, and any other value falls back to
            ' Spanish.
            If Label30.Text = "EN" Then
                MessageBox.Show("You can select value of I and T and plot the Point .. ", " IMPORTANT ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                MessageBox.Show("Puede seleccionar valor de I y T y graficar el Punto..", "IMPORTANTE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            ' Leaving here means no row is added for this point.
            Exit Sub

        End If

        ' Multiple of pickup M = I / TextBox1, for example 5 / 1 = 5, both read with Val. The
        ' curve tests that follow are independent Ifs, not ElseIf. If more than one OPCION flag
        ' is set, the last matching branch wins.
        Dim M As Single = Val(TextBox20.Text) / Val(TextBox1.Text)
        ' Resetting Y2T matters because no branch may match, for example when CheckBox6 is
        ' unchecked or the combo text is unknown. Y2T then stays 0 and the deviation becomes (T6 −
        ' 0)/T6·100 = 100%.
        Y2T = 0

        ''caso especial para la siemens''''

        'Funciones de Tiempo Inverso(Siemens)

        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" AndAlso CheckBox6.Checked = True Then
            'ANSI NORMAL INVERSA
            Y2T = ((8.9341 / (M ^ 2.0938 - 1) + 0.17966) * TD)
        End If

        ' These conditions use And, which does not short-circuit, so all the string comparisons
        ' are evaluated even when the flag is False. Only the result matters.
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA CORTA" AndAlso CheckBox6.Checked = True Then
            'ANSI INVERSA CORTA
            Y2T = ((0.2663 / (M ^ 1.2969 - 1) + 0.03393) * TD)
        End If

        ' This curve has no exponent on M. For example, at M = 5: 5.6143 / 4 + 2.18592 ≈ 3.59 per
        ' unit of TD.
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA LARGA" AndAlso CheckBox6.Checked = True Then
            'ANSI INVERSA LARGA
            Y2T = ((5.6143 / (M - 1) + 2.18592) * TD)
        End If

        ' With exponent 0.02 the denominator is tiny near pickup. At M = 2, 2^0.02 ≈ 1.01396, so
        ' 0.0103 / 0.01396 + 0.0228 ≈ 0.761 per TD.
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" AndAlso CheckBox6.Checked = True Then
            'ANSI MODERADAMENTE INVERSA
            Y2T = ((0.0103 / (M ^ 0.02 - 1) + 0.0228) * TD)
        End If
        ' At M = 2: 3.922 / 3 + 0.0982 ≈ 1.405 per TD.
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox6.Checked = True Then
            'ANSI MUY INVERSA
            Y2T = ((3.922 / (M ^ 2 - 1) + 0.0982) * TD)
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox6.Checked = True Then
            'ANSI EXTREMADAMENTE INVERSA
            Y2T = ((5.64 / (M ^ 2 - 1) + 0.02434) * TD)
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA DEFINIDA" AndAlso CheckBox6.Checked = True Then
            'ANSI INVERSA DEFINIDA
            Y2T = ((0.4797 / (M ^ 1.5625 - 1) + 0.21359) * TD)
        End If
        ' At M = 10, 10^0.02 ≈ 1.0471 and 0.14 / 0.0471 ≈ 2.97 s per unit of TD. M = 1 divides
        ' by zero and gives Infinity. M below 1 gives a negative time.
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "NORMAL INVERSA" AndAlso CheckBox6.Checked = True Then
            'IEC NORMAL INVERSA
            Y2T = ((0.14 / (M ^ 0.02 - 1)) * TD)
        End If
        ' M ^ 1 − 1 equals M − 1. At M = 4 this gives 13.5 / 3 = 4.5 per TD.
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" AndAlso CheckBox6.Checked = True Then
            'IEC INVERSA CORTA
            Y2T = ((13.5 / (M ^ 1 - 1)) * TD)
        End If
        ' At M = 2: 80 / 3 ≈ 26.7 per TD. Times fall with the square of M.
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox6.Checked = True Then
            'IEC EXTREMADAMENTE INVERSA
            Y2T = ((80 / (M ^ 2 - 1)) * TD)
        End If
        ' At M = 2 this gives 120 per TD, which is the longest of these IEC forms.
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA" AndAlso CheckBox6.Checked = True Then
            'IEC INVERSA LARGA
            Y2T = ((120 / (M ^ 1 - 1)) * TD)
        End If

        ''''''''Caso especial para la schneider

        'Funciones de Tiempo Inverso (Schneider)

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "INVERSA MODERADA" AndAlso CheckBox6.Checked = True Then
            ' Schneider curves divide TD by about the base curve's time at M = 10. For MUY
            ' INVERSA, 3.922 / 99 + 0.098 ≈ 0.138, so Y2T is close to TD at ten times pickup.
            Y2T = ((0.01 / (M ^ 0.02 - 1) + 0.023) * (TD / 0.241))
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox6.Checked = True Then
            Y2T = ((3.922 / (M ^ 2 - 1) + 0.098) * (TD / 0.138))
        End If

        ' The divisor follows the same rule as the curve before it: 5.64 / 99 + 0.0243 ≈ 0.081 at
        ' M = 10.
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox6.Checked = True Then
            Y2T = ((5.64 / (M ^ 2 - 1) + 0.0243) * (TD / 0.081))
        End If

        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA/A" AndAlso CheckBox6.Checked = True Then
            ' 2.97, 1.5 (13.5 / 9), 13.33 (120 / 9) and 0.808 (80 / 99) are these IEC curves'
            ' times at M = 10. That makes Y2T equal TD there.
            Y2T = ((0.14 / (M ^ 0.02 - 1)) * (TD / 2.97))
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA/B" AndAlso CheckBox6.Checked = True Then
            Y2T = ((13.5 / (M - 1)) * (TD / 1.5))
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA/B" AndAlso CheckBox6.Checked = True Then
            Y2T = ((120 / (M - 1)) * (TD / 13.33))
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA/C" AndAlso CheckBox6.Checked = True Then
            Y2T = ((80 / (M ^ 2 - 1)) * (TD / 0.808))
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "ULTRA INVERSA" AndAlso CheckBox6.Checked = True Then
            ' Unlike the other Schneider curves, there is no divisor here, so TD scales the raw
            ' curve.
            Y2T = ((315.2 / (M ^ 2.5 - 1)) * TD)
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "INVERSA" AndAlso CheckBox6.Checked = True Then
            ' IAC form. The pole is at M = 0.8, not 1. At M = 10: 0.863/9.2 − 0.418/84.64 +
            ' 0.195/778.7 + 0.208 ≈ 0.297, which equals the divisor, so Y2T = TD at ten times
            ' pickup.
            Y2T = ((0.863 / (M - 0.8) + (-0.418) / (M - 0.8) ^ 2 + 0.195 / (M - 0.8) ^ 3 + 0.208) * (TD / 0.297))
        End If
        ' The pole is at M = 0.1. At M = 10: 0.795 / 9.9 − 1.288 / 98.01 + 7.958 / 970.3 + 0.09 ≈
        ' 0.165, which is the divisor.
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox6.Checked = True Then
            Y2T = ((0.795 / (M - 0.1) + (-1.288) / (M - 0.1) ^ 2 + 7.958 / (M - 0.1) ^ 3 + 0.09) * (TD / 0.165))
        End If
        ' The pole is at M = 0.62. At M = 10 the terms add up to about 0.0680 + 0.0203 + 0.0003 +
        ' 0.004 ≈ 0.092, matching the divisor.
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox6.Checked = True Then
            Y2T = ((0.638 / (M - 0.62) + 1.787 / (M - 0.62) ^ 2 + 0.246 / (M - 0.62) ^ 3 + 0.004) * (TD / 0.092))
        End If

        ''''''''''Caso especial para la SEL USA
        'Funciones de Tiempo Inverso(SEL USA)

        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U1-MODERAD. INVERSA" AndAlso CheckBox6.Checked = True Then
            ' At M = 2: 0.0104 / 0.01396 + 0.0226 ≈ 0.768 per TD.
            Y2T = ((0.0104 / (M ^ 0.02 - 1) + 0.0226) * TD)
        End If

        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U2-INVERSA" AndAlso CheckBox6.Checked = True Then
            ' At M = 2: 5.95 / 3 + 0.18 ≈ 2.16 per TD.
            Y2T = ((5.95 / (M ^ 2 - 1) + 0.18) * TD)
        End If

        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U3-MUY INVERSA" AndAlso CheckBox6.Checked = True Then
            ' At M = 3: 3.88 / 8 + 0.0963 ≈ 0.581 per TD.
            Y2T = ((3.88 / (M ^ 2 - 1) + 0.0963) * TD)
        End If

        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U4-EXTREM. INVERSA" AndAlso CheckBox6.Checked = True Then
            ' At M = 3: 5.67 / 8 + 0.0352 ≈ 0.744 per TD.
            Y2T = ((5.67 / (M ^ 2 - 1) + 0.0352) * TD)
        End If
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U5-CORTO TIEMPO INVERSA" AndAlso CheckBox6.Checked = True Then
            ' At M = 2: 0.00342 / 0.01396 + 0.00262 ≈ 0.248 per TD.
            Y2T = ((0.00342 / (M ^ 0.02 - 1) + 0.00262) * TD)
        End If

        ' These IEC branches match on the coded item texts such as "C1-…". The plain IEC names
        ' used under the other flags do not match here.
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C1-ESTANDARD INVERSA" AndAlso CheckBox6.Checked = True Then
            'IEC NORMAL INVERSA
            Y2T = ((0.14 / (M ^ 0.02 - 1)) * TD)
        End If
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C2-MUY INVERSA" AndAlso CheckBox6.Checked = True Then
            Y2T = ((13.5 / (M - 1)) * TD)
        End If
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C3-EXTREM. INVERSA" AndAlso CheckBox6.Checked = True Then
            'IEC EXTREMADAMENTE INVERSA
            Y2T = ((80 / (M ^ 2 - 1)) * TD)
        End If
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C4-LARGO TIEMPO INVERSA" AndAlso CheckBox6.Checked = True Then
            'IEC INVERSA LARGA
            Y2T = ((120 / (M ^ 1 - 1)) * TD)
        End If
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C5-CORTO TIEMPO INVERSA" AndAlso CheckBox6.Checked = True Then
            ' Exponent 0.04: at M = 2, 2^0.04 ≈ 1.0281, so 0.05 / 0.0281 ≈ 1.78 per TD.
            Y2T = ((0.05 / (M ^ 0.04 - 1)) * TD)
        End If

        ''''''Caso especial para la ABB
        '''Fucniones de Tiempo Inverso (ABB)

        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox6.Checked = True Then
            ' ABB ANSI curves scale by (14·TD − 5)/9 instead of TD. For example, TD = 2
            ' gives 23/9 ≈ 2.56 and TD = 0.5 gives 0.222. The factor is 0 at TD = 5/14 ≈ 0.357
            ' and negative below that.
            Y2T = ((6.407 / (M ^ 2 - 1) + 0.025) * ((14 * TD - 5) / 9))
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox6.Checked = True Then
            ' At M = 2 and TD = 2: (2.855 / 3 + 0.0712) · 23/9 ≈ 1.023 · 2.556 ≈ 2.61.
            Y2T = (2.855 / (M ^ 2 - 1) + 0.0712) * ((14 * TD - 5) / 9)
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA" AndAlso CheckBox6.Checked = True Then
            Y2T = ((0.0086 / (M ^ 0.02 - 1) + 0.0185) * ((14 * TD - 5) / 9))
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO INVERSA" AndAlso CheckBox6.Checked = True Then
            Y2T = ((0.00172 / (M ^ 0.02 - 1) + 0.0037) * ((14 * TD - 5) / 9))
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO EXTREM INVERSA" AndAlso CheckBox6.Checked = True Then
            Y2T = ((1.281 / (M ^ 2 - 1) + 0.005) * ((14 * TD - 5) / 9))
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO MUY INVERSA" AndAlso CheckBox6.Checked = True Then
            ' Both coefficients are ten times those of the MUY INVERSA branch above (28.55 vs
            ' 2.855, 0.712 vs 0.0712), so every time here is ten times longer.
            Y2T = ((28.55 / (M ^ 2 - 1) + 0.712) * ((14 * TD - 5) / 9))
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO EXTREM INVERSA" AndAlso CheckBox6.Checked = True Then
            ' This is ten times the EXTREMADAMENTE INVERSA coefficients (64.07 vs 6.407, 0.25 vs
            ' 0.025).
            Y2T = ((64.07 / (M ^ 2 - 1) + 0.25) * ((14 * TD - 5) / 9))
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO INVERSA" AndAlso CheckBox6.Checked = True Then
            ' This is ten times the INVERSA coefficients (0.086 vs 0.0086, 0.185 vs 0.0185).
            Y2T = ((0.086 / (M ^ 0.02 - 1) + 0.185) * ((14 * TD - 5) / 9))
        End If
        ' The ABB IEC curves use plain TD, without the ANSI factor.
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox6.Checked = True Then
            Y2T = ((80 / (M ^ 2 - 1)) * TD)
        End If
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox6.Checked = True Then
            Y2T = ((13.5 / (M - 1)) * TD)
        End If
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA" AndAlso CheckBox6.Checked = True Then
            Y2T = ((0.14 / (M ^ 0.02 - 1)) * TD)
        End If
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "LARGO TIEMPO INVERSA" AndAlso CheckBox6.Checked = True Then
            Y2T = ((120 / (M ^ 1 - 1)) * TD)
        End If

        ''''Fucniones de Tiempo Inverso (Multilin)

        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" AndAlso CheckBox6.Checked = True Then
            ' The four-term form has its pole at M = 0.5. At M = 10: 0.2294 / 9.5 + 3.0094 / 90.25
            ' + 0.7222 / 857.4 + 0.0399 ≈ 0.098 per TD.
            Y2T = ((0.2294 / (M - 0.5) + 3.0094 / (M - 0.5) ^ 2 + 0.7222 / (M - 0.5) ^ 3 + 0.0399) * TD)
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" AndAlso CheckBox6.Checked = True Then
            ' The pole is at M = 0.34. Currents between that value and pickup still give a finite
            ' positive time.
            Y2T = ((0.7989 / (M - 0.34) + (-0.284) / (M - 0.34) ^ 2 + 4.0505 / (M - 0.34) ^ 3 + 0.0615) * TD)
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" AndAlso CheckBox6.Checked = True Then
            ' The pole is at M = 0.3. The negative second term is outweighed by the cubic term
            ' close to the pole.
            Y2T = ((2.2614 / (M - 0.3) + (-4.1899) / (M - 0.3) ^ 2 + 9.1272 / (M - 0.3) ^ 3 + 0.0274) * TD)
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" AndAlso CheckBox6.Checked = True Then
            'ANSI MODERADAMENTE INVERSA
            Y2T = ((0.6791 / (M - 0.8) + (-0.08) / (M - 0.8) ^ 2 + 0.1271 / (M - 0.8) ^ 3 + 0.1735) * TD)
        End If
        ' The IEC branches under this flag apply plain TD, the same as the generic IEC formulas.
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA A" AndAlso CheckBox6.Checked = True Then
            'IEC NORMAL INVERSA
            Y2T = ((0.14 / (M ^ 0.02 - 1)) * TD)
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA B" AndAlso CheckBox6.Checked = True Then
            Y2T = ((13.5 / (M - 1)) * TD)
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA C" AndAlso CheckBox6.Checked = True Then
            'IEC EXTREMADAMENTE INVERSA
            Y2T = ((80 / (M ^ 2 - 1)) * TD)
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" AndAlso CheckBox6.Checked = True Then
            ' This is the same formula as the C5 branch: 0.05 / (M^0.04 − 1), about 1.78 per TD at
            ' M = 2.
            Y2T = ((0.05 / (M ^ 0.04 - 1)) * TD)
        End If

        Dim ITEM6 As ListViewItem
        ' The first column is the point's caption, taken from Label45.
        ITEM6 = New ListViewItem(Label45.Text)
        ' The numeric values are passed to the Add(String) overload and converted to text with the
        ' current culture. The column order is: current, measured time, computed time, tolerance,
        ' deviation, scaled current, verdict.
        ITEM6.SubItems.Add(I6)
        ITEM6.SubItems.Add(T6)
        ITEM6.SubItems.Add(Y2T)
        ITEM6.SubItems.Add(_tolerance)

        ' A positive result means the measured time is longer than computed. For example, T6 = 3.2
        ' and Y2T = 3.0 give (0.2 / 3.2)·100 = 6.25%. An Infinity Y2T gives −Infinity here, which
        ' fails the tolerance test.
        DIFF_PTO6 = (((T6 - Y2T) / T6) * 100)
        ITEM6.SubItems.Add(DIFF_PTO6)

        ' For example, I6 = 5 with a 600/5 ratio gives 600.
        ITEM6.SubItems.Add(I6 * RELACION_TC)


        ''''TOLERANCIA''''''''''''''''''''
        If DIFF_PTO6 > _tolerance Or DIFF_PTO6 < (-_tolerance) Then ITEM6.SubItems.Add(NOP) Else ITEM6.SubItems.Add(_squareRootSymbol)

        ' Each call appends a new row, so running the point again adds another row instead of
        ' replacing the earlier one. The verdict column holds NOP when |DIFF_PTO6| exceeds
        ' _tolerance, and otherwise the check symbol.
        Form8_PUNTOS.ListView1.Items.Add(ITEM6)

    End Sub

    ''' <summary>
    ''' Closing this form also closes the default instance of Form11_IniDemo.
    ''' </summary>
    Private Sub ToolStripButton13_Click(sender As Object, e As EventArgs) Handles ToolStripButton13.Click
        Me.Close()
        Form11_IniDemo.Close()

    End Sub

    ''' <summary>
    ''' This menu item does the same as the toolbar exit button.
    ''' </summary>
    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click
        Me.Close()
        Form11_IniDemo.Close()

    End Sub

    ''' <summary>
    ''' Opens the web page for whichever OPCION_ flag is set. The checks are separate Ifs, so
    ''' several pages open if several flags are True.
    ''' </summary>
    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click

        If OPCION_SIEMENS Then


            Try
                ' Any exception from Process.Start is caught and dropped, so a page that cannot be
                ' opened gives the user no message.
                System.Diagnostics.Process.Start("http://www.siprotec.com")
            Catch ex As Exception
            End Try


        End If

        If OPCION_SCHNEIDER Then

            Try
                System.Diagnostics.Process.Start("https://www.se.com/ww/en/product-category/4600-protection-relays-by-application/?filter=business-6-medium-voltage-distribution-and-grid-automation")
            Catch ex As Exception
            End Try

        End If

        If OPCION_SEL Then

            Try
                System.Diagnostics.Process.Start("http://www.selinc.com")
            Catch ex As Exception
            End Try

        End If

        If OPCION_ABB Then

            Try
                System.Diagnostics.Process.Start("https://new.abb.com/substation-automation/products/protection-control/")
            Catch ex As Exception
            End Try

        End If

        If OPCION_MULTILIN Then

            Try
                System.Diagnostics.Process.Start("https://www.gegridsolutions.com/Protection_Control.htm")
            Catch ex As Exception
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Opens a fixed page and, like the handler above, ignores any failure to start it.
    ''' </summary>
    Private Sub PictureBox8_Click(sender As Object, e As EventArgs)

        Try


            System.Diagnostics.Process.Start("https://www.vendor.example")
        Catch ex As Exception
        End Try
    End Sub


    Private Sub ToolStripDropDownButton4_Click(sender As Object, e As EventArgs) Handles ToolStripDropDownButton4.Click


    End Sub

    ''' <summary>
    ''' The help file comes from HelpProvider2 when Label30 reads "EN" and from HelpProvider1
    ''' otherwise. It opens at its table of contents.
    ''' </summary>
    Private Sub TutorialToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TutorialToolStripMenuItem1.Click

        If Label30.Text = "EN" Then
            Help.ShowHelp(Me, HelpProvider2.HelpNamespace, HelpNavigator.TableOfContents)
        Else
            Help.ShowHelp(Me, HelpProvider1.HelpNamespace, HelpNavigator.TableOfContents)
        End If

    End Sub

    ''' <summary>
    ''' Show is non-modal. Through the default instance, an about form that was closed is created
    ''' again the next time it is accessed.
    ''' </summary>
    Private Sub AcercaDeToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AcercaDeToolStripMenuItem1.Click
        Form6_Acerca_de.Show()

    End Sub

    Private Sub AcercaDeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AcercaDeToolStripMenuItem.Click
        Form6_Acerca_de.Show()

    End Sub

    ''' <summary>
    ''' This behaves the same as TutorialToolStripMenuItem1_Click: the help file is chosen by the
    ''' Label30 language code.
    ''' </summary>
    Private Sub TutorialToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TutorialToolStripMenuItem.Click

        If Label30.Text = "EN" Then
            Help.ShowHelp(Me, HelpProvider2.HelpNamespace, HelpNavigator.TableOfContents)
        Else
            Help.ShowHelp(Me, HelpProvider1.HelpNamespace, HelpNavigator.TableOfContents)
        End If
    End Sub

    Private Sub Label50_Click(sender As Object, e As EventArgs) Handles Label50.Click

    End Sub

End Class
