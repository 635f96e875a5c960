Option Compare Text

''' <summary>
''' Form that computes the time gap ΔT between an upstream and a downstream relay curve. Apart from
''' the sweep's upper end, every setting is taken from Form1's controls at click time.
''' </summary>
Public Class Form5_SELECTIVIDAD

    ''' <summary>
    ''' Sweeps the current from 1.1 × REL up to N2_DT2 in 0.1 steps and evaluates the selected curve
    ''' at each step. The time is written to the side chosen by selec, and ΔT is recomputed against
    ''' the other side's label on every pass.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click

        ' ---------------------------CALCULO DE CORRIENTE DE DISPARO---------------------------------

        Dim OPCION_SIEMENS As Boolean = Form1.RadioButton1.Checked
        ' The manufacturer flags are read once per click. The Form1 combo texts, by
        ' contrast, are read again in every If on every pass.
        Dim OPCION_SCHNEIDER As Boolean = Form1.RadioButton2.Checked
        Dim OPCION_SEL As Boolean = Form1.RadioButton3.Checked
        Dim OPCION_ABB As Boolean = Form1.RadioButton4.Checked
        Dim OPCION_MULTILIN As Boolean = Form1.RadioButton5.Checked
        ' Procedure-level Dims start at 0 on every click, so no time carries over between clicks
        ' except through the labels.
        Dim Vref As Single
        Dim Vpri As Single
        Dim RT As Single

        Dim Curva_w As Single
        Dim DELTA_T As Single

        ' Una vez calculado i(t), para una curva determinada para relevador de protección 

        'Muy Inversa:              i(t)=Ips*[0.795/((i/Ipi)-0.1)+1.288/((i/Ipi)-0.1)^2+7.958/((i/Ipi)-0.1)^3+0.09]
        ' Donde Ips, es la corriente de disparo de la unidad de sobrecorriente inversa
        ' TMS es el tiempo mínimo de disparo

        Vref = Val(Form1.TextBox9.Text)
        Vpri = Val(Form1.TextBox10.Text)

        ' Val returns 0 for empty or non-numeric text, so a blank field becomes 1 here. Negative
        ' values pass through unchanged.
        If Vpri = 0 Then
            Vpri = 1
        End If
        ' Same substitution for the other voltage. With both fields blank the ratio is
        ' 1.
        If Vref = 0 Then
            Vref = 1
        End If

        ' Example: 13800 / 4160 gives a ratio of about 3.317. The zero checks above keep this
        ' division finite.
        RT = Vpri / Vref

        ' Calculo de Curva Tiempo Corriente de relevadores para diferentes valores k.m corrrespondiente a DT2

        ' --- A partir de la Grafica de Disparo Curva Tiempo Corriente de relevadores para TMS=1  

        ' i(t)= para las curvas del A al E

        ' N1: Corriente de Disparo de relevador. Rango Valido(0.44<= N1 <=1.3) 
        ' N ajuste de disparo del relevador   N/N1 =0.4,...10
        ' TMS1:  Tiempo minimo de Disparo de Relevador
        ' DT2: Constante de Tiempo
        ' i*N: Corriente Maxima de Corto-circuito simetrico

        Dim N1_DT2, N2_DT2 As Single
        ' The text is shown as typed next to the resulting time; it takes no part in the
        ' calculation.
        Dim NOMBRE_RELE As String
        Dim I_PICKUP As Single
        Dim selec As Integer

        I_PICKUP = Val(Form1.TextBox1.Text)

        '----------------------LEE SENSIBILIDAD PARA DT2--------------------------------------

        NOMBRE_RELE = Form1.TextBox19.Text
        ' The sweep's upper end comes from this form's own TextBox1, while I_PICKUP comes from
        ' Form1. If this value is below 1.1 × REL, the loop body never runs and no label changes.
        N2_DT2 = Val(TextBox1.Text)  ' Lee N2 de Curva para DT2


        ' -----------------------------------------------------------------------------------------------

        Const dt2 As Double = 1.1 ' Grado de certeza es del 10%
        ' The step is in the same units as REL and M_DT2, not in ratio units. The loop variable is
        ' a Double, so the steps still advance at currents of millions.
        Const dt As Single = 0.1 ' Incremento para el calculo de los puntos de disparo

        '------------------------------------------------------------------------------------------------

        Dim REL As Single
        ' REL is the pickup current scaled by the voltage ratio, for example 10 × 120 = 1200. A
        ' zero or blank pickup current gives REL 0, and then the first ratio is 0 / 0, which is
        ' NaN.
        REL = I_PICKUP * RT

        ' With 1 the result goes to the downstream labels Label2 and Label9; with 2 it goes to the
        ' upstream labels Label3 and Label10. Any other value computes no time, but the ΔT block
        ' still runs on every pass.
        selec = Val(Form1.TextBox21.Text)
        ' This value scales every formula below, either directly, through a fixed divisor, or
        ' through the (14 * N1_DT2 - 5) / 9 mapping.
        N1_DT2 = Val(Form1.TextBox2.Text)

        Dim RAP_DT1_DT2 As Single, M_DT2 As Double


        '------Relacion para DT2 segun %----------

        For M_DT2 = dt2 * REL To N2_DT2 Step dt

            ' The ratio is the swept current over REL. With REL 1200 the first M is 1320, giving
            ' 1.1. Each 0.1 step then adds only 0.1 / REL to the ratio, about 0.0000833 for REL
            ' 1200.
            RAP_DT1_DT2 = M_DT2 / REL

            If selec = 1 Then

                ' RELEVADORES TIPO OBSOLETO

                '-------------------------------------------------------                

                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "NORMAL INVERSA" Then ' Tipos de relevadores (u.a.)
                    ' Every curve is a separate If, not ElseIf. When several match, the later one
                    ' wins; when none matches, Curva_w keeps its value from the previous pass,
                    ' which is 0 on the first pass of a click. Because of Option Compare Text, the
                    ' combo text tests ignore case. Worked example for this curve: at RAP 2, 2 ^
                    ' 2.0938 ≈ 4.269, so the time is (8.9341 / 3.269 + 0.17966) ≈ 2.91 s times
                    ' N1_DT2.
                    Curva_w = (8.9341 / (RAP_DT1_DT2 ^ 2.0938 - 1) + 0.17966) * N1_DT2
                End If
                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "INVERSA CORTA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (0.2663 / (RAP_DT1_DT2 ^ 1.2969 - 1) + 0.03393) * N1_DT2
                End If
                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "INVERSA LARGA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (5.6143 / (RAP_DT1_DT2 - 1) + 2.18592) * N1_DT2
                End If
                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "MODERAD. INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (0.0103 / (RAP_DT1_DT2 ^ 0.02 - 1) + 0.0228) * N1_DT2
                End If
                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "MUY INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (3.922 / (RAP_DT1_DT2 ^ 2 - 1) + 0.0982) * N1_DT2
                End If
                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (5.64 / (RAP_DT1_DT2 ^ 2 - 1) + 0.02434) * N1_DT2
                End If
                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "INVERSA DEFINIDA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (0.4797 / (RAP_DT1_DT2 ^ 1.5625 - 1) + 0.21359) * N1_DT2
                End If
                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "NORMAL INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (0.14 / (RAP_DT1_DT2 ^ 0.02 - 1)) * N1_DT2
                End If
                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "INVERSA CORTA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (13.5 / (RAP_DT1_DT2 ^ 1 - 1)) * N1_DT2
                End If
                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (80 / (RAP_DT1_DT2 ^ 2 - 1)) * N1_DT2
                End If
                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "INVERSA LARGA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (120 / (RAP_DT1_DT2 ^ 1 - 1)) * N1_DT2
                End If

                ' --------- NUEVOS RELEVADORES DIGITALES O PROGRAMABLES 

                '------------------------IEEE---------------------------------------------


                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IEEE" And Form1.ComboBox2.Text = "INVERSA MODERADA" Then
                    Curva_w = (0.01 / (RAP_DT1_DT2 ^ 0.02 - 1) + 0.023) * (N1_DT2 / 0.241)
                End If                                                                                              'IEEE
                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IEEE" And Form1.ComboBox2.Text = "MUY INVERSA" Then
                    ' The divisor follows the same ratio-10 rule as the IEC group: 3.922 / 99 +
                    ' 0.098 ≈ 0.138, and in the next block 5.64 / 99 + 0.0243 ≈ 0.081.
                    Curva_w = (3.922 / (RAP_DT1_DT2 ^ 2 - 1) + 0.098) * (N1_DT2 / 0.138)
                End If
                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IEEE" And Form1.ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                    Curva_w = (5.64 / (RAP_DT1_DT2 ^ 2 - 1) + 0.0243) * (N1_DT2 / 0.081)
                End If

                '---------------------IEC------------------------------------------------

                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "INVERSA/A" Then
                    ' Each divisor in this IEC group equals the bracketed curve value at a ratio
                    ' of 10, so the result equals N1_DT2 at that ratio. For INVERSA/A, 10 ^ 0.02 -
                    ' 1 ≈ 0.04713 and 0.14 / 0.04713 ≈ 2.97. Likewise 13.5 / 9 = 1.5, 120 / 9 ≈
                    ' 13.33 and 80 / 99 ≈ 0.808.
                    Curva_w = (0.14 / (RAP_DT1_DT2 ^ 0.02 - 1)) * (N1_DT2 / 2.97)              'IEC
                End If
                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "MUY INVERSA/B" Then
                    Curva_w = (13.5 / (RAP_DT1_DT2 - 1)) * (N1_DT2 / 1.5)
                End If
                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "INVERSA LARGA/B" Then
                    Curva_w = (120 / (RAP_DT1_DT2 - 1)) * (N1_DT2 / 13.33)
                End If
                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "EXTREMADAMENTE INVERSA/C" Then
                    Curva_w = (80 / (RAP_DT1_DT2 ^ 2 - 1)) * (N1_DT2 / 0.808)
                End If
                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "ULTRA INVERSA" Then
                    ' Unlike the rest of this family there is no divisor here, so N1_DT2 is a
                    ' plain multiplier.
                    Curva_w = (315.2 / (RAP_DT1_DT2 ^ 2.5 - 1)) * N1_DT2
                End If

                '------------------------------IAC-------------------------------------------------------


                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IAC" And Form1.ComboBox2.Text = "INVERSA" Then
                    ' At a ratio of 10 the brackets of the three IAC curves give about 0.297,
                    ' 0.165 and 0.092, which match their divisors. These forms blow up where RAP
                    ' equals the shift (0.8, 0.1, 0.62). All three shifts are below the starting
                    ' ratio of 1.1, so the denominators stay positive over the whole sweep.
                    Curva_w = (0.863 / (RAP_DT1_DT2 - 0.8) + (-0.418) / (RAP_DT1_DT2 - 0.8) ^ 2 + 0.195 / (RAP_DT1_DT2 - 0.8) ^ 3 + 0.208) * (N1_DT2 / 0.297)             'IAC
                End If
                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IAC" And Form1.ComboBox2.Text = "MUY INVERSA" Then
                    Curva_w = (0.795 / (RAP_DT1_DT2 - 0.1) + (-1.288) / (RAP_DT1_DT2 - 0.1) ^ 2 + 7.958 / (RAP_DT1_DT2 - 0.1) ^ 3 + 0.09) * (N1_DT2 / 0.165)
                End If
                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IAC" And Form1.ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                    Curva_w = (0.638 / (RAP_DT1_DT2 - 0.62) + 1.787 / (RAP_DT1_DT2 - 0.62) ^ 2 + 0.246 / (RAP_DT1_DT2 - 0.62) ^ 3 + 0.004) * (N1_DT2 / 0.092)
                End If

                '------------------Curvas US----------------------------------
                If OPCION_SEL = True And Form1.ComboBox1.Text = "Curvas US" And Form1.ComboBox2.Text = "U1-MODERAD. INVERSA" Then
                    Curva_w = (0.0104 / (RAP_DT1_DT2 ^ 0.02 - 1) + 0.0226) * N1_DT2
                End If                                                                                                          'CURVAS US
                If OPCION_SEL = True And Form1.ComboBox1.Text = "Curvas US" And Form1.ComboBox2.Text = "U2-INVERSA" Then
                    Curva_w = (5.95 / (RAP_DT1_DT2 ^ 2 - 1) + 0.18) * N1_DT2
                End If
                If OPCION_SEL = True And Form1.ComboBox1.Text = "Curvas US" And Form1.ComboBox2.Text = "U3-MUY INVERSA" Then
                    Curva_w = (3.88 / (RAP_DT1_DT2 ^ 2 - 1) + 0.0963) * N1_DT2
                End If
                If OPCION_SEL = True And Form1.ComboBox1.Text = "Curvas US" And Form1.ComboBox2.Text = "U4-EXTREM. INVERSA" Then
                    Curva_w = (5.67 / (RAP_DT1_DT2 ^ 2 - 1) + 0.0352) * N1_DT2
                End If
                If OPCION_SEL = True And Form1.ComboBox1.Text = "Curvas US" And Form1.ComboBox2.Text = "U5-CORTO TIEMPO INVERSA" Then
                    Curva_w = (0.00342 / (RAP_DT1_DT2 ^ 0.02 - 1) + 0.00262) * N1_DT2
                End If

                ' ---------------- RELEVADORES CUMPLE CON LAS NORMAS IEC 355-------------------------------

                If OPCION_SEL = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "C1-ESTANDARD INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (0.14 / (RAP_DT1_DT2 ^ 0.02 - 1)) * N1_DT2
                End If
                If OPCION_SEL = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "C2-MUY INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (13.5 / (RAP_DT1_DT2 - 1)) * N1_DT2
                End If
                If OPCION_SEL = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "C3-EXTREM. INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (80 / (RAP_DT1_DT2 ^ 2 - 1)) * N1_DT2
                End If
                If OPCION_SEL = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "C4-LARGO TIEMPO INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (120 / (RAP_DT1_DT2 ^ 1 - 1)) * N1_DT2
                End If
                If OPCION_SEL = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "C5-CORTO TIEMPO INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (0.05 / (RAP_DT1_DT2 ^ 0.04 - 1)) * N1_DT2
                End If

                ' RELEVADORES DESCONTINUADOS

                '-------------------------------------------------------

                If OPCION_ABB = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then ' Tipos de relevadores (u.a.)
                    ' In the eight ANSI blocks of this family, the multiplier (14 * N1_DT2 - 5) /
                    ' 9 maps N1_DT2 = 1 to 1 and 0.5 to about 0.222. It is zero at 5/14 ≈ 0.357,
                    ' and below that value it turns the computed time negative.
                    Curva_w = (6.407 / (RAP_DT1_DT2 ^ 2 - 1) + 0.025) * ((14 * N1_DT2 - 5) / 9)
                End If
                If OPCION_ABB = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "MUY INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (2.855 / (RAP_DT1_DT2 ^ 2 - 1) + 0.0712) * ((14 * N1_DT2 - 5) / 9)
                End If
                If OPCION_ABB = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (0.0086 / (RAP_DT1_DT2 ^ 0.02 - 1) + 0.0185) * ((14 * N1_DT2 - 5) / 9)
                End If
                If OPCION_ABB = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "CORTO TIEMPO INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (0.00172 / (RAP_DT1_DT2 ^ 0.02 - 1) + 0.0037) * ((14 * N1_DT2 - 5) / 9)
                End If
                If OPCION_ABB = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "CORTO TIEMPO EXTREM INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (1.281 / (RAP_DT1_DT2 ^ 2 - 1) + 0.005) * ((14 * N1_DT2 - 5) / 9)
                End If
                If OPCION_ABB = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "LARGO TIEMPO MUY INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (28.55 / (RAP_DT1_DT2 ^ 2 - 1) + 0.712) * ((14 * N1_DT2 - 5) / 9)
                End If

                If OPCION_ABB = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "LARGO TIEMPO EXTREM INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (64.07 / (RAP_DT1_DT2 ^ 2 - 1) + 0.25) * ((14 * N1_DT2 - 5) / 9)
                End If
                If OPCION_ABB = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "LARGO TIEMPO INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (0.086 / (RAP_DT1_DT2 ^ 0.02 - 1) + 0.185) * ((14 * N1_DT2 - 5) / 9)
                End If

                If OPCION_ABB = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (80 / (RAP_DT1_DT2 ^ 2 - 1)) * N1_DT2
                End If
                If OPCION_ABB = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "MUY INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (13.5 / (RAP_DT1_DT2 - 1)) * N1_DT2
                End If
                If OPCION_ABB = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (0.14 / (RAP_DT1_DT2 ^ 0.02 - 1)) * N1_DT2
                End If
                If OPCION_ABB = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "LARGO TIEMPO INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (120 / (RAP_DT1_DT2 ^ 1 - 1)) * N1_DT2
                End If

                '------------------ MANUFACTURAS NAT ROCHESTER------------------------------------
                '------------------------------------------------------------------------------------------

                If OPCION_MULTILIN = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                    ' These forms blow up at RAP equal to 0.5, 0.34, 0.3 and 0.8 respectively. All
                    ' four values are below the starting ratio of 1.1.
                    Curva_w = (0.2294 / (RAP_DT1_DT2 - 0.5) + 3.0094 / (RAP_DT1_DT2 - 0.5) ^ 2 + 0.7222 / (RAP_DT1_DT2 - 0.5) ^ 3 + 0.0399) * N1_DT2
                End If
                If OPCION_MULTILIN = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "MUY INVERSA" Then
                    Curva_w = (0.7989 / (RAP_DT1_DT2 - 0.34) + -0.284 / (RAP_DT1_DT2 - 0.34) ^ 2 + 4.0505 / (RAP_DT1_DT2 - 0.34) ^ 3 + 0.0615) * N1_DT2
                End If
                If OPCION_MULTILIN = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "NORMAL INVERSA" Then
                    Curva_w = (2.2614 / (RAP_DT1_DT2 - 0.3) + -4.1899 / (RAP_DT1_DT2 - 0.3) ^ 2 + 9.1272 / (RAP_DT1_DT2 - 0.3) ^ 3 + 0.0274) * N1_DT2
                End If
                If OPCION_MULTILIN = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "MODERAD. INVERSA" Then
                    Curva_w = (0.6791 / (RAP_DT1_DT2 - 0.8) + -0.08 / (RAP_DT1_DT2 - 0.8) ^ 2 + 0.1271 / (RAP_DT1_DT2 - 0.8) ^ 3 + 0.1735) * N1_DT2
                End If
                If OPCION_MULTILIN = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "CURVA A" Then
                    Curva_w = (0.14 / (RAP_DT1_DT2 ^ 0.02 - 1)) * N1_DT2
                End If
                If OPCION_MULTILIN = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "CURVA B" Then
                    Curva_w = (13.5 / (RAP_DT1_DT2 - 1)) * N1_DT2
                End If
                If OPCION_MULTILIN = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "CURVA C" Then
                    Curva_w = (80 / (RAP_DT1_DT2 ^ 2 - 1)) * N1_DT2
                End If
                If OPCION_MULTILIN = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "INVERSA CORTA" Then
                    Curva_w = (0.05 / (RAP_DT1_DT2 ^ 0.04 - 1)) * N1_DT2
                End If

                ' This is written on every pass. Only the value from the last pass, the highest
                ' ratio reached, remains after the click. Two decimals with a period and no grouping,
                ' as Val reads them back below.
                Label2.Text = Curva_w.ToString("0.00", Globalization.CultureInfo.InvariantCulture) ' Valor Aguas Abajo
                Label9.Text = NOMBRE_RELE

            End If

            ' The same sweep, written to the upstream side.
            If selec = 2 Then

                ' RELEVADORES TIPO OBSOLETO

                '-------------------------------------------------------                

                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "NORMAL INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (8.9341 / (RAP_DT1_DT2 ^ 2.0938 - 1) + 0.17966) * N1_DT2
                End If
                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "INVERSA CORTA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (0.2663 / (RAP_DT1_DT2 ^ 1.2969 - 1) + 0.03393) * N1_DT2
                End If
                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "INVERSA LARGA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (5.6143 / (RAP_DT1_DT2 - 1) + 2.18592) * N1_DT2
                End If
                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "MODERAD. INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (0.0103 / (RAP_DT1_DT2 ^ 0.02 - 1) + 0.0228) * N1_DT2
                End If
                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "MUY INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (3.922 / (RAP_DT1_DT2 ^ 2 - 1) + 0.0982) * N1_DT2
                End If
                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (5.64 / (RAP_DT1_DT2 ^ 2 - 1) + 0.02434) * N1_DT2
                End If
                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "INVERSA DEFINIDA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (0.4797 / (RAP_DT1_DT2 ^ 1.5625 - 1) + 0.21359) * N1_DT2
                End If
                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "NORMAL INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (0.14 / (RAP_DT1_DT2 ^ 0.02 - 1)) * N1_DT2
                End If
                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "INVERSA CORTA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (13.5 / (RAP_DT1_DT2 ^ 1 - 1)) * N1_DT2
                End If
                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (80 / (RAP_DT1_DT2 ^ 2 - 1)) * N1_DT2
                End If
                If OPCION_SIEMENS = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "INVERSA LARGA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (120 / (RAP_DT1_DT2 ^ 1 - 1)) * N1_DT2
                End If

                ' --------- NUEVOS RELEVADORES DIGITALES O PROGRAMABLES 

                '------------------------IEEE---------------------------------------------


                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IEEE" And Form1.ComboBox2.Text = "INVERSA MODERADA" Then
                    Curva_w = (0.01 / (RAP_DT1_DT2 ^ 0.02 - 1) + 0.023) * (N1_DT2 / 0.241)
                End If                                                                                              'IEEE
                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IEEE" And Form1.ComboBox2.Text = "MUY INVERSA" Then
                    Curva_w = (3.922 / (RAP_DT1_DT2 ^ 2 - 1) + 0.098) * (N1_DT2 / 0.138)
                End If
                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IEEE" And Form1.ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                    Curva_w = (5.64 / (RAP_DT1_DT2 ^ 2 - 1) + 0.0243) * (N1_DT2 / 0.081)
                End If

                '---------------------IEC------------------------------------------------

                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "INVERSA/A" Then
                    Curva_w = (0.14 / (RAP_DT1_DT2 ^ 0.02 - 1)) * (N1_DT2 / 2.97)              'IEC
                End If
                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "MUY INVERSA/B" Then
                    Curva_w = (13.5 / (RAP_DT1_DT2 - 1)) * (N1_DT2 / 1.5)
                End If
                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "INVERSA LARGA/B" Then
                    Curva_w = (120 / (RAP_DT1_DT2 - 1)) * (N1_DT2 / 13.33)
                End If
                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "EXTREMADAMENTE INVERSA/C" Then
                    Curva_w = (80 / (RAP_DT1_DT2 ^ 2 - 1)) * (N1_DT2 / 0.808)
                End If
                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "ULTRA INVERSA" Then
                    Curva_w = (315.2 / (RAP_DT1_DT2 ^ 2.5 - 1)) * N1_DT2
                End If

                '------------------------------IAC-------------------------------------------------------


                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IAC" And Form1.ComboBox2.Text = "INVERSA" Then
                    Curva_w = (0.863 / (RAP_DT1_DT2 - 0.8) + (-0.418) / (RAP_DT1_DT2 - 0.8) ^ 2 + 0.195 / (RAP_DT1_DT2 - 0.8) ^ 3 + 0.208) * (N1_DT2 / 0.297)             'IAC
                End If
                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IAC" And Form1.ComboBox2.Text = "MUY INVERSA" Then
                    Curva_w = (0.795 / (RAP_DT1_DT2 - 0.1) + (-1.288) / (RAP_DT1_DT2 - 0.1) ^ 2 + 7.958 / (RAP_DT1_DT2 - 0.1) ^ 3 + 0.09) * (N1_DT2 / 0.165)
                End If
                If OPCION_SCHNEIDER = True And Form1.ComboBox1.Text = "IAC" And Form1.ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                    Curva_w = (0.638 / (RAP_DT1_DT2 - 0.62) + 1.787 / (RAP_DT1_DT2 - 0.62) ^ 2 + 0.246 / (RAP_DT1_DT2 - 0.62) ^ 3 + 0.004) * (N1_DT2 / 0.092)
                End If

                '------------------Curvas US----------------------------------
                If OPCION_SEL = True And Form1.ComboBox1.Text = "Curvas US" And Form1.ComboBox2.Text = "U1-MODERAD. INVERSA" Then
                    Curva_w = (0.0104 / (RAP_DT1_DT2 ^ 0.02 - 1) + 0.0226) * N1_DT2
                End If                                                                                                          'CURVAS US
                If OPCION_SEL = True And Form1.ComboBox1.Text = "Curvas US" And Form1.ComboBox2.Text = "U2-INVERSA" Then
                    Curva_w = (5.95 / (RAP_DT1_DT2 ^ 2 - 1) + 0.18) * N1_DT2
                End If
                If OPCION_SEL = True And Form1.ComboBox1.Text = "Curvas US" And Form1.ComboBox2.Text = "U3-MUY INVERSA" Then
                    Curva_w = (3.88 / (RAP_DT1_DT2 ^ 2 - 1) + 0.0963) * N1_DT2
                End If
                If OPCION_SEL = True And Form1.ComboBox1.Text = "Curvas US" And Form1.ComboBox2.Text = "U4-EXTREM. INVERSA" Then
                    Curva_w = (5.67 / (RAP_DT1_DT2 ^ 2 - 1) + 0.0352) * N1_DT2
                End If
                If OPCION_SEL = True And Form1.ComboBox1.Text = "Curvas US" And Form1.ComboBox2.Text = "U5-CORTO TIEMPO INVERSA" Then
                    Curva_w = (0.00342 / (RAP_DT1_DT2 ^ 0.02 - 1) + 0.00262) * N1_DT2
                End If

                ' ---------------- RELEVADORES CUMPLE CON LAS NORMAS IEC 355-------------------------------

                If OPCION_SEL = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "C1-ESTANDARD INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (0.14 / (RAP_DT1_DT2 ^ 0.02 - 1)) * N1_DT2
                End If
                If OPCION_SEL = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "C2-MUY INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (13.5 / (RAP_DT1_DT2 - 1)) * N1_DT2
                End If
                If OPCION_SEL = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "C3-EXTREM. INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (80 / (RAP_DT1_DT2 ^ 2 - 1)) * N1_DT2
                End If
                If OPCION_SEL = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "C4-LARGO TIEMPO INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (120 / (RAP_DT1_DT2 ^ 1 - 1)) * N1_DT2
                End If
                If OPCION_SEL = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "C5-CORTO TIEMPO INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (0.05 / (RAP_DT1_DT2 ^ 0.04 - 1)) * N1_DT2
                End If

                ' RELEVADORES DESCONTINUADOS

                '-------------------------------------------------------

                If OPCION_ABB = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (6.407 / (RAP_DT1_DT2 ^ 2 - 1) + 0.025) * ((14 * N1_DT2 - 5) / 9)
                End If
                If OPCION_ABB = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "MUY INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (2.855 / (RAP_DT1_DT2 ^ 2 - 1) + 0.0712) * ((14 * N1_DT2 - 5) / 9)
                End If
                If OPCION_ABB = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (0.0086 / (RAP_DT1_DT2 ^ 0.02 - 1) + 0.0185) * ((14 * N1_DT2 - 5) / 9)
                End If
                If OPCION_ABB = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "CORTO TIEMPO INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (0.00172 / (RAP_DT1_DT2 ^ 0.02 - 1) + 0.0037) * ((14 * N1_DT2 - 5) / 9)
                End If
                If OPCION_ABB = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "CORTO TIEMPO EXTREM INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (1.281 / (RAP_DT1_DT2 ^ 2 - 1) + 0.005) * ((14 * N1_DT2 - 5) / 9)
                End If
                If OPCION_ABB = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "LARGO TIEMPO MUY INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (28.55 / (RAP_DT1_DT2 ^ 2 - 1) + 0.712) * ((14 * N1_DT2 - 5) / 9)
                End If

                If OPCION_ABB = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "LARGO TIEMPO EXTREM INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (64.07 / (RAP_DT1_DT2 ^ 2 - 1) + 0.25) * ((14 * N1_DT2 - 5) / 9)
                End If
                If OPCION_ABB = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "LARGO TIEMPO INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (0.086 / (RAP_DT1_DT2 ^ 0.02 - 1) + 0.185) * ((14 * N1_DT2 - 5) / 9)
                End If

                If OPCION_ABB = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (80 / (RAP_DT1_DT2 ^ 2 - 1)) * N1_DT2
                End If
                If OPCION_ABB = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "MUY INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (13.5 / (RAP_DT1_DT2 - 1)) * N1_DT2
                End If
                If OPCION_ABB = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (0.14 / (RAP_DT1_DT2 ^ 0.02 - 1)) * N1_DT2
                End If
                If OPCION_ABB = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "LARGO TIEMPO INVERSA" Then ' Tipos de relevadores (u.a.)
                    Curva_w = (120 / (RAP_DT1_DT2 ^ 1 - 1)) * N1_DT2
                End If

                '------------------ MANUFACTURAS NAT ROCHESTER------------------------------------
                '------------------------------------------------------------------------------------------

                If OPCION_MULTILIN = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                    Curva_w = (0.2294 / (RAP_DT1_DT2 - 0.5) + 3.0094 / (RAP_DT1_DT2 - 0.5) ^ 2 + 0.7222 / (RAP_DT1_DT2 - 0.5) ^ 3 + 0.0399) * N1_DT2
                End If
                If OPCION_MULTILIN = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "MUY INVERSA" Then
                    Curva_w = (0.7989 / (RAP_DT1_DT2 - 0.34) + -0.284 / (RAP_DT1_DT2 - 0.34) ^ 2 + 4.0505 / (RAP_DT1_DT2 - 0.34) ^ 3 + 0.0615) * N1_DT2
                End If
                If OPCION_MULTILIN = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "NORMAL INVERSA" Then
                    Curva_w = (2.2614 / (RAP_DT1_DT2 - 0.3) + -4.1899 / (RAP_DT1_DT2 - 0.3) ^ 2 + 9.1272 / (RAP_DT1_DT2 - 0.3) ^ 3 + 0.0274) * N1_DT2
                End If
                If OPCION_MULTILIN = True And Form1.ComboBox1.Text = "ANSI" And Form1.ComboBox2.Text = "MODERAD. INVERSA" Then
                    Curva_w = (0.6791 / (RAP_DT1_DT2 - 0.8) + -0.08 / (RAP_DT1_DT2 - 0.8) ^ 2 + 0.1271 / (RAP_DT1_DT2 - 0.8) ^ 3 + 0.1735) * N1_DT2
                End If
                If OPCION_MULTILIN = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "CURVA A" Then
                    Curva_w = (0.14 / (RAP_DT1_DT2 ^ 0.02 - 1)) * N1_DT2
                End If
                If OPCION_MULTILIN = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "CURVA B" Then
                    Curva_w = (13.5 / (RAP_DT1_DT2 - 1)) * N1_DT2
                End If
                If OPCION_MULTILIN = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "CURVA C" Then
                    Curva_w = (80 / (RAP_DT1_DT2 ^ 2 - 1)) * N1_DT2
                End If
                If OPCION_MULTILIN = True And Form1.ComboBox1.Text = "IEC" And Form1.ComboBox2.Text = "INVERSA CORTA" Then
                    Curva_w = (0.05 / (RAP_DT1_DT2 ^ 0.04 - 1)) * N1_DT2
                End If

                ' This block mirrors the selec = 1 table line for line. An edit to one formula
                ' must be made in both, or the same settings would give different upstream and
                ' downstream times.
                Label3.Text = Curva_w.ToString("0.00", Globalization.CultureInfo.InvariantCulture) ' Valor Aguas Arriba
                Label10.Text = NOMBRE_RELE

            End If

            '------------------------CALCULO DE DT2-----------------------------


            DELTA_T = Val(Label3.Text) - Val(Label2.Text)

            ' ΔT is the upstream time in Label3 minus the downstream time in Label2, both read
            ' back from label text, so it uses the values as rounded there. One click
            ' fills only one side, chosen by selec; the other side holds whatever an earlier click
            ' with the other selec left there. For example, T2 0.85 and T1 0.55 give 0.30 and show
            ' green, while 0.15 or 0.45 show red. The limits 0.2 and 0.4 count as green because
            ' both tests are strict.
            If DELTA_T < 0.2 Or DELTA_T > 0.4 Then
                Label4.ForeColor = Color.Red
            Else
                Label4.ForeColor = Color.Green
            End If

            ' The text is updated only when the upstream time is positive, but the colour above
            ' changes regardless. Without an upstream time, the old text, or "___" at start, takes
            ' the new colour.
            If Val(Label3.Text) > 0 Then Label4.Text = DELTA_T.ToString("0.00", Globalization.CultureInfo.InvariantCulture)


        Next

    End Sub

    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles Label13.Click

    End Sub
End Class
