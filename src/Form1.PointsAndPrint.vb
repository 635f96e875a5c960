' Plots up to six user-entered current/time points on the chart, prints a one-page report, and
' handles the chart's menu and toolbar actions. Series 21 holds the user points: PUNTOS adds to
' it, ToolStripButton6 empties it, and the print handler shrinks its markers while drawing. The
' print page draws a header, renders Chart1 into a fixed rectangle on the right, and lists the
' relay settings from this form's controls in a left column. Option Compare Text makes string
' comparisons case-insensitive, so the language check against "EN" also accepts "en".
Option Compare Text
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Six identical blocks, each gated by its own checkbox, read one current/time pair and append
    ''' it to series 21. Unchecked pairs are ignored whatever they contain. Points are added, never
    ''' replaced, so running this twice plots the same points twice unless series 21 is cleared
    ''' first.
    ''' </summary>
    Private Sub PUNTOS()
        Dim xx1, yy1, xx2, yy2, xx3, yy3, xx4, yy4, xx5, yy5, xx6, yy6 As Single
        ' Val reads only the leading number and always uses a period as the decimal mark. For
        ' example, "12A" gives 12, "1,5" gives 1, and "abc" gives 0. The Double result is narrowed
        ' to Single.
        xx1 = Val(TextBox5.Text)
        yy1 = Val(TextBox6.Text)
        xx2 = Val(TextBox11.Text)
        yy2 = Val(TextBox12.Text)
        xx3 = Val(TextBox13.Text)
        yy3 = Val(TextBox14.Text)
        xx4 = Val(TextBox15.Text)
        yy4 = Val(TextBox16.Text)
        xx5 = Val(TextBox17.Text)
        yy5 = Val(TextBox18.Text)
        xx6 = Val(TextBox20.Text)
        yy6 = Val(TextBox22.Text)


        ' A zero in either field counts as not entered, so text that Val reads as 0 triggers the
        ' warning and the point is skipped. Negative values pass this check.
        If CheckBox1.Checked = True Then
            If xx1 = 0 Or yy1 = 0 Then
                ' Label30 holds the interface language. Any text other than "EN" falls through to
                ' the Spanish message.
                If Label30.Text = "EN" Then
                    MessageBox.Show("Please enter Current and Time value for this point ", "IMPORTANT", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    MessageBox.Show("Favor introducir valor de Corriente y de Tiempo para este punto", "IMPORTANTE", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If

            Else
                ' AddXY puts the current on X and the time on Y. Example: 300 and 0.5 add the
                ' point (300, 0.5).
                Chart1.Series(21).Points.AddXY(xx1, yy1)
            End If
        End If

        If CheckBox2.Checked = True Then
            If xx2 = 0 Or yy2 = 0 Then
                If Label30.Text = "EN" Then
                    MessageBox.Show("Please enter Current and Time value for this point ", "IMPORTANT", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    MessageBox.Show("Favor introducir valor de Corriente y de Tiempo para este punto", "IMPORTANTE", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If

            Else
                Chart1.Series(21).Points.AddXY(xx2, yy2)
            End If
        End If
        If CheckBox3.Checked = True Then
            If xx3 = 0 Or yy3 = 0 Then
                If Label30.Text = "EN" Then
                    MessageBox.Show("Please enter Current and Time value for this point ", "IMPORTANT", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    MessageBox.Show("Favor introducir valor de Corriente y de Tiempo para este punto", "IMPORTANTE", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If

            Else
                Chart1.Series(21).Points.AddXY(xx3, yy3)
            End If
        End If
        If CheckBox4.Checked = True Then
            If xx4 = 0 Or yy4 = 0 Then
                If Label30.Text = "EN" Then
                    MessageBox.Show("Please enter Current and Time value for this point ", "IMPORTANT", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    MessageBox.Show("Favor introducir valor de Corriente y de Tiempo para este punto", "IMPORTANTE", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If

            Else
                Chart1.Series(21).Points.AddXY(xx4, yy4)
            End If
        End If
        If CheckBox5.Checked = True Then
            If xx5 = 0 Or yy5 = 0 Then
                If Label30.Text = "EN" Then
                    MessageBox.Show("Please enter Current and Time value for this point ", "IMPORTANT", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    MessageBox.Show("Favor introducir valor de Corriente y de Tiempo para este punto", "IMPORTANTE", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If

            Else
                Chart1.Series(21).Points.AddXY(xx5, yy5)
            End If
        End If

        If CheckBox6.Checked = True Then
            If xx6 = 0 Or yy6 = 0 Then
                If Label30.Text = "EN" Then
                    MessageBox.Show("Please enter Current and Time value for this point ", "IMPORTANT", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    MessageBox.Show("Favor introducir valor de Corriente y de Tiempo para este punto", "IMPORTANTE", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If

                ' This is the last block, so leaving here skips no further points.
                Exit Sub
            Else
                Chart1.Series(21).Points.AddXY(xx6, yy6)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This clears series 0 before ConfGraph_PTOS runs, then plots the points. Series 21 is not
    ''' cleared here, so points from earlier runs stay on the chart.
    ''' </summary>
    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        Chart1.Series(0).Points.Clear()
        Call ConfGraph_PTOS()
        Call PUNTOS()
    End Sub

    Private Sub PRINT_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Draws the whole report on a single page because e.HasMorePages is never set. The left column
    ''' spans x 10 to 250, and each block is closed by a horizontal rule. The chart fills the area
    ''' to the right of the column.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Configura el objeto Pen que se utilizará al imprimir.

        Dim myPen As Pen = New Pen(Drawing.Color.Black, 1)
        ' Date.Today has a midnight time, and TimeOfDay carries the default date. When VB turns
        ' them into text below, the first prints only the date and the second only the time.
        Dim vd As Date = Date.Today
        Dim hr As Date = TimeOfDay

        '  x y
        e.Graphics.DrawImage(Form4_RESULT_NUM.PictureBox2.Image, 20, 20, 50, 50)
        ' The logo image is drawn at 20,20 in a 50×50 box, and this title sits just to its right.
        e.Graphics.DrawString("Relay Tripping Curves-PRO  ", New Drawing.Font("Comic Sans MS", 12, System.Drawing.FontStyle.Bold), Drawing.Brushes.Black, 70, 30)

        ' The date and time captions come from Form8_PUNTOS's default instance, so its label texts
        ' set the printed captions.
        e.Graphics.DrawString(Form8_PUNTOS.Label26.Text, New Drawing.Font("arial", 10, System.Drawing.FontStyle.Bold), Drawing.Brushes.Black, 500, 50)
        e.Graphics.DrawString(vd, New Drawing.Font("arial", 10), Drawing.Brushes.Black, 550, 50)
        e.Graphics.DrawString(Form8_PUNTOS.Label27.Text, New Drawing.Font("arial", 10, System.Drawing.FontStyle.Bold), Drawing.Brushes.Black, 650, 50)
        e.Graphics.DrawString(hr, New Drawing.Font("arial", 10), Drawing.Brushes.Black, 690, 50)
        ' This rule spans the full page width at y 80 and separates the header from the body that
        ' starts at y 90.
        e.Graphics.DrawLine(myPen, 0, 80, 1000, 80)

        ' Marker size 2 keeps the user points small in the printed chart. The handler sets it back
        ' to 10 at the end, which overwrites any other size set elsewhere.
        Me.Chart1.Series(21).MarkerSize = 2
        ' The chart occupies x 269 to 839 and y 90 to 540. Its bottom edge therefore lines up with
        ' the last rule of the left column at y 540.
        Me.Chart1.Printing.PrintPaint(e.Graphics, New Rectangle(269, 90, 570, 450))
        ' In the left column, rows are 20 units apart, and captions start at x 15 with values at x
        ' 50 or beyond.
        e.Graphics.DrawString("Nombre del Relé:", New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.Black, 10, 90)
        e.Graphics.DrawString(TextBox19.Text, New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.DarkBlue, 115, 90)
        e.Graphics.DrawLine(myPen, 10, 110, 250, 110)

        ' The section headings use the current text of Label10, Label11 and Label14 in maroon.
        ' They follow whatever language the labels show, while the fixed captions stay in Spanish.
        e.Graphics.DrawString(Label10.Text, New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.Maroon, 15, 120)
        e.Graphics.DrawString("Ip:", New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.Black, 15, 140)
        e.Graphics.DrawString(TextBox1.Text, New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.DarkBlue, 50, 140)
        e.Graphics.DrawString("Amp", New Drawing.Font("arial", 9), Drawing.Brushes.Black, 100, 140)
        e.Graphics.DrawString("TD:", New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.Black, 15, 160)
        e.Graphics.DrawString(TextBox2.Text, New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.DarkBlue, 50, 160)
        e.Graphics.DrawString("Seg", New Drawing.Font("arial", 9), Drawing.Brushes.Black, 100, 160)
        e.Graphics.DrawString("Norma:", New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.Black, 15, 180)
        e.Graphics.DrawString(ComboBox1.Text, New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.DarkBlue, 65, 180)
        e.Graphics.DrawString("Curva:", New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.Black, 15, 200)
        ' The curve name is drawn in an 8-point font, while every other value in the column uses
        ' 9.
        e.Graphics.DrawString(ComboBox2.Text, New Drawing.Font("arial", 8, System.Drawing.FontStyle.Bold), Drawing.Brushes.DarkBlue, 65, 200)
        e.Graphics.DrawLine(myPen, 10, 220, 250, 220)

        e.Graphics.DrawString(Label11.Text, New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.Maroon, 15, 230)
        e.Graphics.DrawString("I>:", New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.Black, 15, 250)
        e.Graphics.DrawString(TextBox3.Text, New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.DarkBlue, 50, 250)
        e.Graphics.DrawString("Amp", New Drawing.Font("arial", 9), Drawing.Brushes.Black, 100, 250)
        e.Graphics.DrawString("TI>:", New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.Black, 15, 270)
        e.Graphics.DrawString(TextBox4.Text, New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.DarkBlue, 50, 270)
        e.Graphics.DrawString("Seg", New Drawing.Font("arial", 9), Drawing.Brushes.Black, 100, 270)
        e.Graphics.DrawLine(myPen, 10, 290, 250, 290)

        e.Graphics.DrawString(Label14.Text, New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.Maroon, 15, 300)
        e.Graphics.DrawString("Amp Primarios:", New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.Black, 15, 320)
        e.Graphics.DrawString(TextBox7.Text, New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.DarkBlue, 150, 320)
        e.Graphics.DrawString("Amp", New Drawing.Font("arial", 9), Drawing.Brushes.Black, 200, 320)
        e.Graphics.DrawString("Amp Secundarios:", New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.Black, 15, 340)
        e.Graphics.DrawString(TextBox8.Text, New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.DarkBlue, 150, 340)
        e.Graphics.DrawString("Amp", New Drawing.Font("arial", 9), Drawing.Brushes.Black, 200, 340)
        e.Graphics.DrawLine(myPen, 10, 360, 250, 360)

        ' The units for these two rows come from Label19 and Label18, not from fixed text.
        e.Graphics.DrawString(Label20.Text, New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.Black, 15, 370)
        e.Graphics.DrawString(TextBox10.Text, New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.DarkBlue, 150, 370)
        e.Graphics.DrawString(Label19.Text, New Drawing.Font("arial", 9), Drawing.Brushes.Black, 200, 370)
        e.Graphics.DrawString(Label17.Text, New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.Black, 15, 390)
        e.Graphics.DrawString(TextBox9.Text, New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.DarkBlue, 150, 390)
        e.Graphics.DrawString(Label18.Text, New Drawing.Font("arial", 9), Drawing.Brushes.Black, 200, 390)
        e.Graphics.DrawLine(myPen, 10, 420, 250, 420)

        ' Only the heading is drawn here. The space between y 430 and the rule at 540 stays empty
        ' on the page.
        e.Graphics.DrawString("Ecuación de la Curva:", New Drawing.Font("arial", 9, System.Drawing.FontStyle.Bold), Drawing.Brushes.Black, 15, 430)
        e.Graphics.DrawLine(myPen, 10, 540, 250, 540)

        Me.Chart1.Series(21).MarkerSize = 10
    End Sub


    Private Sub PrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintToolStripMenuItem.Click
        ' The dialog is attached to the document before it is shown. The chosen printer settings
        ' are then copied back before Print starts, which raises PrintPage.
        PrintDialog1.Document = PrintDocument1
        If PrintDialog1.ShowDialog = DialogResult.OK Then
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' Only the plotting area ChartAreas(0) changes color; the rest of the chart keeps its
    ''' background. The next three handlers do the same thing for their own menu items.
    ''' </summary>
    Private Sub FondoBlancoToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles FondoBlancoToolStripMenuItem.Click
        Chart1.ChartAreas(0).BackColor = Color.White
    End Sub

    Private Sub FondoBlancoToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles FondoBlancoToolStripMenuItem1.Click
        Chart1.ChartAreas(0).BackColor = Color.White
    End Sub

    Private Sub FondoNegroToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles FondoNegroToolStripMenuItem.Click
        Chart1.ChartAreas(0).BackColor = Color.Black
    End Sub

    Private Sub FondoNegroToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles FondoNegroToolStripMenuItem1.Click
        Chart1.ChartAreas(0).BackColor = Color.Black
    End Sub

    Private Sub EscalaDelPlanoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EscalaDelPlanoToolStripMenuItem.Click
        ' Form3_ESCALA opens as its default instance and modeless, so this form stays usable while
        ' it is open. The toolbar button below does the same.
        Form3_ESCALA.Show()
    End Sub

    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
        Form3_ESCALA.Show()
    End Sub

    Private Sub ToolStripTextBox1_Click(sender As Object, e As EventArgs) Handles ToolStripTextBox1.Click
        ' This runs when the box is clicked, not when its text changes, so the title takes the
        ' text present at the moment of the click. It needs the chart to have at least one title.
        Chart1.Titles(0).Text = ToolStripTextBox1.Text

    End Sub

    ''' <summary>
    ''' TextBox21 chooses which series to clear, and it also empties the result list on
    ''' Form4_RESULT_NUM. Val converts the text with banker's rounding into the Integer, so "2.5"
    ''' gives 2 and "3.7" gives 4. Non-numeric text gives 0, and an index with no matching series
    ''' throws.
    ''' </summary>
    Private Sub LimpiarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LimpiarToolStripMenuItem.Click
        Dim n As Integer
        n = Val(TextBox21.Text)
        Chart1.Series(n).Points.Clear()
        Form4_RESULT_NUM.ListView1.Items.Clear()
    End Sub

    ''' <summary>
    ''' This toolbar button does the same as the Limpiar menu item above.
    ''' </summary>
    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        Dim n As Integer
        n = Val(TextBox21.Text)
        Chart1.Series(n).Points.Clear()
        Form4_RESULT_NUM.ListView1.Items.Clear()
    End Sub

    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        ' Only the user-entered points plotted by PUNTOS are removed.
        Chart1.Series(21).Points.Clear()
    End Sub
End Class
