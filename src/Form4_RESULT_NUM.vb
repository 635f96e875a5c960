' Prints a one-page report of trip-curve results, and the toolbar button starts it.
' ToolStripButton1_Click shows the print dialog and calls Print, which raises PrintPage. PrintPage
' draws a header, the chart from Form1, labels and logos from Form1 and Form8_PUNTOS, and the rows
' of ListView1 as three columns. It reads those forms' controls directly, so they must already
' hold their values when printing starts. A running y offset places the table rows one below
' another.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Public Class Form4_RESULT_NUM
    Dim Ip_data As Single
    Dim Ip As Single
    Dim TD As Single
    Dim No As Integer
    Dim X1 As Single
    Dim Y2 As Single
    Dim Step1 As Single
    Dim Amps As Single
    Dim Ampp As Single
    Dim Tmax As Single
    Dim Imin As Single
    Dim Imax As Single
    Dim Tmin As Single
    Dim OPCION_SIEMENS As Boolean
    Dim OPCION_SCHNEIDER As Boolean
    Dim OPCION_SEL As Boolean
    Dim OPCION_ABB As Boolean
    Dim OPCION_MULTILIN As Boolean

    '****************************IMPRIMIR***********************
    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim pn As New Pen(Color.Black, 1)
        Dim pn2 As New Pen(Color.Gray, 1)

        ' y sets the vertical position of the table headers and rows, which are drawn at y + 90.
        Dim y As Integer = 0
        Dim F As Date = Today
        Dim Hora As Date = TimeOfDay

        y = 20

        '------------------------------ Logo------------------------------------------------------
        e.Graphics.DrawImage(PictureBox2.Image, 20, 20, 50, 50)
        e.Graphics.DrawString("Relay Tripping Curves-PRO  ", New Font("Comic Sans MS", 12, FontStyle.Bold), Brushes.Black, 70, 30)
        '------------------------------ Fecha y Hora --------------------------------------------
        e.Graphics.DrawString(Form8_PUNTOS.Label26.Text, New Font("arial", 10, FontStyle.Bold), Brushes.Black, 500, 50)
        ' The Date is converted to text with the current culture's short date format before it is
        ' drawn.
        e.Graphics.DrawString(F, New Font("arial", 10), Brushes.Black, 550, 50)
        e.Graphics.DrawString(Form8_PUNTOS.Label27.Text, New Font("arial", 10, FontStyle.Bold), Brushes.Black, 650, 50)
        e.Graphics.DrawString(Hora, New Font("arial", 10), Brushes.Black, 690, 50)
        ' ------------------------------ División -----------------------------------------------
        e.Graphics.DrawLine(pn, 00, 80, 1000, 80)

        ' ------------------------------ Dibujar la curva------------------------------------------------ -

        Form1.Chart1.Printing.PrintPaint(e.Graphics, New Rectangle(269, 90, 570, 450))
        'CHART ALTO (450), ANCH(570))
        y = y + 20
        ' Here y is 40, so with no header block the first table row is drawn at 130.
        e.Graphics.DrawString(Form1.Label21.Text, New Font("arial", 9, FontStyle.Bold), Brushes.Black, 270, 580)

        e.Graphics.DrawImage(PictureBox7.Image, 270, 610, 220, 80)

        e.Graphics.DrawString(Label45.Text, New Font("arial", 9, FontStyle.Bold), Brushes.Black, 60, 90)


        ' ---------------- AMP S ------------------------------

        If Form1.ValoresSecundariosToolStripMenuItem.Checked = True Then

            ' Header text is drawn at y + 90, which is 130 here. y then grows by 30, so rows start
            ' at 160.
            e.Graphics.DrawString("Amp P", New Font("arial", 9, FontStyle.Bold), Brushes.DarkBlue, 25, y + 90)
            e.Graphics.DrawString("T en Seg", New Font("arial", 9, FontStyle.Bold), Brushes.Red, 110, y + 90)
            e.Graphics.DrawString("Amp S", New Font("arial", 9, FontStyle.Bold), Brushes.Black, 200, y + 90)


            y = y + 30

        End If


        '--------------AMP P -------------------------------

        If Form1.ValoresPrimariosToolStripMenuItem.Checked = True Then

            ' If both menu items are checked, this second header row is drawn at 160 and the rows
            ' start at 190.
            e.Graphics.DrawString("Amp@Vnom", New Font("arial", 9, FontStyle.Bold), Brushes.DarkBlue, 20, y + 90)
            e.Graphics.DrawString("T en Seg", New Font("arial", 9, FontStyle.Bold), Brushes.Red, 110, y + 90)
            e.Graphics.DrawString("Amp@Vref", New Font("arial", 9, FontStyle.Bold), Brushes.Black, 200, y + 90)

            y = y + 30

            ' These label and value pairs have fixed positions below the chart and do not depend
            ' on y.
            e.Graphics.DrawString(Form1.Label20.Text, New Font("arial", 9, FontStyle.Bold), Brushes.Black, 550, 560)
            e.Graphics.DrawString(Form1.TextBox10.Text, New Font("arial", 9, FontStyle.Bold), Brushes.DarkBlue, 665, 560)
            e.Graphics.DrawString(Form1.Label19.Text, New Font("arial", 9), Brushes.Black, 715, 560)
            e.Graphics.DrawString(Form1.Label17.Text, New Font("arial", 9, FontStyle.Bold), Brushes.Black, 550, 590)
            e.Graphics.DrawString(Form1.TextBox9.Text, New Font("arial", 9, FontStyle.Bold), Brushes.DarkBlue, 650, 590)
            e.Graphics.DrawString(Form1.Label18.Text, New Font("arial", 9), Brushes.Black, 700, 590)

        End If

        ' Each row takes 20 units, and its separator line is drawn 2 units above the text. Every
        ' item needs at least two subitems after the main text, or reading SubItems(2) throws.
        ' Because HasMorePages is never set, only one page prints, and rows past the page bottom
        ' are cut off.
        For Each item As ListViewItem In ListView1.Items
            e.Graphics.DrawString(item.Text, Font, Brushes.DarkBlue, 30, y + 90)
            e.Graphics.DrawLine(pn2, 20, y + 88, 250, y + 88)
            e.Graphics.DrawString(item.SubItems(1).Text, Font, Brushes.Red, 110, y + 90)
            e.Graphics.DrawString(item.SubItems(2).Text, Font, Brushes.Black, 205, y + 90)
            y = y + 20
        Next

        ' The footer logo and text have a fixed position near the bottom of the page.
        e.Graphics.DrawImage(Form8_PUNTOS.PictureBox8.Image, 600, 1080, 60, 25)
        e.Graphics.DrawString(Form8_PUNTOS.Label50.Text, New Font("arial", 7, FontStyle.Bold), Brushes.Black, 660, 1080)

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click

        ' The dialog is linked to the document before it opens, so it shows and edits that
        ' document's printer settings.
        PrintDialog1.Document = PrintDocument1
        PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
        PrintDialog1.AllowSomePages = True

        If (PrintDialog1.ShowDialog = DialogResult.OK) Then
            ' The dialog's settings are copied back so the printer, copies and page range chosen
            ' by the user are the ones Print uses.
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.Print()
        End If

    End Sub

End Class
