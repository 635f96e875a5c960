' Fills the result list on Form4_RESULT_NUM with one row per current step, each giving a trip time
' from an inverse-time curve picked by an OPCION_ flag and the ComboBox1 and ComboBox2 texts. The
' routine reads its inputs from text boxes and derives a voltage ratio. On each row it works out
' the multiple of the start current, tests every curve block, and writes the current, the time and
' the referred current. Option Compare Text makes every ComboBox comparison ignore case, so "iec"
' and "IEC" pick the same block. The list is cleared and rebuilt on each call, so the routine can
' run again at any time.
Option Compare Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing is returned; the only outputs are Label44 and the three-column list. The result
    ''' depends only on the text boxes, the two ComboBox texts and the OPCION_ flags.
    ''' </summary>
    Private Sub CALCULOS_NUMERICOS_PRIMARIOS()
        Dim V_BASE_GRAFICO As Single
        Dim KV_NOMINAL As Single
        Dim FACTORVT As Single
        Dim I_LIMITE As Single
        Dim TD As Single
        Dim AMP_V_REFERENCIA As Single
        Dim I_PICKUP As Single
        Dim TIEMPO_DISPARO As Single
        ' Val reads the leading number and gives 0 for blank or non-numeric text, so zero is the
        ' "empty" test used below; "12abc" reads as 12.
        V_BASE_GRAFICO = Val(TextBox9.Text)
        KV_NOMINAL = Val(TextBox10.Text)
        ' Putting 1 in place of zero keeps the ratio below finite; with both boxes blank FACTORVT
        ' is 1 and column three equals column one.
        If (KV_NOMINAL = 0) Then KV_NOMINAL = 1
        If (V_BASE_GRAFICO = 0) Then V_BASE_GRAFICO = 1
        ' Example: TextBox10 = 10 and TextBox9 = 2 give FACTORVT = 5, so a start current of 100
        ' becomes 500 in AMP_V_REFERENCIA.
        FACTORVT = KV_NOMINAL / V_BASE_GRAFICO
        ' The label shows the value after the zero substitution, so a blank TextBox9 displays 1 V.
        Label44.Text = "Volt Ref Graph:" & V_BASE_GRAFICO & " V"
        I_PICKUP = Val(TextBox1.Text)
        I_LIMITE = Val(TextBox3.Text)
        ' A blank or zero limit falls back to 1000; a negative limit is kept as entered.
        If (I_LIMITE = 0) Then I_LIMITE = 1000
        ' This is worked out once, before the loop; each row scales it by M.
        AMP_V_REFERENCIA = I_PICKUP * FACTORVT
        ' A blank dial reads as 0, which makes the times of the blocks that multiply or divide TD
        ' come out as 0 or infinity. In the blocks scaled by (14 * TD - 5) / 9 it gives a factor
        ' of -5/9.
        TD = Val(TextBox2.Text)
        ' Clearing the columns as well as the items stops the headers from doubling each time the
        ' routine runs again.
        Form4_RESULT_NUM.ListView1.Items.Clear()
        Form4_RESULT_NUM.ListView1.Columns.Clear()
        ' The column order must match the order of the SubItems added in the loop: current, time,
        ' referred current.
        Form4_RESULT_NUM.ListView1.Columns.Add("Amp@Vnom", 87, HorizontalAlignment.Center)
        Form4_RESULT_NUM.ListView1.Columns.Add("T en Seg", 80, HorizontalAlignment.Center)
        Form4_RESULT_NUM.ListView1.Columns.Add("Amp@Vref", 108, HorizontalAlignment.Center)
        ' The first row is the TextBox1 value itself. If that is above the upper limit, or blank or
        ' zero, no row is added and only the headers remain. With 100 and a blank limit the rows
        ' run 100, 105, …, 1000, which is 181 rows.
        If I_PICKUP = 0 Then Exit Sub
        ' The counter is a Single that steps by 5, so the rows fall on start + 5k. A start of 2.5
        ' gives 2.5, 7.5, … up to the largest such value that is not above the limit.
        For I As Single = I_PICKUP To I_LIMITE Step 5
            ' M is the multiple of the start current. It is exactly 1 on the first row and grows
            ' by 5 / TextBox1 each row.
            Dim M As Single = I / I_PICKUP
            ' The blocks are separate Ifs, not ElseIf, and none depends on I, so the same block
            ' runs on every row. If several match, the last one wins; if none matches,
            ' TIEMPO_DISPARO keeps its initial 0 and every row shows 0.
            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" Then
                ' On the first row M = 1, so M ^ p - 1 is 0 and the time comes out infinite. The
                ' same holds for every curve with an (M - 1) or (M ^ p - 1) term. At a multiple
                ' of 2 this curve gives about (8.9341 / 3.268 + 0.17966) = 2.91 times the dial.
                TIEMPO_DISPARO = ((8.9341 / ((M ^ 2.0938) - 1)) + 0.17966) * TD
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA CORTA" Then
                ' Most blocks share the form A / (M ^ p - 1) + B times a dial factor, and only A,
                ' p and B change between them.
                TIEMPO_DISPARO = ((0.2663 / ((M ^ 1.2969) - 1)) + 0.03393) * TD
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA LARGA" Then
                ' Here p is 1, written as M - 1, which gives the same value as M ^ 1 - 1.
                TIEMPO_DISPARO = ((5.6143 / (M - 1) + 2.18592) * TD)
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" Then
                ' With p = 0.02 the denominator stays tiny: at M = 2, M ^ 0.02 - 1 ≈ 0.0140, so
                ' the A term is about 0.74 and the time about 0.76 times TD.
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
                ' Worked example: at M = 2, 2 ^ 0.02 ≈ 1.01396, so the time is 0.14 / 0.01396 ≈
                ' 10.03 times TD.
                TIEMPO_DISPARO = ((0.14) / ((M ^ 0.02) - 1)) * TD
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" Then
                ' M ^ 1 - 1 equals M - 1; at M = 2 this gives 13.5 times TD.
                TIEMPO_DISPARO = (13.5 / ((M ^ 1) - 1)) * TD
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                TIEMPO_DISPARO = (80 / ((M ^ 2) - 1)) * TD
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA" Then
                TIEMPO_DISPARO = ((120 / ((M ^ 1) - 1)) * TD)
            End If
            '############## SCHNEIDER #####################################################################################################################################
            '############## SCHNEIDER #####################################################################################################################################
            '############## SCHNEIDER #####################################################################################################################################
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "INVERSA MODERADA" Then
                ' Blocks in this group divide TD by a constant, so the curve runs at its unscaled
                ' value when TD equals that constant; here TD = 0.241 gives a factor of 1.
                TIEMPO_DISPARO = ((0.01 / ((M ^ 0.02) - 1)) + 0.023) * (TD / 0.241)
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "MUY INVERSA" Then
                TIEMPO_DISPARO = ((3.922 / ((M ^ 2) - 1)) + 0.098) * (TD / 0.138)
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                TIEMPO_DISPARO = ((5.64 / ((M ^ 2) - 1)) + 0.0243) * (TD / 0.081)
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA/A" Then
                TIEMPO_DISPARO = ((0.14) / ((M ^ 0.02) - 1)) * (TD / 2.97)
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA/B" Then
                TIEMPO_DISPARO = (13.5 / (M - 1)) * (TD / 1.5)
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA/B" Then
                TIEMPO_DISPARO = (120 / (M - 1)) * (TD / 13.33)
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA/C" Then
                TIEMPO_DISPARO = (80 / ((M ^ 2) - 1)) * (TD / 0.808)
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "ULTRA INVERSA" Then
                ' Unlike the other blocks in this group, TD is used unscaled. At M = 2, 2 ^ 2.5 -
                ' 1 ≈ 4.657, so the time is about 67.7 times TD.
                TIEMPO_DISPARO = ((315.2 / ((M ^ 2.5) - 1))) * (TD)
            End If

            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "INVERSA" Then
                ' The IAC and Multilin forms are A/(M−C) + B/(M−C)² + D/(M−C)³ + E. Their
                ' shifts C all lie below 1, and M ≥ 1 whenever TextBox1 is positive, so these
                ' stay finite on the first row.
                TIEMPO_DISPARO = ((0.863 / (M - 0.8) + -0.418 / (M - 0.8) ^ 2 + 0.195 / (M - 0.8) ^ 3 + 0.208) * (TD / 0.297))
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "MUY INVERSA" Then
                ' At M = 1 the shifted value is 0.9, giving terms of 0.883, -1.590 and 10.916;
                ' adding 0.09 gives about 10.30, and dividing TD by 0.165 makes the first row
                ' about 62.4 times TD.
                TIEMPO_DISPARO = ((0.795 / (M - 0.1) + -1.288 / (M - 0.1) ^ 2 + 7.958 / (M - 0.1) ^ 3 + 0.09) * (TD / 0.165))
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                TIEMPO_DISPARO = ((0.638 / (M - 0.62) + 1.787 / (M - 0.62) ^ 2 + 0.246 / (M - 0.62) ^ 3 + 0.004) * (TD / 0.092))
            End If

            ' This group uses the same A / (M ^ p - 1) + B form, with TD applied directly.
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
                TIEMPO_DISPARO = ((0.14) / ((M ^ 0.02) - 1)) * TD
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
                ' Here p is 0.04; at M = 2, 2 ^ 0.04 - 1 ≈ 0.0281, so the time is about 1.78 times
                ' TD.
                TIEMPO_DISPARO = ((0.05 / ((M ^ 0.04) - 1))) * TD
            End If


            '###################  ABB  #####################################################################################################################################
            '###################  ABB  #####################################################################################################################################
            '###################  ABB  #####################################################################################################################################
            '###################  ABB  #####################################################################################################################################
            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                ' The dial enters as (14 * TD - 5) / 9. That is 1 at TD = 1, 0.222 at TD = 0.5 and
                ' below zero for TD under about 0.357, so the plain curve values appear only at TD
                ' = 1.
                TIEMPO_DISPARO = ((6.407 / ((M ^ 2) - 1)) + 0.025) * ((14 * TD - 5) / 9)
            End If
            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
                TIEMPO_DISPARO = ((2.855 / ((M ^ 2) - 1)) + 0.0712) * ((14 * TD - 5) / 9)
            End If
            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA" Then
                TIEMPO_DISPARO = ((0.0086 / ((M ^ 0.02) - 1)) + 0.0185) * ((14 * TD - 5) / 9)
            End If
            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO INVERSA" Then
                TIEMPO_DISPARO = ((0.00172 / ((M ^ 0.02) - 1)) + 0.0037) * ((14 * TD - 5) / 9)
            End If
            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO EXTREM INVERSA" Then
                TIEMPO_DISPARO = ((1.281 / ((M ^ 2) - 1)) + 0.005) * ((14 * TD - 5) / 9)
            End If
            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO MUY INVERSA" Then
                TIEMPO_DISPARO = ((28.55 / ((M ^ 2) - 1)) + 0.712) * ((14 * TD - 5) / 9)
            End If
            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO EXTREM INVERSA" Then
                TIEMPO_DISPARO = ((64.07 / ((M ^ 2) - 1)) + 0.25) * ((14 * TD - 5) / 9)
            End If
            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO INVERSA" Then
                TIEMPO_DISPARO = ((0.086 / ((M ^ 0.02) - 1)) + 0.185) * ((14 * TD - 5) / 9)
            End If
            If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                ' These IEC blocks take TD directly, without the (14 * TD - 5) / 9 scaling of the
                ' ANSI blocks above.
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
            '#############   MULTILIN  #################################################################################################################################
            '#############   MULTILIN  #################################################################################################################################
            '#############   MULTILIN  #################################################################################################################################
            '#############   MULTILIN  #################################################################################################################################
            '#############   MULTILIN  #################################################################################################################################
            If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                ' At M = 1 the shifted value is 0.5, giving 0.4588 + 12.0376 + 5.7776 + 0.0399 ≈
                ' 18.31 times TD.
                TIEMPO_DISPARO = (0.2294 / (M - 0.5) + 3.0094 / (M - 0.5) ^ 2 + 0.7222 / (M - 0.5) ^ 3 + 0.0399) * TD
            End If
            If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
                TIEMPO_DISPARO = (0.7989 / (M - 0.34) + -0.284 / (M - 0.34) ^ 2 + 4.0505 / (M - 0.34) ^ 3 + 0.0615) * TD
            End If
            If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" Then
                TIEMPO_DISPARO = (2.2614 / (M - 0.3) + -4.1899 / (M - 0.3) ^ 2 + 9.1272 / (M - 0.3) ^ 3 + 0.0274) * TD
            End If
            If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" Then
                TIEMPO_DISPARO = (0.6791 / (M - 0.8) + -0.08 / (M - 0.8) ^ 2 + 0.1271 / (M - 0.8) ^ 3 + 0.1735) * TD
            End If
            ' The IEC blocks here reuse the constants of the IEC NORMAL INVERSA, short, extreme
            ' and C5 blocks seen earlier, with TD applied directly.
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
                TIEMPO_DISPARO = (0.05 / ((M ^ 0.04) - 1)) * TD
            End If


            Dim LISTITA As New ListViewItem(I)
            ' The time is stored as text. An infinite first-row value from a curve with an (M ^ p
            ' - 1) or (M - 1) term shows as the culture's infinity text, not as a number.
            LISTITA.SubItems.Add(TIEMPO_DISPARO)
            ' Column three is computed from M, not from I, so it follows the multiple regardless
            ' of the start value.
            LISTITA.SubItems.Add(AMP_V_REFERENCIA * M)
            ' Rows are appended in the loop's ascending current order, so the list reads from the
            ' start current up to the limit.
            Form4_RESULT_NUM.ListView1.Items.Add(LISTITA)
        Next I
    End Sub
End Class
