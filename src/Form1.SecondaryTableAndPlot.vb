Option Compare Text

Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the result list with one row per whole ampere from the pickup current up to the upper
    ''' limit. Each row holds the primary current, the trip time in seconds for the chosen curve,
    ''' and the secondary current.
    ''' </summary>
    Private Sub CALCULOS_NUMERICOS_SECUNDARIOS()
        Dim PU As Single
        ' Val reads the leading number with a period as the decimal point, whatever the culture,
        ' and gives 0 for blank or non-numeric text.
        PU = Val(TextBox1.Text)
        Dim PS As Single
        PS = Val(TextBox3.Text)
        Dim limite_inferior_PU As Single
        limite_inferior_PU = PU
        Dim limite_superior_PU As Single
        limite_superior_PU = PS
        Dim DT As Single
        DT = Val(TextBox2.Text)
        Dim AB As Single
        AB = Val(TextBox4.Text)
        Dim ELEVADO As Single
        Dim Corriente_base As Single
        Dim ELEVADO_TERMINO_USUARIO As Single
        Dim PASOS_AFECTIVOS As Single
        Dim TIEMPO_DEFINIDO As Single
        TIEMPO_DEFINIDO = Val(TextBox7.Text)
        PASOS_AFECTIVOS = Val(TextBox8.Text)
        ' Columns are cleared as well as rows, so repeated runs do not stack extra headers.
        Form4_RESULT_NUM.ListView1.Items.Clear()
        Form4_RESULT_NUM.ListView1.Columns.Clear()
        Form4_RESULT_NUM.ListView1.Columns.Add("Amp P", 50, HorizontalAlignment.Center)
        Form4_RESULT_NUM.ListView1.Columns.Add("T en Seg", 125, HorizontalAlignment.Center)
        Form4_RESULT_NUM.ListView1.Columns.Add("Amp S", 100, HorizontalAlignment.Center)
        ' X steps by 1 and starts at the pickup current, so the first row has ELEVADO = 1. Curves
        ' that divide by ELEVADO^n − 1 give an infinite time there, because floating-point
        ' division by zero does not throw. If the upper limit is below the pickup, or the pickup
        ' is blank or zero, only the headers remain.
        If PU = 0 Then Exit Sub
        For X = limite_inferior_PU To limite_superior_PU
            ' This is the ratio applied to X for the "Amp S" column: 5 / 400 with X = 200 gives
            ' 2.5. It does not depend on X, and a zero divisor gives infinity or NaN in every row.
            ELEVADO_TERMINO_USUARIO = TIEMPO_DEFINIDO / PASOS_AFECTIVOS
            ' Multiple of pickup: X = 300 with PU = 100 gives 3.
            ELEVADO = X / PU

            ' The blocks are independent Ifs, so if more than one matched, the last assignment
            ' would win. If none matches, Corriente_base keeps the previous row's value, or 0 on
            ' the first row. The same standard and curve texts recur under several manufacturers,
            ' so the flag is what separates them. Option Compare Text makes these comparisons
            ' case-insensitive.
            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" Then
                Corriente_base = ((8.9341 / ((ELEVADO ^ 2.0938) - 1)) + 0.17966) * DT
            End If

            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA CORTA" Then
                Corriente_base = ((0.2663 / ((ELEVADO ^ 1.2969) - 1)) + 0.03393) * DT
            End If

            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA LARGA" Then
                Corriente_base = ((5.6143 / (ELEVADO - 1)) + 2.18592) * DT
            End If

            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" Then
                Corriente_base = ((0.0103 / ((ELEVADO ^ 0.02) - 1)) + 0.0228) * DT
            End If

            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
                Corriente_base = ((3.922 / ((ELEVADO ^ 2) - 1)) + 0.0982) * DT
            End If

            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                Corriente_base = ((5.64 / ((ELEVADO ^ 2) - 1)) + 0.02434) * DT
            End If

            If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA DEFINIDA" Then
                Corriente_base = ((0.4797 / ((ELEVADO ^ 1.5625) - 1)) + 0.21359) * DT
            End If

            If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "NORMAL INVERSA" Then
                ' ELEVADO = 2 gives 0.14 / (2^0.02 − 1) ≈ 10.03, so DT = 0.1 lists about 1.0 s.
                Corriente_base = (0.14 / ((ELEVADO ^ 0.02) - 1)) * DT
            End If

            If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" Then
                Corriente_base = (13.5 / ((ELEVADO ^ 1) - 1)) * DT
            End If

            If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                Corriente_base = (80 / ((ELEVADO ^ 2) - 1)) * DT
            End If

            If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA" Then
                Corriente_base = (120 / ((ELEVADO ^ 1) - 1)) * DT
            End If


            ' Each Schneider divisor is, to about two figures, the curve's own time at ELEVADO =
            ' 10. For example, (3.922 / 99) + 0.098 ≈ 0.138 and 0.14 / (10^0.02 − 1) ≈ 2.97. So DT
            ' here is the trip time in seconds at ten times pickup.
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "INVERSA MODERADA" Then
                Corriente_base = ((0.01 / ((ELEVADO ^ 0.02) - 1)) + 0.023) * (DT / 0.241)
            End If

            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "MUY INVERSA" Then
                Corriente_base = ((3.922 / ((ELEVADO ^ 2) - 1)) + 0.098) * (DT / 0.138)
            End If

            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                Corriente_base = ((5.64 / ((ELEVADO ^ 2) - 1)) + 0.0243) * (DT / 0.081)
            End If

            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA/A" Then
                Corriente_base = (0.14 / ((ELEVADO ^ 0.02) - 1)) * (DT / 2.97)
            End If

            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA/B" Then
                Corriente_base = (13.5 / (ELEVADO - 1)) * (DT / 1.5)
            End If

            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA/B" Then
                Corriente_base = (120 / (ELEVADO - 1)) * (DT / 13.33)
            End If

            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA/C" Then
                Corriente_base = ((80 / ((ELEVADO ^ 2) - 1))) * (DT / 0.808)
            End If

            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "ULTRA INVERSA" Then
                ' 315.2 / (10^2.5 − 1) is 1, so this curve already equals DT at ten times pickup
                ' and needs no divisor.
                Corriente_base = (315.2 / ((ELEVADO ^ 2.5) - 1)) * DT
            End If

            ' These IAC forms subtract 0.8, 0.1 or 0.62 from ELEVADO instead of subtracting 1 from
            ' a power of it, so they stay finite at the first row where ELEVADO = 1.
            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "INVERSA" Then
                Corriente_base = ((0.863 / (ELEVADO - 0.8)) + (-0.418 / ((ELEVADO - 0.8) ^ 2)) + (0.195 / ((ELEVADO - 0.8) ^ 3)) + 0.208) * (DT / 0.297)
            End If

            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "MUY INVERSA" Then
                Corriente_base = ((0.795 / (ELEVADO - 0.1)) + (-1.288 / ((ELEVADO - 0.1) ^ 2)) + (7.958 / ((ELEVADO - 0.1) ^ 3)) + 0.09) * (DT / 0.165)
            End If

            If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                Corriente_base = ((0.638 / (ELEVADO - 0.62)) + (1.787 / ((ELEVADO - 0.62) ^ 2)) + (0.246 / ((ELEVADO - 0.62) ^ 3)) + 0.004) * (DT / 0.092)
            End If

            If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U1-MODERAD. INVERSA" Then
                Corriente_base = ((0.0104 / ((ELEVADO ^ 0.02) - 1)) + 0.0226) * DT
            End If

            If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U2-INVERSA" Then
                Corriente_base = ((5.95 / ((ELEVADO ^ 2) - 1)) + 0.18) * DT
            End If

            If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U3-MUY INVERSA" Then
                Corriente_base = ((3.88 / ((ELEVADO ^ 2) - 1)) + 0.0963) * DT
            End If

            If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U4-EXTREM. INVERSA" Then
                Corriente_base = ((5.67 / ((ELEVADO ^ 2) - 1)) + 0.0352) * DT
            End If

            If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U5-CORTO TIEMPO INVERSA" Then
                Corriente_base = ((0.00342 / ((ELEVADO ^ 0.02) - 1)) + 0.00262) * DT
            End If

            If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C1-ESTANDARD INVERSA" Then
                Corriente_base = (0.14 / ((ELEVADO ^ 0.02) - 1)) * DT
            End If

            If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C2-MUY INVERSA" Then
                Corriente_base = (13.5 / (ELEVADO - 1)) * DT
            End If

            If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C3-EXTREM. INVERSA" Then
                Corriente_base = (80 / ((ELEVADO ^ 2) - 1)) * DT
            End If

            If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C4-LARGO TIEMPO INVERSA" Then
                Corriente_base = (120 / ((ELEVADO ^ 1) - 1)) * DT
            End If

            If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C5-CORTO TIEMPO INVERSA" Then
                Corriente_base = (0.05 / ((ELEVADO ^ 0.04) - 1)) * DT
            End If



            ' The dial factor ((14 × DT) − 5) / 9 is 1 at DT = 1 and 15 at DT = 10. It is zero at
            ' DT = 5/14 ≈ 0.357 and negative below that, which gives negative times.
            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                Corriente_base = ((6.407 / ((ELEVADO ^ 2) - 1)) + 0.025) * (((14 * DT) - 5) / 9)
            End If

            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
                Corriente_base = ((2.855 / ((ELEVADO ^ 2) - 1)) + 0.0712) * (((14 * DT) - 5) / 9)
            End If

            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA" Then
                Corriente_base = ((0.0086 / ((ELEVADO ^ 0.02) - 1)) + 0.0185) * (((14 * DT) - 5) / 9)
            End If

            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO INVERSA" Then
                Corriente_base = ((0.00172 / ((ELEVADO ^ 0.02) - 1)) + 0.0037) * (((14 * DT) - 5) / 9)
            End If

            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO EXTREM INVERSA" Then
                Corriente_base = ((1.281 / ((ELEVADO ^ 2) - 1)) + 0.005) * (((14 * DT) - 5) / 9)
            End If

            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO MUY INVERSA" Then
                Corriente_base = ((28.55 / ((ELEVADO ^ 2) - 1)) + 0.712) * (((14 * DT) - 5) / 9)
            End If

            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO EXTREM INVERSA" Then
                Corriente_base = ((64.07 / ((ELEVADO ^ 2) - 1)) + 0.25) * (((14 * DT) - 5) / 9)
            End If

            If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO INVERSA" Then
                Corriente_base = ((0.086 / ((ELEVADO ^ 0.02) - 1)) + 0.185) * (((14 * DT) - 5) / 9)
            End If

            If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                Corriente_base = (80 / ((ELEVADO ^ 2) - 1)) * DT
            End If

            If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA" Then
                Corriente_base = (13.5 / (ELEVADO - 1)) * DT
            End If

            If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA" Then
                Corriente_base = (0.14 / ((ELEVADO ^ 0.02) - 1)) * DT
            End If

            If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "LARGO TIEMPO INVERSA" Then
                Corriente_base = (120 / ((ELEVADO ^ 1) - 1)) * DT
            End If

            If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
                ' Like the IAC forms, these curves are offset by 0.5, 0.34, 0.3 or 0.8, so the row
                ' at ELEVADO = 1 is finite.
                Corriente_base = ((0.2294 / (ELEVADO - 0.5)) + (3.0094 / ((ELEVADO - 0.5) ^ 2)) + (0.7222 / ((ELEVADO - 0.5) ^ 3)) + 0.0399) * DT
            End If

            If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
                Corriente_base = ((0.7989 / (ELEVADO - 0.34)) + (-0.284 / ((ELEVADO - 0.34) ^ 2)) + (4.0505 / ((ELEVADO - 0.34) ^ 3)) + 0.0615) * DT
            End If

            If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" Then
                Corriente_base = ((2.2614 / (ELEVADO - 0.3)) + (-4.1899 / ((ELEVADO - 0.3) ^ 2)) + (9.1272 / ((ELEVADO - 0.3) ^ 3)) + 0.0274) * DT
            End If

            If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" Then
                Corriente_base = ((0.6791 / (ELEVADO - 0.8)) + (-0.08 / ((ELEVADO - 0.8) ^ 2)) + (0.1271 / ((ELEVADO - 0.8) ^ 3)) + 0.1735) * DT
            End If

            If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA A" Then
                Corriente_base = (0.14 / ((ELEVADO ^ 0.02) - 1)) * DT
            End If

            If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA B" Then
                Corriente_base = (13.5 / (ELEVADO - 1)) * DT
            End If

            If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA C" Then
                Corriente_base = (80 / ((ELEVADO ^ 2) - 1)) * DT
            End If

            If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" Then
                Corriente_base = (0.05 / ((ELEVADO ^ 0.04) - 1)) * DT
            End If

            Dim item As New ListViewItem(CStr(X))
            ' Corriente_base holds the trip time, which fills the "T en Seg" column.
            item.SubItems.Add(CStr(Corriente_base))
            item.SubItems.Add(CStr(ELEVADO_TERMINO_USUARIO * X))
            Form4_RESULT_NUM.ListView1.Items.Add(item)


        Next
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ' Only 1 to 20 passes the check below. Blank or non-numeric text reads as 0 and is
        ' rejected, and a value beyond the Integer range makes CInt throw.
        _seriesIndex = CInt(Val(TextBox21.Text))

        ' The checks run in this order and only the first failure is reported. Nothing is plotted
        ' unless all of them pass.
        If OPCION_SIEMENS = False And OPCION_SCHNEIDER = False And OPCION_SEL = False And OPCION_ABB = False And OPCION_MULTILIN = False Then
            ' "EN" selects English messages, and with Option Compare Text "en" matches too. Any
            ' other text gives Spanish.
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
            ConfGraph()
            GRAFICO_CURVAS_INVERSAS()
            ' Runs after the inverse plot, and only when the definite-time curve is selected.
            If ComboBox2.Text = "TIEMPO DEFINIDO" Then
                TIEMPO_DEFINIDO()
            End If

        End If
    End Sub

    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs)

    End Sub
End Class
