' Draws an inverse-time trip curve on Chart1 from the current, voltage, time dial and
' instantaneous values typed into the form. The currents are scaled by the voltage ratio and
' validated, and then trip time is sampled over a range of current multiples. The five OPCION_
' flags, the standard in ComboBox1 and the curve in ComboBox2 together choose which formula sets
' tp for each sample. Points go into the series whose index is typed in TextBox21, which is
' cleared first so that a redraw replaces only that series. An optional flat segment at TI is
' appended after the curve.
Option Compare Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub GRAFICO_CURVAS_INVERSAS()

        ' The flags are copied from the radio buttons on every call, and the loop can only take a
        ' branch whose flag is True.
        OPCION_SIEMENS = RadioButton1.Checked
        OPCION_SCHNEIDER = RadioButton2.Checked
        OPCION_SEL = RadioButton3.Checked
        OPCION_ABB = RadioButton4.Checked
        OPCION_MULTILIN = RadioButton5.Checked
        ' Val gives 0 for empty or non-numeric text, so a blank box selects series 0; clearing it
        ' here means each call replaces that series and keeps the others.
        _seriesIndex = Val(TextBox21.Text)
        Chart1.Series.Item(_seriesIndex).Points.Clear()
        Dim Vref As Single
        Vref = Val(TextBox9.Text)
        Dim Vpri As Single
        Vpri = Val(TextBox10.Text)
        Dim RT As Single
        ' A zero voltage would make RT zero or divide by zero, so either value defaults to 1, and
        ' RT is 1 when both are blank. Example: Vpri 13800 and Vref 480 give RT = 28.75.
        If Vpri = 0 Then Vpri = 1
        If Vref = 0 Then Vref = 1
        RT = Vpri / Vref
        Label44.Text = "Volt Ref Graph:" & Vref & " V"

        Dim Ipp As Single
        Ipp = Val(TextBox1.Text)

        Dim pkpp As Single
        pkpp = Val(TextBox3.Text)

        ' Below 1 the X axis is capped at 10; for larger Ipp the axis maximum is left unchanged.
        If Ipp < 1 Then
            Chart1.ChartAreas(0).AxisX.Maximum = 10
        End If

        Dim Ip As Single
        Dim pickup As Single

        ' Both currents are scaled by RT, so with Ipp 2 and RT 28.75, Ip becomes 57.5.
        Ip = Ipp * RT
        pickup = pkpp * RT

        Dim TD As Single
        Dim PASO As Single
        TD = Val(TextBox2.Text)

        Dim TI As Single
        TI = Val(TextBox4.Text)


        ' Comparing a Single with False converts False to 0, so this fires when pickup is zero. An
        ' empty I> then defaults to 500 for secondary values or 1000 for primary values, and that
        ' default becomes the upper end of the curve.
        If pickup = False And ValoresSecundariosToolStripMenuItem.Checked = True Then
            pickup = 500
        End If

        ' PASO is the loop step: 0.1 for secondary values and 1 for primary values when Ip is at
        ' least 1, and 0.01 whenever Ip is below 1, which takes precedence because it is assigned
        ' last.
        If Ip >= 1 And ValoresSecundariosToolStripMenuItem.Checked = True Then PASO = 0.1
        If pickup = False And ValoresPrimariosToolStripMenuItem.Checked = True Then
            pickup = 1000
        End If
        If Ip >= 1 And ValoresPrimariosToolStripMenuItem.Checked = True Then PASO = 1
        If Ip < 1 Then
            PASO = 0.01
        End If

        ' A missing Ip, with or without TD, gets one combined message. Option Compare Text makes
        ' the "EN" test case-insensitive, and the same applies to every combo-box comparison below.
        If Ipp <= 0 Then
            If Label30.Text = "EN" Then
                MessageBox.Show("Please Correct: You need a value of at least Ip and TD ", " IMPORTANT", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("Favor Corregir: Se necesita un valor de por lo menos Ip y TD", "IMPORTANTE", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            Exit Sub
        End If
        ' Each check shows its message in English when Label30 reads EN and in Spanish otherwise,
        ' then leaves the method. The series was already cleared, so a rejected input leaves it
        ' empty.
        If TD <= 0 Then
            If Label30.Text = "EN" Then
                MessageBox.Show("Please Correct The Time Dial (TD) Value", "IMPORTANT", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("Favor Corregir El valor del Time Dial (TD)", "IMPORTANTE", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            Exit Sub
        End If

        ' A zero pickup was already replaced by a default when either menu item is checked, so
        ' this check only rejects a negative pickup, or a zero one when neither item is checked.
        If TI > 0 And pickup <= 0 Then
            If Label30.Text = "EN" Then
                MessageBox.Show("Please Correct: The value of I>: CANNOT BE IN { 0 } WHILE THERE IS A VALUE IN TI>", "IMPORTANT", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("Favor Corregir: El valor de I>: NO PUEDE ESTAR EN 0  MIENTRAS EXISTA UN VALOR EN TI>", "IMPORTANTE", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            Exit Sub
        End If

        ' Ip must stay below pickup, because the curve runs from Ip*1.1 up to pickup. With
        ' positive Ip, a pickup still at 0 gives an infinite ratio and is rejected here as well.
        If Ip / pickup >= 1 Then
            If Label30.Text = "EN" Then
                MessageBox.Show("Please Correct: The value of Ip CANNOT BE GREATER OR EQUAL TO I>", "IMPORTANT", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("Favor Corregir: El valor de Ip NO PUEDE SER MAYOR O IGUAL AL I>", "IMPORTANTE", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            Exit Sub
        End If


        ' The matching formulas scale by (14*TD - 5)/9, which is zero at TD = 5/14 ≈ 0.357 and
        ' negative below that; at the minimum TD of 0.4 it is (5.6 - 5)/9 ≈ 0.067.
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And TD < 0.4 Then
            If Label30.Text = "EN" Then
                MessageBox.Show("For ANSI-ABB, the TD must be greater than or equal to 0.4 Sec ", "IMPORTANT", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("Para ANSI-ABB, El TD debe ser mayor o igual a 0.4 Seg ", "IMPORTANTE", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            Exit Sub
        End If

        ' i1 is the X value of each point in the same units as Ip, and i is the multiple of Ip
        ' that every formula uses. tp is declared outside the loop, so it keeps its last value
        ' between iterations.
        Dim i1 As Double, i As Single
        Dim tp As Single

        ' Starting at 1.1 times Ip makes i begin at 1.1, so every i^p - 1 denominator stays above
        ' zero. Example: Ip 5, pickup 500 and PASO 0.1 give nearly 5,000 points, with i running
        ' from 1.1 to 100.
        For i1 = Ip * 1.1 To pickup Step PASO

            i = i1 / Ip
            ' Every If is tested for every point. Most branches have the form (A / (i^p - 1) + B)
            ' * TD with different constants. Example with the IEC NORMAL INVERSA branch, i = 2 and
            ' TD = 0.1: 2^0.02 ≈ 1.01396, so tp ≈ 0.14 / 0.01396 * 0.1 ≈ 1.0.
            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" Then
                tp = (8.9341 / (((i) ^ (2.0938)) - 1) + 0.17966) * TD
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA CORTA" Then
                tp = (0.2663 / (((i) ^ (1.2969)) - 1) + 0.03393) * TD
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA LARGA" Then
                tp = (5.6143 / (i - 1) + 2.18592) * TD
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" Then
                tp = (0.0103 / (((i ^ 0.02)) - 1) + 0.0228) * TD
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
                tp = (3.922 / (((i ^ 2)) - 1) + 0.0982) * TD
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                tp = (5.64 / ((i ^ 2) - 1) + 0.02434) * TD
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA DEFINIDA" Then
                tp = (0.4797 / ((i ^ 1.5625) - 1) + 0.21359) * TD
            End If

            If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "NORMAL INVERSA" Then
                tp = (0.14 / ((i ^ 0.02) - 1)) * TD
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" Then
                tp = (13.5 / ((i ^ 1) - 1)) * TD
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                tp = (80 / ((i ^ 2) - 1)) * TD
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA" Then
                tp = (120 / ((i ^ 1) - 1)) * TD
            End If

            ' The branches through EXTREMADAMENTE INVERSA/C divide TD by a constant close to the
            ' base expression's value at i = 10, so TD is roughly the trip time at ten times Ip.
            ' Example for INVERSA/A: 10^0.02 ≈ 1.0471, and 0.14 / 0.0471 ≈ 2.97, the divisor used.
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "INVERSA MODERADA" Then
                tp = (((0.01 / ((i ^ 0.02) - 1)) + 0.023) * (TD / 0.241))
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "MUY INVERSA" Then
                tp = (((3.922 / ((i ^ 2) - 1)) + 0.098) * (TD / 0.138))
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                tp = (((5.64 / ((i ^ 2) - 1)) + 0.0243) * (TD / 0.081))
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA/A" Then
                tp = ((0.14 / ((i ^ 0.02) - 1)) * (TD / 2.97))
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA/B" Then
                tp = ((13.5 / (i - 1)) * (TD / 1.5))
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA/B" Then
                tp = ((120 / (i - 1)) * (TD / 13.33))
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA/C" Then
                tp = ((80 / ((i ^ 2) - 1)) * (TD / 0.808))
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "ULTRA INVERSA" Then
                ' This curve multiplies by TD directly, without the i = 10 divisor used above.
                tp = (315.2 / ((i ^ 2.5) - 1)) * TD
            End If

            ' The IAC forms add terms in 1/(i - c), its square and its cube plus a constant, with
            ' c of 0.8, 0.1 or 0.62, so they stay finite for i ≥ 1.1. Their divisors again match
            ' the value at i = 10; for INVERSA, 0.863/9.2 - 0.418/84.64 + 0.195/778.7 + 0.208 ≈
            ' 0.297.
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "INVERSA" Then
                tp = (((0.863 / (i - 0.8) + (-0.418 / ((i - 0.8) ^ 2)) + (0.195 / ((i - 0.8) ^ 3)) + 0.208) * (TD / 0.297)))
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "MUY INVERSA" Then
                tp = (((0.795 / (i - 0.1) + (-1.288 / ((i - 0.1) ^ 2)) + (7.958 / ((i - 0.1) ^ 3)) + 0.09) * (TD / 0.165)))
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                tp = ((0.638 / (i - 0.62) + (1.787 / ((i - 0.62) ^ 2)) + (0.246 / ((i - 0.62) ^ 3)) + 0.004) * (TD / 0.092))
            End If

            ' These branches use the same A / (i^p - 1) + B form, with TD applied directly.
            If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U1-MODERAD. INVERSA" Then
                tp = (0.0104 / (((i ^ 0.02)) - 1) + 0.0226) * TD
            End If

            If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U2-INVERSA" Then
                tp = (5.95 / ((i ^ 2) - 1) + 0.18) * TD
            End If

            If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U3-MUY INVERSA" Then
                tp = (3.88 / ((i ^ 2) - 1) + 0.0963) * TD
            End If

            If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U4-EXTREM. INVERSA" Then
                tp = (5.67 / ((i ^ 2) - 1) + 0.0352) * TD
            End If

            If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U5-CORTO TIEMPO INVERSA" Then
                tp = (0.00342 / (((i ^ 0.02)) - 1) + 0.00262) * TD
            End If

            'SEL IEC'S


            If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C1-ESTANDARD INVERSA" Then
                tp = (0.14 / (((i ^ 0.02)) - 1)) * TD
            End If

            If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C2-MUY INVERSA" Then
                tp = (13.5 / ((i) - 1)) * TD
            End If

            If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C3-EXTREM. INVERSA" Then
                tp = (80 / ((i ^ 2) - 1)) * TD
            End If

            If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C4-LARGO TIEMPO INVERSA" Then
                tp = (120 / ((i ^ 1) - 1)) * TD
            End If

            If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C5-CORTO TIEMPO INVERSA" Then
                tp = (0.05 / (((i ^ 0.04)) - 1)) * TD
            End If

            ' Here the multiplier is (14*TD - 5)/9 instead of TD; TD = 0.5 gives 2/9 ≈ 0.222, and
            ' the check before the loop keeps it positive.
            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                tp = ((6.407 / ((i ^ 2) - 1) + 0.025) * ((14 * TD - 5) / 9))
            End If

            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
                tp = ((2.855 / ((i ^ 2) - 1) + 0.0712) * ((14 * TD - 5) / 9))
            End If

            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA" Then
                tp = ((0.0086 / ((i ^ 0.02) - 1) + 0.0185) * ((14 * TD - 5) / 9))
            End If

            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO INVERSA" Then
                tp = ((0.00172 / ((i ^ 0.02) - 1) + 0.0037) * ((14 * TD - 5) / 9))
            End If

            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO EXTREM INVERSA" Then
                tp = ((1.281 / ((i ^ 2) - 1) + 0.005) * ((14 * TD - 5) / 9))
            End If

            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO MUY INVERSA" Then
                tp = ((28.55 / ((i ^ 2) - 1) + 0.712) * ((14 * TD - 5) / 9))
            End If

            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO EXTREM INVERSA" Then
                tp = ((64.07 / ((i ^ 2) - 1) + 0.25) * ((14 * TD - 5) / 9))
            End If

            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO INVERSA" Then
                tp = ((0.086 / ((i ^ 0.02) - 1) + 0.185) * ((14 * TD - 5) / 9))
            End If


            If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                tp = ((80 / ((i ^ 2) - 1)) * TD)
            End If
            If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA" Then
                tp = ((13.5 / (i - 1)) * TD)
            End If
            If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA" Then
                tp = (0.14 / ((i ^ 0.02) - 1)) * TD
            End If
            If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "LARGO TIEMPO INVERSA" Then
                tp = (120 / ((i ^ 1) - 1)) * TD
            End If


            ' These forms use the same cubic shape in 1/(i - c) but scale by TD directly. Their
            ' offsets of 0.5, 0.34, 0.3 and 0.8 are all below the starting i of 1.1, so no term
            ' divides by zero.
            If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                tp = ((0.2294 / (i - 0.5) + (3.0094 / ((i - 0.5) ^ 2)) + (0.7222 / ((i - 0.5) ^ 3)) + 0.0399) * TD)
            End If

            If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
                tp = ((0.7989 / (i - 0.34) + (-0.284 / ((i - 0.34) ^ 2)) + (4.0505 / ((i - 0.34) ^ 3)) + 0.0615) * TD)
            End If

            If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" Then
                tp = ((2.2614 / (i - 0.3) + (-4.1899 / ((i - 0.3) ^ 2)) + (9.1272 / ((i - 0.3) ^ 3)) + 0.0274) * TD)
            End If

            If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" Then
                tp = ((0.6791 / (i - 0.8) + (-0.08 / ((i - 0.8) ^ 2)) + (0.1271 / ((i - 0.8) ^ 3)) + 0.1735) * TD)
            End If

            If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA A" Then
                tp = (0.14 / ((i ^ 0.02) - 1)) * TD
            End If
            If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA B" Then
                tp = (13.5 / ((i) - 1)) * TD
            End If
            If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA C" Then
                tp = (80 / ((i ^ 2) - 1)) * TD
            End If

            If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" Then
                tp = (0.05 / (((i ^ 0.04)) - 1)) * TD
            End If

            ' The X value is the scaled current i1 rather than the multiple i, so the curve and
            ' the TI segment share the same current axis.
            Chart1.Series.Item(_seriesIndex).Points.AddXY(i1, tp) 'grafica la curva
        Next


        ' TI is plotted as a time on the Y axis, drawing the instantaneous step as a flat line
        ' from pickup.
        If TI > 0 And pickup > 0 Then
            ' ii starts at pickup and rises in steps of 1000 up to 10000, so a pickup of 500 gives
            ' ten points from 500 to 9500, and a pickup above 10000 gives none. These points come
            ' after the curve in the same series, so the line joins the last curve point to
            ' (pickup, TI).
            For ii = pickup To 10000 Step 1000
                Chart1.Series.Item(_seriesIndex).Points.AddXY(ii, TI)
            Next
        End If

    End Sub

End Class
