' Builds the numeric-results view and handles the chart's print and save commands. Both result
' commands run CALCULOS_NUMERICOS_PRIMARIOS and/or CALCULOS_NUMERICOS_SECUNDARIOS, depending on
' which menu items are checked. IMAGEN_ECUACION then loads an equation image into
' Form4_RESULT_NUM.PictureBox7, chosen from the OPCION_* flags and the two combo boxes, and only
' after that is the form shown. Option Compare Text makes every string comparison below
' case-insensitive, so a combo entry of "iec" still matches "IEC". The save command renders Chart1
' into a bitmap and writes it to a file the user picks.
Option Compare Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses the equation image by testing flag, ComboBox1 text and ComboBox2 text against a
    ''' fixed table of combinations. The tests are separate If blocks, not ElseIf, so every one is
    ''' evaluated on each call. If more than one OPCION_* flag is True and several rows match, the
    ''' last matching row wins. If no row matches, PictureBox7 is not cleared and keeps whatever
    ''' image it had before. Each row needs an exact, whole-string match, so a new combo entry needs
    ''' its own row here.
    ''' </summary>
    Private Sub IMAGEN_ECUACION()

        ' OPCION_SIEMENS rows: seven ANSI curves, then four IEC curves. The same curve text, such
        ' as "INVERSA CORTA", maps to a different image under each family in ComboBox1.
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SIEMENS_ANSI_NORM_INVERSA

        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA CORTA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SIEMENS_ANSI_INVERSA_CORTA_new

        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA LARGA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SIEMENS_ANSI_INVERSA_LARGA_new

        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SIEMENS_ANSI_MODERADA_INVERSA_new

        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SIEMENS_ANSI_MUY_INVERSA_new
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SIEMENS_ANSI_EXT_INVERSA_new
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA DEFINIDA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SIEMENS_ANSI_INVERSA_DEFINIDA_new
        End If
        ' Under IEC only these four curve names have an image. Any other ComboBox2 text with
        ' OPCION_SIEMENS leaves the previous picture in place.
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "NORMAL INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SIEMENS_IEC_NORM_INVERSA_new
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SIEMENS_IEC_INVERSA_CORTA_new
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SIEMENS_IEC_EXT_INVERSA_new
        End If
        If OPCION_SIEMENS = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SIEMENS_IEC_INVERSA_LARGA_new1
        End If

        ' OPCION_SCHNEIDER rows cover three families: IEEE, IEC and IAC. The IEC curve names carry
        ' a suffix such as "/A" or "/B", and that suffix must be present for the row to match.
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "INVERSA MODERADA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SCHNEIDER_IEEE_INVERSA_MODERADA
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "MUY INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SCHNEIDER_IEEE_MUY_INVERSA
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEEE" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SCHNEIDER_IEEE_EXTREMADAMENTE_INVERSA
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA/A" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SCHNEIDER_IEC_INVERSA_A
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA/B" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SCHNEIDER_IEC_MUY_INVERSA_B

        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA/C" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SCHNEIDER_IEC_EXTREMADAMENTE_INVERSA_C
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA LARGA/B" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SCHNEIDER_IEC_INVERSA_LARGA_B
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "ULTRA INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SCHNEIDER_IEC_ULTRA_INVERSA
        End If
        ' "MUY INVERSA" and "EXTREMADAMENTE INVERSA" also appear under IEEE above. ComboBox1 alone
        ' decides which image is loaded, e.g. "IAC" plus "MUY INVERSA" matches only this block's
        ' second row.
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SCHNEIDER_IAC_INVERSA1
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "MUY INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SCHNEIDER_IAC_MUY_INVERSA1
        End If
        If OPCION_SCHNEIDER = True And ComboBox1.Text = "IAC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SCHNEIDER_IAC_EXTREMADAMENTE_INVERSA1
        End If

        ' OPCION_SEL rows use the family text "Curvas US" or "IEC" and coded curve names. Example:
        ' OPCION_SEL True, ComboBox1 "IEC", ComboBox2 "C2-MUY INVERSA" fails every other row and
        ' matches only the C2 row, loading SEL_IEC_C2_MUY_INVERSA.
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U1-MODERAD. INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SEL_US_U1_MODERADA_INVERSA
        End If
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U2-INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SEL_US_U2_INVERSA
        End If
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U3-MUY INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SEL_US_U3_MUY_INVERSA
        End If
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U4-EXTREM. INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SEL_US_U4_EXTREMADAMENTE_INVERSA
        End If
        If OPCION_SEL = True And ComboBox1.Text = "Curvas US" And ComboBox2.Text = "U5-CORTO TIEMPO INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SEL_US_U5_CORTO_TIEMPO_INVERSA
        End If
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C1-ESTANDARD INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SEL_IEC_C1_ESTANDARD_INVERSA
        End If
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C2-MUY INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SEL_IEC_C2_MUY_INVERSA
        End If
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C3-EXTREM. INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SEL_IEC_C3_EXTREMADAMENTE_INVERSA
        End If
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C4-LARGO TIEMPO INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SEL_IEC_C4_LARGO_TIEMPO_INVERSA
        End If
        If OPCION_SEL = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "C5-CORTO TIEMPO INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.SEL_IEC_C5_CORTO_TIEMPO_INVERSA
        End If

        ' OPCION_ABB rows are compared as whole strings, so "LARGO TIEMPO INVERSA" and "LARGO
        ' TIEMPO MUY INVERSA" select different images and never both match.
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.ABB_ANSI_EXTREMADAMENTE_INVERSA
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.ABB_ANSI_MUY_INVERSA
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.ABB_ANSI_INVERSA
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.ABB_ANSI_CORTO_TIEMPO_INVERSA
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "CORTO TIEMPO EXTREM INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.ABB_ANSI_CORTO_TIEMPO_EXTREMDAMENTE_INVERSA
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO MUY INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.ABB_ANSI_LARGO_TIEMPO_MUY_INVERSA
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO EXTREM INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.ABB_ANSI_LARGO_TIEMPO_EXTREMDAMENTE_INVERSA
        End If
        If OPCION_ABB = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "LARGO TIEMPO INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.ABB_ANSI_LARGO_TIEMPO_INVERSA
        End If
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.ABB_IEC_EXTREMADAMENTE_INVERSA
        End If
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "MUY INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.ABB_IEC_MUY_INVERSA
        End If
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.ABB_IEC_INVERSA
        End If
        If OPCION_ABB = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "LARGO TIEMPO INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.ABB_IEC_LARGO_TIEMPO_INVERSA
        End If

        ' OPCION_MULTILIN IEC curves are named "CURVA A", "CURVA B" and "CURVA C", plus "INVERSA
        ' CORTA". This differs from the IEC names under the other flags.
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "EXTREMADAMENTE INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.MULTILIN_ANSI_EXTREMADAMENTE_INVERSA
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MUY INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.MULTILIN_ANSI_MUY_INVERSA
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "NORMAL INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.MULTILIN_ANSI_NORMAL_INVERSA
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "ANSI" And ComboBox2.Text = "MODERAD. INVERSA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.MULTILIN_ANSI_MODERADAMENTE_INVERSA
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA A" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.MULTILIN_IEC_CURVA_A
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA B" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.MULTILIN_IEC_CURVA_B
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "CURVA C" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.MULTILIN_IEC_CURVA_C
        End If
        If OPCION_MULTILIN = True And ComboBox1.Text = "IEC" And ComboBox2.Text = "INVERSA CORTA" Then
            Form4_RESULT_NUM.PictureBox7.Image = My.Resources.MULTILIN_IEC_INVERSA_CORTA
        End If

    End Sub

    ''' <summary>
    ''' Runs the calculations before IMAGEN_ECUACION and Show, so the results form opens with
    ''' current values and the matching image.
    ''' </summary>
    Private Sub ResultadoNúmericoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ResultadoNúmericoToolStripMenuItem.Click
        ' The two checks are independent. If both items are checked, the primary calculation runs
        ' first and then the secondary. If neither is checked, no calculation runs, but the image
        ' is still chosen and the form still shown.
        If ValoresPrimariosToolStripMenuItem.Checked = True Then
            CALCULOS_NUMERICOS_PRIMARIOS()
        End If
        If ValoresSecundariosToolStripMenuItem.Checked = True Then
            CALCULOS_NUMERICOS_SECUNDARIOS()

        End If

        ' Called on every request, so a change to a flag or combo box since the last showing is
        ' reflected before the form appears.
        IMAGEN_ECUACION()
        Form4_RESULT_NUM.Show()

    End Sub

    ''' <summary>
    ''' Toolbar counterpart of the menu command above, with the same steps in the same order; keep
    ''' the two matching if either changes.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click

        If ValoresPrimariosToolStripMenuItem.Checked = True Then
            CALCULOS_NUMERICOS_PRIMARIOS()
        End If
        If ValoresSecundariosToolStripMenuItem.Checked = True Then
            CALCULOS_NUMERICOS_SECUNDARIOS()

        End If

        IMAGEN_ECUACION()
        Form4_RESULT_NUM.Show()

    End Sub

    ''' <summary>
    ''' Passing True asks the chart's printing manager to show the print dialog before printing, so
    ''' the user can choose a printer or cancel.
    ''' </summary>
    Private Sub ToolStripButton12_Click(sender As Object, e As EventArgs) Handles ToolStripButton12.Click
        Chart1.Printing.Print(True)

    End Sub

    ''' <summary>
    ''' Shared by the toolbar button and the Salvar menu item. Cancelling the dialog leaves the
    ''' method before any bitmap is created.
    ''' </summary>
    Private Sub ToolStripButton14_Click(sender As Object, e As EventArgs) Handles ToolStripButton14.Click, SalvarToolStripMenuItem.Click
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim nombre As String
        ' The bitmap takes the chart's outer size in pixels. Example: a 640 by 480 chart gives a
        ' 640 by 480 image.
        Dim Grafica As New Bitmap(Chart1.Width, Chart1.Height)
        ' DrawToBitmap paints the control into the bitmap within the given rectangle, so the saved
        ' file holds the chart as currently drawn on screen.
        Chart1.DrawToBitmap(Grafica, Chart1.DisplayRectangle)
        nombre = SaveFileDialog1.FileName
        ' The file goes to the path chosen in the dialog. The bitmap is disposed right after
        ' saving to release its memory.
        Grafica.Save(nombre)
        Grafica.Dispose()
    End Sub

End Class
