Option Compare Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the operating-time table: one row per current step from the value in TextBox1 up to
    ''' the value in TextBox3, with the curve picked by the OPCION_ flags and both combo boxes.
    ''' </summary>
    Private Sub CALCULOS_NUMERICOS_PRIMARIOS()
        Dim V_BASE_GRAFICO As Single
        Dim KV_NOMINAL As Single
        Dim FACTORVT As Single
        Dim KV_REFERENCIA As Single
        Dim AMP_KV_REFERENCIA As Single
        Dim AMP_KV_NOMINAL As Single
        Dim KV_BASE_GRAFICO As Single
        Dim TIEMPO_EJE_X As Single
        Dim DIAL_TIEMPO_EN_SEGUNDOS As Single
        ' Val reads only a leading number with a period as the decimal mark, whatever the culture.
        ' Blank or non-numeric text gives 0, and "12,5" gives 12.
        V_BASE_GRAFICO = Val(TextBox9.Text)
        KV_NOMINAL = Val(TextBox10.Text)
        ' A zero in either voltage box becomes 1, so FACTORVT below never divides by zero. With
        ' both boxes blank the factor is 1.
        If (KV_NOMINAL = 0) Then KV_NOMINAL = 1
        If (V_BASE_GRAFICO = 0) Then V_BASE_GRAFICO = 1
        ' FACTORVT is TextBox10 over TextBox9. For example, 13.8 and 115 give 0.12.
        FACTORVT = KV_NOMINAL / V_BASE_GRAFICO
        ' Shows the divisor after the zero replacement, so a blank box reads as 1 V.
        Label44.Text = "Volt Ref Graph:" & V_BASE_GRAFICO & " V"
        KV_BASE_GRAFICO = Val(TextBox1.Text)
        KV_REFERENCIA = Val(TextBox3.Text)
        ' A blank upper limit becomes 1000 and so still gives a finite loop.
        If (KV_REFERENCIA = 0) Then KV_REFERENCIA = 1000
        ' Column three of each row is this value times the multiple. With 100 in TextBox1 and a
        ' factor of 0.12 it is 12, and at a multiple of 2 the row shows 24.
        AMP_KV_NOMINAL = KV_BASE_GRAFICO * FACTORVT
        ' Every curve below scales by this TextBox2 value, so its role is the time dial.
        AMP_KV_REFERENCIA = Val(TextBox2.Text)
        TIEMPO_EJE_X = Val(TextBox4.Text)
        ' Rows and columns are cleared first, so running again replaces the table instead of
        ' adding to it.
        Form4_RESULT_NUM.ListView1.Items.Clear()
        Form4_RESULT_NUM.ListView1.Columns.Clear()
        Form4_RESULT_NUM.ListView1.Columns.Add("Amp@Vnom", 87, HorizontalAlignment.Center)
        Form4_RESULT_NUM.ListView1.Columns.Add("T en Seg", 80, HorizontalAlignment.Center)
        Form4_RESULT_NUM.ListView1.Columns.Add("Amp@Vref", 108, HorizontalAlignment.Center)
        ' The first row is the TextBox1 value itself. If that is above the upper limit, or blank or
        ' zero, no row is added and only the headers remain. With 100 and a blank limit the rows
        ' run 100, 105, …, 1000, which is 181 rows.
        If KV_BASE_GRAFICO = 0 Then Exit Sub
        For I As Single = KV_BASE_GRAFICO To KV_REFERENCIA Step 5
            ' XX is the multiple of the start current. It is exactly 1 on the first row and grows
            ' by 5 / TextBox1 each row.
            Dim XX As Single = I / KV_BASE_GRAFICO
            ' Option Compare Text makes these text tests case-insensitive. Every block is tested
            ' in turn, so if more than one matches, the last one wins. If none matches, the time
            ' stays at its default 0 on every row, because the variable is never reset inside the
            ' loop.
            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" Then
                ' On the first row XX = 1, so XX ^ p - 1 is 0 and the time comes out infinite. The
                ' same holds for every curve with an (XX - 1) or (XX ^ p - 1) term. At a multiple
                ' of 2 this curve gives about (8.9341 / 3.268 + 0.17966) = 2.91 times the dial.
                DIAL_TIEMPO_EN_SEGUNDOS = ((8.9341 / ((XX ^ 2.0938) - 1)) + 0.17966) * AMP_KV_REFERENCIA
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA CORTA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((0.2663 / ((XX ^ 1.2969) - 1)) + 0.03393) * AMP_KV_REFERENCIA
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA LARGA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((5.6143 / (XX - 1) + 2.18592) * AMP_KV_REFERENCIA)
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((0.0103 / ((XX ^ 0.02) - 1)) + 0.0228) * AMP_KV_REFERENCIA
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((3.922 / ((XX ^ 2) - 1)) + 0.0982) * AMP_KV_REFERENCIA
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((5.64 / ((XX ^ 2) - 1)) + 0.02434) * AMP_KV_REFERENCIA
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA DEFINIDA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((0.4797 / ((XX ^ 1.5625) - 1)) + 0.21359) * AMP_KV_REFERENCIA
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "NORMAL INVERSA" Then
                ' At a multiple of 2: 2 ^ 0.02 = 1.01396, and 0.14 / 0.01396 = 10.03. A dial of
                ' 0.1 therefore gives about 1.0 s.
                DIAL_TIEMPO_EN_SEGUNDOS = ((0.14) / ((XX ^ 0.02) - 1)) * AMP_KV_REFERENCIA
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = (13.5 / ((XX ^ 1) - 1)) * AMP_KV_REFERENCIA
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = (80 / ((XX ^ 2) - 1)) * AMP_KV_REFERENCIA
            End If
            If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((120 / ((XX ^ 1) - 1)) * AMP_KV_REFERENCIA)
            End If
            '############## SCHNEIDER #####################################################################################################################################
            '############## SCHNEIDER #####################################################################################################################################
            '############## SCHNEIDER #####################################################################################################################################
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "INVERSA MODERADA" Then
                ' For these Schneider curves the dial is divided by a per-curve constant before it
                ' scales the curve, so equal dial entries give different multipliers from curve to
                ' curve.
                DIAL_TIEMPO_EN_SEGUNDOS = ((0.01 / ((XX ^ 0.02) - 1)) + 0.023) * (AMP_KV_REFERENCIA / 0.241)
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "MUY INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((3.922 / ((XX ^ 2) - 1)) + 0.098) * (AMP_KV_REFERENCIA / 0.138)
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((5.64 / ((XX ^ 2) - 1)) + 0.0243) * (AMP_KV_REFERENCIA / 0.081)
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA/A" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((0.14) / ((XX ^ 0.02) - 1)) * (AMP_KV_REFERENCIA / 2.97)
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA/B" Then
                DIAL_TIEMPO_EN_SEGUNDOS = (13.5 / (XX - 1)) * (AMP_KV_REFERENCIA / 1.5)
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA/B" Then
                DIAL_TIEMPO_EN_SEGUNDOS = (120 / (XX - 1)) * (AMP_KV_REFERENCIA / 13.33)
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA/C" Then
                DIAL_TIEMPO_EN_SEGUNDOS = (80 / ((XX ^ 2) - 1)) * (AMP_KV_REFERENCIA / 0.808)
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "ULTRA INVERSA" Then
                ' This curve uses the dial as entered, with no divisor.
                DIAL_TIEMPO_EN_SEGUNDOS = ((315.2 / ((XX ^ 2.5) - 1))) * (AMP_KV_REFERENCIA)
            End If

            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "INVERSA" Then
                ' The IAC and Multilin forms are A/(XX−C) + B/(XX−C)² + D/(XX−C)³ + E. Their
                ' shifts C all lie below 1, and XX ≥ 1 whenever TextBox1 is positive, so these
                ' stay finite on the first row.
                DIAL_TIEMPO_EN_SEGUNDOS = ((0.863 / (XX - 0.8) + -0.418 / (XX - 0.8) ^ 2 + 0.195 / (XX - 0.8) ^ 3 + 0.208) * (AMP_KV_REFERENCIA / 0.297))
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "MUY INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((0.795 / (XX - 0.1) + -1.288 / (XX - 0.1) ^ 2 + 7.958 / (XX - 0.1) ^ 3 + 0.09) * (AMP_KV_REFERENCIA / 0.165))
            End If
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((0.638 / (XX - 0.62) + 1.787 / (XX - 0.62) ^ 2 + 0.246 / (XX - 0.62) ^ 3 + 0.004) * (AMP_KV_REFERENCIA / 0.092))
            End If

            If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U1-MODERAD. INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((0.0104 / ((XX ^ 0.02) - 1)) + 0.0226) * AMP_KV_REFERENCIA
            End If
            If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U2-INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((5.95 / ((XX ^ 2) - 1)) + 0.18) * AMP_KV_REFERENCIA
            End If
            If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U3-MUY INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((3.88 / ((XX ^ 2) - 1)) + 0.0963) * AMP_KV_REFERENCIA
            End If
            If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U4-EXTREM. INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((5.67 / ((XX ^ 2) - 1)) + 0.0352) * AMP_KV_REFERENCIA
            End If
            If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U5-CORTO TIEMPO INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((0.00342 / ((XX ^ 0.02) - 1)) + 0.00262) * AMP_KV_REFERENCIA
            End If
            If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C1-ESTANDARD INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((0.14) / ((XX ^ 0.02) - 1)) * AMP_KV_REFERENCIA
            End If
            If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C2-MUY INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = (13.5 / (XX - 1)) * AMP_KV_REFERENCIA
            End If
            If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C3-EXTREM. INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = (80 / ((XX ^ 2) - 1)) * AMP_KV_REFERENCIA
            End If
            If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C4-LARGO TIEMPO INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = (120 / ((XX ^ 1) - 1)) * AMP_KV_REFERENCIA
            End If
            If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C5-CORTO TIEMPO INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((0.05 / ((XX ^ 0.04) - 1))) * AMP_KV_REFERENCIA
            End If


            '###################  ABB  #####################################################################################################################################
            '###################  ABB  #####################################################################################################################################
            '###################  ABB  #####################################################################################################################################
            '###################  ABB  #####################################################################################################################################
            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                ' All ABB ANSI curves map the dial through (14·dial − 5) / 9. A dial of 1 maps to
                ' 1, 5 maps to 7.22, and any dial under 5/14 (about 0.357) makes the time
                ' negative.
                DIAL_TIEMPO_EN_SEGUNDOS = ((6.407 / ((XX ^ 2) - 1)) + 0.025) * ((14 * AMP_KV_REFERENCIA - 5) / 9)
            End If
            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((2.855 / ((XX ^ 2) - 1)) + 0.0712) * ((14 * AMP_KV_REFERENCIA - 5) / 9)
            End If
            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((0.0086 / ((XX ^ 0.02) - 1)) + 0.0185) * ((14 * AMP_KV_REFERENCIA - 5) / 9)
            End If
            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((0.00172 / ((XX ^ 0.02) - 1)) + 0.0037) * ((14 * AMP_KV_REFERENCIA - 5) / 9)
            End If
            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO EXTREM INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((1.281 / ((XX ^ 2) - 1)) + 0.005) * ((14 * AMP_KV_REFERENCIA - 5) / 9)
            End If
            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO MUY INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((28.55 / ((XX ^ 2) - 1)) + 0.712) * ((14 * AMP_KV_REFERENCIA - 5) / 9)
            End If
            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO EXTREM INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((64.07 / ((XX ^ 2) - 1)) + 0.25) * ((14 * AMP_KV_REFERENCIA - 5) / 9)
            End If
            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = ((0.086 / ((XX ^ 0.02) - 1)) + 0.185) * ((14 * AMP_KV_REFERENCIA - 5) / 9)
            End If
            ' The ABB IEC curves take the dial directly, with no ANSI mapping.
            If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = (80 / ((XX ^ 2) - 1)) * AMP_KV_REFERENCIA
            End If
            If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = (13.5 / (XX - 1)) * AMP_KV_REFERENCIA
            End If
            If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = (0.14 / ((XX ^ 0.02) - 1)) * AMP_KV_REFERENCIA
            End If
            If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "LARGO TIEMPO INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = (120 / ((XX ^ 1) - 1)) * AMP_KV_REFERENCIA
            End If
            '#############   MULTILIN  #################################################################################################################################
            '#############   MULTILIN  #################################################################################################################################
            '#############   MULTILIN  #################################################################################################################################
            '#############   MULTILIN  #################################################################################################################################
            '#############   MULTILIN  #################################################################################################################################
            If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                ' The Multilin ANSI curves use the dial directly, with no divisor or mapping.
                DIAL_TIEMPO_EN_SEGUNDOS = (0.2294 / (XX - 0.5) + 3.0094 / (XX - 0.5) ^ 2 + 0.7222 / (XX - 0.5) ^ 3 + 0.0399) * AMP_KV_REFERENCIA
            End If
            If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = (0.7989 / (XX - 0.34) + -0.284 / (XX - 0.34) ^ 2 + 4.0505 / (XX - 0.34) ^ 3 + 0.0615) * AMP_KV_REFERENCIA
            End If
            If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = (2.2614 / (XX - 0.3) + -4.1899 / (XX - 0.3) ^ 2 + 9.1272 / (XX - 0.3) ^ 3 + 0.0274) * AMP_KV_REFERENCIA
            End If
            If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = (0.6791 / (XX - 0.8) + -0.08 / (XX - 0.8) ^ 2 + 0.1271 / (XX - 0.8) ^ 3 + 0.1735) * AMP_KV_REFERENCIA
            End If
            If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA A" Then
                DIAL_TIEMPO_EN_SEGUNDOS = (0.14 / ((XX ^ 0.02) - 1)) * AMP_KV_REFERENCIA
            End If
            If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA B" Then
                DIAL_TIEMPO_EN_SEGUNDOS = (13.5 / (XX - 1)) * AMP_KV_REFERENCIA
            End If
            If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA C" Then
                DIAL_TIEMPO_EN_SEGUNDOS = (80 / ((XX ^ 2) - 1)) * AMP_KV_REFERENCIA
            End If
            If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" Then
                DIAL_TIEMPO_EN_SEGUNDOS = (0.05 / ((XX ^ 0.04) - 1)) * AMP_KV_REFERENCIA
            End If


            ' The first column holds the loop current I. Values are converted to text without
            ' rounding.
            Dim LISTITA As New ListViewItem(I)
            LISTITA.SubItems.Add(DIAL_TIEMPO_EN_SEGUNDOS)
            ' Column three is computed from XX, not from I, so it follows the multiple regardless
            ' of the start value.
            LISTITA.SubItems.Add(AMP_KV_NOMINAL * XX)
            Form4_RESULT_NUM.ListView1.Items.Add(LISTITA)
        Next I
    End Sub
End Class
