Imports System.Drawing.Printing

''' <summary>
''' Test report. Form1.ToolStripButton5 fills ListView1 with one row per checked test point and
''' shows this form; the user types the installation, device and test equipment data and notes,
''' then prints one page. Label26-Label28 and Label30-Label38 are not shown on screen: they hold
''' the printed headings, which Form1.English.vb and Form1.Spanish.vb translate.
''' </summary>
Public Class Form8_PUNTOS

    Private Sub Form8_PUNTOS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The test date and time start at today and now; the user may change them.
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Now
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        ListView1.Items.Clear()
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click

        PrintDialog1.Document = PrintDocument1
        PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
        PrintDialog1.AllowSomePages = True

        If (PrintDialog1.ShowDialog = DialogResult.OK) Then
            ' Copy the dialog's choices back so Print uses the selected printer.
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.Print()
        End If

    End Sub

    '****************************IMPRIMIR***********************
    ''' <summary>
    ''' One page in hundredths of an inch: header, title, the three data groups, the relay
    ''' settings beside Form1's chart, the results table, the notes and the foot.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' The page is drawn on a bitmap at three times the size and then copied onto the printer
        ' page: on Mono's printer Graphics, text drawn directly comes out misplaced and too large,
        ' and text drawn in a rectangle not at all. At 100 dpi a font's points convert to the
        ' same hundredths of an inch as on the printer.
        Dim Pagina As New Bitmap(e.PageBounds.Width * 3, e.PageBounds.Height * 3)
        Pagina.SetResolution(100, 100)
        Dim g As Graphics = Graphics.FromImage(Pagina)
        g.Clear(Color.White)
        g.ScaleTransform(3, 3)

        Dim pn As New Pen(Color.Black, 1)
        Dim pn2 As New Pen(Color.Gray, 1)
        Dim Negrita As New Font("arial", 9, FontStyle.Bold)
        Dim Seccion As New Font("arial", 10, FontStyle.Bold)
        Dim Normal As New Font("arial", 8)
        Dim F As Date = Today
        Dim Hora As Date = TimeOfDay
        Dim x As Integer
        Dim y As Integer

        '------------------------------ Logo------------------------------------------------------
        g.DrawImage(My.Resources.Resources.Logo, 20, 20, 50, 50)
        g.DrawString("Relay Tripping Curves-PRO  ", New Font("Comic Sans MS", 12, FontStyle.Bold), Brushes.Black, 70, 30)
        '------------------------------ Fecha y Hora --------------------------------------------
        g.DrawString(Label26.Text, New Font("arial", 10, FontStyle.Bold), Brushes.Black, 500, 50)
        g.DrawString(F, New Font("arial", 10), Brushes.Black, 550, 50)
        g.DrawString(Label27.Text, New Font("arial", 10, FontStyle.Bold), Brushes.Black, 650, 50)
        g.DrawString(Hora, New Font("arial", 10), Brushes.Black, 690, 50)
        g.DrawLine(pn, 0, 80, 1000, 80)

        '------------------------------ Título y fecha de la prueba ------------------------------
        Dim Grande As New Font("arial", 14, FontStyle.Bold)
        g.DrawString(Label20.Text, Grande, Brushes.Navy, (e.PageBounds.Width - g.MeasureString(Label20.Text, Grande).Width) / 2, 90)
        ' Label25 and Label24 carry leading spaces in English to align them on screen.
        g.DrawString(Label25.Text.Trim, Negrita, Brushes.Black, 20, 125)
        g.DrawString(DateTimePicker1.Value.ToShortDateString, Negrita, Brushes.DarkBlue, 160, 125)
        g.DrawString(Label24.Text.Trim, Negrita, Brushes.Black, 300, 125)
        g.DrawString(DateTimePicker2.Value.ToShortTimeString, Negrita, Brushes.DarkBlue, 440, 125)

        '------------------------------ Datos de los tres grupos ----------------------------------
        ' Side by side, each label followed by what was typed beside it; a long entry is cut at
        ' the column's width.
        Dim Encabezados As Label() = {Label2, Label13, Label22}
        Dim Etiquetas As Label()() = {New Label() {Label3, Label6, Label4, Label5},
                                      New Label() {Label12, Label10, Label11, Label9, Label14},
                                      New Label() {Label21, Label18, Label16}}
        Dim Campos As TextBox()() = {New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4},
                                     New TextBox() {TextBox5, TextBox6, TextBox7, TextBox8, TextBox9},
                                     New TextBox() {TextBox10, TextBox11, TextBox12}}
        For n As Integer = 0 To 2
            x = 20 + n * 270
            g.DrawString(Encabezados(n).Text, Negrita, Brushes.Maroon, x, 155)
            For i As Integer = 0 To Etiquetas(n).Length - 1
                y = 177 + i * 18
                g.DrawString(Etiquetas(n)(i).Text, New Font("arial", 8, FontStyle.Bold), Brushes.Black, x, y)
                g.DrawString(Campos(n)(i).Text, Normal, Brushes.DarkBlue, New RectangleF(x + 105, y, 155, 15))
            Next
        Next
        g.DrawLine(pn, 0, 270, 1000, 270)

        '------------------------------ Datos del ajuste -----------------------------------------
        g.DrawString(Label28.Text, Seccion, Brushes.Maroon, 20, 280)
        g.DrawString(Form1.Label40.Text, Negrita, Brushes.Black, 20, 305)
        g.DrawString(Form1.TextBox19.Text, Negrita, Brushes.DarkBlue, 120, 305)
        g.DrawString(Form1.Label6.Text, Negrita, Brushes.Black, 20, 325)
        g.DrawString(Form1.ComboBox1.Text, Negrita, Brushes.DarkBlue, 120, 325)
        g.DrawString(Form1.Label7.Text, Negrita, Brushes.Black, 20, 345)
        g.DrawString(Form1.ComboBox2.Text, New Font("arial", 8, FontStyle.Bold), Brushes.DarkBlue, 120, 345)
        g.DrawString("Ip:", Negrita, Brushes.Black, 20, 370)
        g.DrawString(Form1.TextBox1.Text & " Amp", Negrita, Brushes.DarkBlue, 120, 370)
        g.DrawString("TD:", Negrita, Brushes.Black, 20, 390)
        g.DrawString(Form1.TextBox2.Text & " " & Form1.Label9.Text, Negrita, Brushes.DarkBlue, 120, 390)
        g.DrawString("I>:", Negrita, Brushes.Black, 20, 415)
        g.DrawString(Form1.TextBox3.Text & " Amp", Negrita, Brushes.DarkBlue, 120, 415)
        g.DrawString("TI>:", Negrita, Brushes.Black, 20, 435)
        g.DrawString(Form1.TextBox4.Text & " " & Form1.Label9.Text, Negrita, Brushes.DarkBlue, 120, 435)
        g.DrawString(Form1.Label14.Text & ":", Negrita, Brushes.Black, 20, 460)
        g.DrawString(Form1.TextBox7.Text & " / " & Form1.TextBox8.Text, Negrita, Brushes.DarkBlue, 120, 460)

        ' ------------------------------ Dibujar la curva------------------------------------------
        Form1.Chart1.Printing.PrintPaint(g, New Rectangle(300, 280, 500, 330))

        '------------------------------ Tabla de resultados --------------------------------------
        g.DrawString(Label38.Text, Seccion, Brushes.Maroon, 20, 625)
        Dim Columnas As Integer() = {20, 90, 170, 265, 390, 450, 550, 650}
        Dim Titulos As Label() = {Label30, Label31, Label32, Label33, Label34, Label35, Label36, Label37}
        For c As Integer = 0 To 7
            g.DrawString(Titulos(c).Text, New Font("arial", 8, FontStyle.Bold), Brushes.Black, Columnas(c), 650)
        Next
        g.DrawLine(pn, 20, 666, 730, 666)

        ' Every row goes on this one page; Form1 adds at most one row per test point.
        y = 670
        For Each item As ListViewItem In ListView1.Items
            For c As Integer = 0 To Math.Min(7, item.SubItems.Count - 1)
                g.DrawString(item.SubItems(c).Text, Normal, Brushes.DarkBlue, Columnas(c), y)
            Next
            g.DrawLine(pn2, 20, y + 16, 730, y + 16)
            y = y + 18
        Next

        '------------------------------ Notas ----------------------------------------------------
        y = y + 15
        g.DrawString(Label1.Text, Seccion, Brushes.Maroon, 20, y)
        g.DrawString(TextBox13.Text, New Font("arial", 9), Brushes.Black, New RectangleF(20, y + 20, 790, 1025 - y - 20))

        '------------------------------ Pie de página --------------------------------------------
        g.DrawLine(pn2, 20, 1035, 810, 1035)
        g.DrawImage(PictureBox8.Image, 600, 1040, 60, 25)
        g.DrawString(Label50.Text, New Font("arial", 7, FontStyle.Bold), Brushes.Black, 660, 1045)

        e.Graphics.DrawImage(Pagina, New Rectangle(0, 0, e.PageBounds.Width, e.PageBounds.Height))
        g.Dispose()
        Pagina.Dispose()

    End Sub

End Class
