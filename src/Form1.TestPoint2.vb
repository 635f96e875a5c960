Option Compare Text

Imports System.Windows.Forms.DataVisualization.Charting
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'VARIABLES PARA PUNTO 2 DE PRUEBA

    ''' <summary>
    ''' Computes the curve trip time Y2T for test point 2 and appends one row to the points list.
    ''' The curve is chosen by the OPCION_ maker flag, then ComboBox1 (standard) and ComboBox2
    ''' (curve name). Under Option Compare Text these text matches ignore case. Every If below is
    ''' tested in turn, so if more than one matched, the last one in the file would set Y2T.
    ''' </summary>
    Private Sub RESULTADOS_PTO2()
        ' Each curve scales by this value. The Schneider blocks first divide it by a per-curve
        ' constant. The ABB ANSI blocks use (14 * value - 5) / 9 instead, so 0.5 becomes 2 / 9,
        ' about 0.222. Any value below 5 / 14 makes that factor, and so the time, negative.
        Dim TIEMPO_MULTIPLICADOR As Single = Val(TextBox2.Text)
        Dim TC_PRIMARIO, TC_SECUNDARIO As Single
        TC_PRIMARIO = Val(TextBox7.Text)
        TC_SECUNDARIO = Val(TextBox8.Text)
        ' Ratio of the TextBox7 and TextBox8 values, used only for the scaled current column.
        ' Example: 600 / 5 = 120. An empty or zero TextBox8 gives 0 from Val, so this Single
        ' division yields infinity or NaN rather than throwing.
        Dim RELACION_TC As Single = TC_PRIMARIO / TC_SECUNDARIO
        Dim I2, T2 As Single
        'capturar valores de punto 2 grafica
        I2 = Val(TextBox11.Text)
        ' Val stops at the first character it cannot read, so text like "0,45" is read as 0 and
        ' rejected by the check below.
        T2 = Val(TextBox12.Text)
        ' Val returns 0 for empty or non-numeric text, so a blank field stops here too. This guard
        ' is also what prevents the division by T2 further down. Negative values are not
        ' rejected.
        If I2 = 0 Or T2 = 0 Or Val(TextBox1.Text) = 0 Then

            ' Only the text "EN" (any case) gives the English message; every other value falls
            ' through to the Spanish one.
            If Label30.Text = "EN" Then

                MessageBox.Show("You can select value of I and T and plot the Point .. ", " IMPORTANT ", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' Leaving here adds no row to the points list.
                Exit Sub
            End If

            MessageBox.Show("Puede seleccionar valor de I y T y graficar el Punto..", "IMPORTANTE", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Same as the English branch: no row is added.
            Exit Sub
        End If

        ' The pickup multiple used by every curve, read with Val like I2, so "." is always the
        ' decimal point. Example: I2 = 10 and TextBox1 = 2 give M = 5.
        ' IEC normal inverse with multiplier 0.1 then gives 0.14 / (5^0.02 - 1) * 0.1 = 0.14 /
        ' 0.0327 * 0.1, about 0.428 s.
        Dim M As Single = Val(TextBox11.Text) / Val(TextBox1.Text)
        Y2T = 0

        'REALIZAR CALCULOS PARA SIEMENS
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" _
         AndAlso CheckBox2.Checked = True Then
            'CALCULAR NORMAL INVERSA ANSI SIEMENS
            '!T =8.934078 / (!F305 ^ 2.0938 - 1) + 0.17966
            '!D =!T * !F302
            Y2T = (8.9341 / (M ^ 2.0938 - 1) + 0.17966) * TIEMPO_MULTIPLICADOR
        End If
        '----------------PARA INVERSA CORTA ANSI SIEMENS---------------
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA CORTA" _
         AndAlso CheckBox2.Checked = True Then
            'CALCULAR INVERSA CORTA ANSI SIEMENS
            '!T =(0.2663/(!F305^1.2969-1))+0.03393
            '!D =!T * !F302
            Y2T = (0.2663 / (M ^ 1.2969 - 1) + 0.03393) * TIEMPO_MULTIPLICADOR
        End If

        '----------------PARA INVERSA LARGA EN ANSI SIEMENS-------------
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA LARGA" _
         AndAlso CheckBox2.Checked = True Then
            'CALCULAR INVERSA LARGA ANSI SIEMENS
            '!T =(5.6143/(!F305-1))+2.18592
            '!D =!T * !F302
            Y2T = (5.6143 / (M - 1) + 2.18592) * TIEMPO_MULTIPLICADOR
        End If

        '--------PARA MODERADAMENTE INVERSA EN ANSI SIEMENS-------------
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" _
         AndAlso CheckBox2.Checked = True Then
            'CALCULAR MODERADAMENTE INVERSA ANSI SIEMENS
            '!T =(0.0103/(!F305^0.02-1))+0.0228
            '!D =!T * !F302
            Y2T = (0.0103 / (M ^ 0.02 - 1) + 0.0228) * TIEMPO_MULTIPLICADOR
        End If

        '---------PARA MUY INVERSA EN ANSI SIEMENS---------------
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" _
         AndAlso CheckBox2.Checked = True Then
            'CALCULAR MUY INVERSA ANSI SIEMENS
            '!T =(3.922/(!F305^2-1))+0.0982
            '!D =!T * !F302
            Y2T = (3.922 / (M ^ 2 - 1) + 0.0982) * TIEMPO_MULTIPLICADOR
        End If

        '---------PARA EXTREMADAMENTE INVERSA EN ANSI SIEMENS---------------
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" _
         AndAlso CheckBox2.Checked = True Then
            'CALCULAR EXTREMADAMENTE INVERSA ANSI SIEMENS
            '!T =(5.64/(!F305^2-1))+0.02434
            '!D =!T * !F302
            Y2T = (5.64 / (M ^ 2 - 1) + 0.02434) * TIEMPO_MULTIPLICADOR
        End If

        '--------PARA INVERSA DEFINIDA EN ANSI SIEMENS---------------
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA DEFINIDA" _
         AndAlso CheckBox2.Checked = True Then
            'CALCULAR INVERSA DEFINIDA ANSI SIEMENS
            '!T =(0.4797/((!F305^1.5625)-1))+0.21359
            '!D =!T * !F302
            Y2T = (0.4797 / ((M ^ 1.5625) - 1) + 0.21359) * TIEMPO_MULTIPLICADOR
        End If

        '-------PARA NORMAL INVERSA EN IEC SIEMENS------------------
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "NORMAL INVERSA" _
         AndAlso CheckBox2.Checked = True Then
            ''CALCULAR NORMAL INVERSA EN IEC SIEMENS
            '!T =(0.140/(!F305^0.02-1))
            '!D =!T * !F302
            Y2T = (0.14 / (M ^ 0.02 - 1)) * TIEMPO_MULTIPLICADOR
        End If

        '-----------PARA INVERSA CORTA EN IEC SIEMENS---------------
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" _
         AndAlso CheckBox2.Checked = True Then
            'CALCULAR INVERSA CORTA EN IEC SIEMENS
            '!T =(13.50/(!F305^1-1))
            '!D =!T * !F302
            Y2T = (13.5 / (M ^ 1 - 1)) * TIEMPO_MULTIPLICADOR
        End If

        '-------PARA EXTREMADAMENTE INVERSA EN IEC SIEMENS---------------
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" _
         AndAlso CheckBox2.Checked = True Then
            'CALCULAR EXTREMADAMENTE INVERSA EN IEC SIEMENS
            '!T =(80.0/(!F305^2-1))
            '!D =!T * !F302
            Y2T = (80.0 / (M ^ 2 - 1)) * TIEMPO_MULTIPLICADOR
        End If

        '------PARA INVERSA LARGA EN IEC SIEMENS---------------
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA" _
         AndAlso CheckBox2.Checked = True Then
            'CALCULAR INVERSA LARGA EN IEC SIEMENS
            '!T =(120.0/(!F305^1-1))
            '!D =!T * !F302
            Y2T = (120.0 / (M ^ 1 - 1)) * TIEMPO_MULTIPLICADOR
        End If

        '-------AQUI CALCULO PARA SCHNEIDER---------------------------

        '------PARA MODERADAMENTE INVERSA EN IEEE SCHNEIDER--------------
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "INVERSA MODERADA" _
         AndAlso CheckBox2.Checked = True Then
            'CALCULAR MODERADAMENTE INVERSA EN IEEE SCHNEIDER
            '!T =((0.01/(!F305^0.02-1))+0.023)*(!F302/0.241)
            '!D =!T
            Y2T = ((0.01 / (M ^ 0.02 - 1)) + 0.023) * (TIEMPO_MULTIPLICADOR / 0.241)
        End If

        '-------PARA MUY INVERSA EN IEEE SCHNEIDER---------------------
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "MUY INVERSA" _
         AndAlso CheckBox2.Checked = True Then
            'CALCULAR MUY INVERSA EN IEEE SCHNEIDER
            '!T =((3.922/(!F305^2-1))+0.098)*(!F302/0.138)
            '!D =!T
            Y2T = (((3.922) / (M ^ 2 - 1)) + 0.098) * (TIEMPO_MULTIPLICADOR / 0.138)
        End If

        '--------PARA EXTREMADAMENTE INVERSA EN IEEE SCHNEIDER--------------
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" _
         AndAlso CheckBox2.Checked = True Then
            'CALCULAR EXTRADAMENTE INVERSA EN IEEE SCHNEIDER
            '!T =((5.64/(!F305^2-1))+0.02434)*(!F302/0.081)
            '!D =!T
            Y2T = (((5.64) / (M ^ 2 - 1) + 0.0243)) * (TIEMPO_MULTIPLICADOR / 0.081)
        End If

        '----------PARA INV IEC SC ---------------------------------
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA/A" _
         AndAlso CheckBox2.Checked = True Then
            'CALCULAR INVERSA EN IEC SCHNEIDER
            '!T =((0.14/(!F305^0.02-1))*(!F302/2.970)
            '!D =!T
            Y2T = (0.14 / (M ^ 0.02 - 1)) * (TIEMPO_MULTIPLICADOR / 2.97)
        End If

        '-----------PARA MUY INVERSA EN IEC SC-----------------------
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA/B" _
         AndAlso CheckBox2.Checked = True Then
            'CALCULAR MUY INVERSA EN IEC SCHNEIDER
            '!T =((13.5/N(!F305-1))*(!F302/1.5)
            '!D =!T
            Y2T = (13.5 / (M - 1)) * (TIEMPO_MULTIPLICADOR / 1.5)
        End If

        '----------PARA LARGO TIEMPO INV IEC SC---------------------------------
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA/B" _
         AndAlso CheckBox2.Checked = True Then
            'CALCULAR INVERSA LARGA EN IEC SCHNEIDER
            '!T =((120/(!F305-1))*(!F302/13.33)
            '!D =!T
            Y2T = (120 / (M - 1)) * (TIEMPO_MULTIPLICADOR / 13.33)
        End If

        '-------------PARA EXTREMADAMENTE INVERSA EN IEC SC-------------------------
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA/C" _
         AndAlso CheckBox2.Checked = True Then
            'CALCULAR EXTREMADAMENTE INVERSA EN IEC SCHNEIDER
            '!T =((80/(!F305^2-1))*(!F302/0.808)
            '!D =!T
            Y2T = (80 / (M ^ 2 - 1)) * (TIEMPO_MULTIPLICADOR / 0.808)
        End If

        '-------PARA ULTRA INVERSA---------------------------------
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "ULTRA INVERSA" _
         AndAlso CheckBox2.Checked = True Then
            'CALCULAR ULTRA INVERSA EN IEC SCHNEIDER
            '!T =((315.2/(!F305^2.5-1))*!F302
            '!D =!T
            Y2T = (315.2 / (M ^ 2.5 - 1)) * TIEMPO_MULTIPLICADOR
        End If

        '--------AQUI CALCULAR SCHNEIDER-----------------------------
        '---------PARA CURVAS IAC------------------------------

        '-----------PARA IAC INVERSA IAC SC ----------------------
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "INVERSA" _
        AndAlso CheckBox2.Checked = True Then
            'CALCULAR INVERSA EN IAC SCHNEIDER
            '!T =((0.863/(!F305-0.8))+(-0.418/(!F305-0.8)^2)+(0.195/(!F305-0.8)^3)+0.208)*(!F302/0,297)
            '!D =!T
            Y2T = ((0.863 / (M - 0.8)) + ((-0.418 / (M - 0.8) ^ 2)) + (0.195 / (M - 0.8) ^ 3) + 0.208) * (TIEMPO_MULTIPLICADOR / 0.297)
        End If

        '-----------PARA MUY INVERSA EN IAC SC-----------------------
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "MUY INVERSA" _
         AndAlso CheckBox2.Checked = True Then
            'CALCULAR MUY INVERSA EN IAC SCHNEIDER
            '!T =((0.795/(!F305-0.1))+(-1.288/(!F305-0.1)^2)+(7.958/(!F305-0.1)^3)+0.090)*(!F302/0,165)
            '!D =!T
            Y2T = ((((0.795 / (M - 0.1)) + (-1.288 / (M - 0.1) ^ 2)) + (7.958 / (M - 0.1) ^ 3)) + 0.09) * (TIEMPO_MULTIPLICADOR / 0.165)
        End If

        '-------PARA EXTREMADAMENTE INVERSA EN IAC SC---------------------------------
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" _
         AndAlso CheckBox2.Checked = True Then
            'CALCULAR EXTREMADAMENTE INVERSA EN IAC SCHNEIDER
            '!T =((0.638/(!F305-0.62))+(1.787/(!F305-0.62)^2)+(0.246/(!F305-0.62)^3)+0.004)*(!F302/0,092)
            '!D =!T
            Y2T = ((0.638 / (M - 0.62)) + (1.787 / ((M - 0.62) ^ 2)) + (0.246 / (M - 0.62) ^ 3) + 0.004) * (TIEMPO_MULTIPLICADOR / 0.092)
        End If

        'FIN CALCULOS PARA SCHNEIDER

        'PARA CALCULOS SEL
        '----------------PARA U1-MODERADAMENTE INVERSA US-------------
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U1-MODERAD. INVERSA" _
           AndAlso CheckBox2.Checked = True Then
            'CALCULAR U1-MODERADAMENTE INVERSA EN CURVAS US 
            Y2T = (0.0104 / (M ^ 0.02 - 1) + 0.0226) * TIEMPO_MULTIPLICADOR
        End If

        '----------------PARA U2-INVERSA US-------------
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U2-INVERSA" _
           AndAlso CheckBox2.Checked = True Then
            'CALCULAR U2-INVERSA EN CURVAS US 
            Y2T = (5.95 / ((M ^ 2) - 1) + 0.18) * TIEMPO_MULTIPLICADOR
        End If

        '----------------PARA U3-MUY INVERSA US-------------
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U3-MUY INVERSA" _
           AndAlso CheckBox2.Checked = True Then
            'CALCULAR U3-MUY INVERSA EN CURVAS US 
            Y2T = (3.88 / (M ^ 2 - 1) + 0.0963) * TIEMPO_MULTIPLICADOR
        End If

        '----------------PARA U4-EXTREM. INVERSA US-------------
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U4-EXTREM. INVERSA" _
           AndAlso CheckBox2.Checked = True Then
            'CALCULAR U4-EXTREM. INVERSA EN CURVAS US 
            Y2T = (5.67 / (M ^ 2 - 1) + 0.0352) * TIEMPO_MULTIPLICADOR
        End If
        '----------------PARA U5-CORTO TIEMPO INVERSA US-------------
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U5-CORTO TIEMPO INVERSA" _
           AndAlso CheckBox2.Checked = True Then
            'CALCULAR U5-CORTO TIEMPO INVERSA EN CURVAS US 
            Y2T = (0.00342 / (M ^ 0.02 - 1) + 0.00262) * TIEMPO_MULTIPLICADOR
        End If
        '----------------PARA C1-ESTANDARD INVERSA IEC-------------
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C1-ESTANDARD INVERSA" _
           AndAlso CheckBox2.Checked = True Then
            'CALCULAR C1-ESTANDARD INVERSA EN CURVAS IEC 
            Y2T = (0.14 / (M ^ 0.02 - 1)) * TIEMPO_MULTIPLICADOR
        End If
        '--------PARA C2-MUY INVERSA IEC-------------
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C2-MUY INVERSA" _
           AndAlso CheckBox2.Checked = True Then
            'CALCULAR C2-MY INVERSA EN CURVAS IEC 
            Y2T = (13.5 / (M - 1)) * TIEMPO_MULTIPLICADOR
        End If

        '------PARA C3-EXTREM. INVERSA IEC CURVA--------------------
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C3-EXTREM. INVERSA" _
           AndAlso CheckBox2.Checked = True Then
            'CALCULAR C3-EXTREM. INVERSA EN CURVAS IEC 
            Y2T = (80.0 / (M ^ 2 - 1)) * TIEMPO_MULTIPLICADOR
        End If

        '-----PARA C4-LARGO TIEMPO INVERSA IEC CURVA----------
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C4-LARGO TIEMPO INVERSA" _
           AndAlso CheckBox2.Checked = True Then
            'CALCULAR C4-LARGO TIEMPO INVERSA EN CURVAS IEC 
            Y2T = (120.0 / (M ^ 1 - 1)) * TIEMPO_MULTIPLICADOR
        End If

        '------PARA C5-CORTO TIEMPO INVERSA IEC CURVA------------------
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C5-CORTO TIEMPO INVERSA" _
           AndAlso CheckBox2.Checked = True Then
            'CALCULAR C5-CORTO TIEMPO INVERSA EN CURVAS IEC 
            Y2T = (0.05 / (M ^ 0.04 - 1)) * TIEMPO_MULTIPLICADOR
        End If

        'FIN CURVAS SEL

        'PARA ABB NOMENCLATURA
        '---------PARA EXTREMADAMENTE INVERSA EN ANSI ABB---------------
        'Multiplicar el Time Multiplier(T) por ese factor (14*K-5)/9
        'Correción del Time Multiplier(T) según la constante K
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" _
           AndAlso CheckBox2.Checked = True Then
            'CALCULAR EXTREMADAMENTE INVERSA ANSI ABB 
            Y2T = (((6.407 / (M ^ 2 - 1) + 0.025)) * (((14 * TIEMPO_MULTIPLICADOR - 5) / 9)))

        End If

        '---------PARA MUY INVERSA EN ANSI ABB---------------
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" _
        AndAlso CheckBox2.Checked = True Then
            'CALCULAR MUY INVERSA ANSI ABB 
            Y2T = ((2.855 / (M ^ 2 - 1) + 0.0712)) * (((14 * TIEMPO_MULTIPLICADOR - 5) / 9))
        End If

        '-----------PARA INVERSA ANSI ABB ------------
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA" _
        AndAlso CheckBox2.Checked = True Then
            'CALCULAR INVERSA ANSI ABB 
            Y2T = ((0.0086 / (M ^ 0.02 - 1) + 0.0185)) * (((14 * TIEMPO_MULTIPLICADOR - 5) / 9))
        End If

        '------PARA CORTO TIEMPO INVERSA ANSI ABB--------------
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO INVERSA" _
        AndAlso CheckBox2.Checked = True Then
            'CALCULAR CORTO TIEMPO INVERSA ANSI ABB 
            Y2T = ((0.00172 / (M ^ 0.02 - 1) + 0.0037)) * (((14 * TIEMPO_MULTIPLICADOR - 5) / 9))
        End If

        '------PARA CORTO TIEMPO EXTREM INVERSA ANSI ABB--------------
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO EXTREM INVERSA" _
        AndAlso CheckBox2.Checked = True Then
            'CALCULAR CORTO TIEMPO EXTREM INVERSA ANSI ABB 
            Y2T = ((1.281 / (M ^ 2 - 1) + 0.005)) * (((14 * TIEMPO_MULTIPLICADOR - 5) / 9))
        End If

        '------PARA LARGO TIEMPO MUY INVERSA ANSI ABB------------
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO MUY INVERSA" _
        AndAlso CheckBox2.Checked = True Then
            'CALCULAR LARGO TIEMPO MUY INVERSA ANSI ABB 
            Y2T = ((28.55 / (M ^ 2 - 1) + 0.712)) * (((14 * TIEMPO_MULTIPLICADOR - 5) / 9))
        End If

        '------PARA LARGO TIEMPO EXTREM INVERSA ANSI ABB------------
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO EXTREM INVERSA" _
        AndAlso CheckBox2.Checked = True Then
            'CALCULAR LARGO TIEMPO EXTREM INVERSA ANSI ABB 
            Y2T = ((64.07 / (M ^ 2 - 1) + 0.25)) * (((14 * TIEMPO_MULTIPLICADOR - 5) / 9))
        End If

        '------PARA LARGO TIEMPO INVERSA ANSI ABB---------------
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO INVERSA" _
        AndAlso CheckBox2.Checked = True Then
            'CALCULAR LARGO TIEMPO INVERSA ANSI ABB 
            Y2T = ((0.086 / (M ^ 0.02 - 1) + 0.185)) * (((14 * TIEMPO_MULTIPLICADOR - 5) / 9))
        End If

        '-------PARA EXTREMADAMENTE INVERSA EN IEC ABB---------------
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" _
        AndAlso CheckBox2.Checked = True Then
            'CALCULAR EXTREMADAMENTE INVERSA IEC ABB 
            Y2T = (80.0 / (M ^ 2 - 1)) * TIEMPO_MULTIPLICADOR
        End If

        '------PARA MUY INVERSA EN IEC ABB---------------
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA" _
        AndAlso CheckBox2.Checked = True Then
            'CALCULAR MUY INVERSA IEC ABB 
            Y2T = (13.5 / (M - 1)) * TIEMPO_MULTIPLICADOR
        End If

        '----------PARA INVERSA IEC ABB---------------------------------
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA" _
        AndAlso CheckBox2.Checked = True Then
            'CALCULAR IEC ABB 
            Y2T = (0.14 / (M ^ 0.02 - 1)) * TIEMPO_MULTIPLICADOR
        End If

        '----------PARA LARGO TIEMPO INVERSA IEC ABB---------------------------------
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "LARGO TIEMPO INVERSA" _
        AndAlso CheckBox2.Checked = True Then
            'CALCULAR LARGO TIEMPO INVERSA IEC ABB 
            Y2T = (120.0 / (M ^ 1 - 1)) * TIEMPO_MULTIPLICADOR
        End If



        'FIN CURVAS ABB

        'INICIO MULTILIN
        '------PARA EXTREMADAMENTE INVERSA EN ANSI MULTILIN---------------
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" _
        AndAlso CheckBox2.Checked = True Then
            'CALCULAR EXTREMADAMENTE INVERSA EN ANSI MULTILIN
            Y2T = (((0.2294 / (M - 0.5)) + (3.0094 / (M - 0.5) ^ 2) + (0.7222 / (M - 0.5) ^ 3) + 0.0399)) * TIEMPO_MULTIPLICADOR
        End If

        '-------PARA MUY INVERSA EN ANSI MULTILIN---------------
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" _
        AndAlso CheckBox2.Checked = True Then
            'CALCULAR MUY INVERSA EN ANSI MULTILIN
            Y2T = (((0.7989 / (M - 0.34)) + ((-0.284 / (M - 0.34) ^ 2)) + (4.0505 / (M - 0.34) ^ 3) + 0.0615)) * TIEMPO_MULTIPLICADOR
        End If

        '-----------PARA NORMAL INVERSA EN ANSI MULTILIN----------------------
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" _
        AndAlso CheckBox2.Checked = True Then
            'CALCULAR NORMAL INVERSA EN ANSI MULTILIN
            Y2T = ((((2.2614 / (M - 0.3)) + ((-4.1899 / (M - 0.3) ^ 2)) + (9.1272 / (M - 0.3) ^ 3) + 0.0274)) * TIEMPO_MULTIPLICADOR)
        End If

        '-----------PARA MODERADAMENTE INVERSA EN ANSI MULTILIN-----------
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" _
        AndAlso CheckBox2.Checked = True Then
            'CALCULAR MODERADAMENTE INVERSA EN ANSI MULTILIN
            Y2T = (((0.6791 / (M - 0.8)) + ((-0.08 / (M - 0.8) ^ 2)) + (0.1271 / (M - 0.8) ^ 3) + 0.1735)) * TIEMPO_MULTIPLICADOR
        End If

        '-------PARA CURVA A IEC MULTILIN---------------------------------
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA A" _
        AndAlso CheckBox2.Checked = True Then
            'CALCULAR CURVA A IEC MULTILIN 
            Y2T = (0.14 / (M ^ 0.02 - 1)) * TIEMPO_MULTIPLICADOR
        End If

        '-------PARA CURVA B IEC MULTILIN---------------------------------
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA B" _
        AndAlso CheckBox2.Checked = True Then
            'CALCULAR CURVA B IEC MULTILIN 
            Y2T = (13.5 / (M - 1)) * TIEMPO_MULTIPLICADOR
        End If

        '-------PARA CURVA C IEC MULTILIN---------------------------------
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA C" _
        AndAlso CheckBox2.Checked = True Then
            'CALCULAR CURVA C IEC MULTILIN 
            Y2T = (80.0 / (M ^ 2 - 1)) * TIEMPO_MULTIPLICADOR
        End If

        '-----PARA CORTO TIEMPO INVERSA IEC MULTILIN---------------------------------
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" _
        AndAlso CheckBox2.Checked = True Then
            'CALCULAR CORTO TIEMPO INVERSA IEC MULTILIN 
            Y2T = (0.05 / (M ^ 0.04 - 1)) * TIEMPO_MULTIPLICADOR
        End If

        '---AQUI SE ENCUENTRA DIFERENCIA DEL PUNTO 2 OFRECIDO Y EL Y2T CALCULADO
        '!F310 =(!M138-!F309)/!M138 *100
        '!F311 =si(!F310 > !T83;"NO CUMPLE PUNTO 2";si(!F310 < -!T83;"NO CUMPLE PUNTO 2";"SI CUMPLE PUNTO 2"))
        'GRAFICANDO PUNTO 2

        Dim ITEM2 As New ListViewItem(Label25.Text)

        '='=======MODIFICADO NUEVA=========
        ITEM2.SubItems.Add(CStr(I2))
        ' Sub-items map to ListView columns by position. The order of these Adds therefore has to
        ' match the column order of the target list: label, I, measured T, curve T, tolerance,
        ' difference, scaled current, verdict.
        ITEM2.SubItems.Add(CStr(T2))
        ' Y2T is a field, not a local. When CheckBox2 is unchecked or no curve block matches, it
        ' stays at the 0 set above. At M = 1 the (M^n - 1)
        ' terms are zero, and Single division gives infinity rather than an exception.
        ITEM2.SubItems.Add(Y2T)
        ' The Single and Integer arguments here become strings through implicit conversion, using
        ' current-culture formatting.
        ITEM2.SubItems.Add(_tolerance)

        ' Percent error relative to the measured time, positive when the measured time is longer.
        ' The zero check on T2 above keeps this from dividing by zero. Example: T2 = 0.45, Y2T =
        ' 0.428 gives (0.022 / 0.45) * 100, about 4.9.
        DIFF_PTO2 = ((T2 - Y2T) / T2) * 100

        ITEM2.SubItems.Add(DIFF_PTO2)
        ' I2 scaled by RELACION_TC. With I2 = 10 and RELACION_TC = 120 this column shows 1200.
        ITEM2.SubItems.Add(I2 * RELACION_TC) 'AGREGUE COLUMNA2

        ' The band is inclusive: a difference of exactly plus or minus _tolerance takes the Else
        ' branch. With _tolerance = 5, the 4.9 from the example above passes.
        If DIFF_PTO2 > _tolerance Or DIFF_PTO2 < -_tolerance Then
            ' NOP marks a point outside the tolerance band.
            ITEM2.SubItems.Add(NOP)
        Else
            ' _squareRootSymbol marks a point inside the band.
            ITEM2.SubItems.Add(_squareRootSymbol)
        End If

        ' Each call appends a row. Running the calculation again for the same point adds a second
        ' row rather than replacing the first.
        Form8_PUNTOS.ListView1.Items.Add(ITEM2)

    End Sub

End Class
