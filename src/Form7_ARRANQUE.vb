''' <summary>
''' Sketches a bus with four load feeders, reads a starting multiple, a bus voltage and the load
''' currents, and plots a motor starting current curve on Form1's chart. The load creates four input
''' boxes, and painting draws the one-line diagram around them. ToolStripButton1 computes the scaled
''' currents in the form fields, then calls ConfGraph_IarrqMotor to plot them as series 22.
''' ToolStripButton2 erases that curve.
''' </summary>
Public Class Form7_ARRANQUE

    Dim CANTIDAD As Integer
    Dim TextBoxArray(4) As TextBox
    Dim LabelArray(4) As Label
    Dim VoltNomBus, VoltRefGRaf As Single
    Dim RT As Single
    Dim Itotal As Single
    Dim Icarga1 As Single
    Dim Icarga2 As Single
    Dim Icarga3 As Single
    Dim Itotal1 As Single
    Dim Icarga4 As Single
    Dim IsubTotal As Single
    Dim Imax As Single
    Dim Imax1 As Single
    Dim Imax2 As Single
    Dim Imax3 As Single
    Dim Imax4 As Single
    Dim Imax5 As Single
    Dim tmax2 As Single
    Dim tmax3 As Single
    Dim tmax4 As Single
    Dim tmax5 As Single

    ''' <summary>
    ''' Reads Imax1–Imax5 and Itotal1, so it must run only after ToolStripButton1 has set them. The
    ''' last two points share X = Itotal1 and draw a vertical segment from 3 to 80 on the second
    ''' axis.
    ''' </summary>
    Private Sub ConfGraph_IarrqMotor()
        Form1.Chart1.Series(22).Points.Clear()
        Form1.Chart1.Series(22).ChartType = DataVisualization.Charting.SeriesChartType.Spline
        Form1.Chart1.Series(22).MarkerColor = Color.Orange
        Form1.Chart1.Series(22).BorderWidth = 2
        Form1.Chart1.Series(22).MarkerSize = 7
        Form1.Chart1.Series(22).MarkerStyle = DataVisualization.Charting.MarkerStyle.Circle
        Form1.Chart1.Series(22).IsVisibleInLegend = False

        Form1.Chart1.Series(0).Points.Clear()
        Form1.Chart1.Series(22).Points.AddXY(Imax1, 0.01)
        Form1.Chart1.Series(22).Points.AddXY(Imax2, 0.4)
        Form1.Chart1.Series(22).Points.AddXY(Imax3, 1)
        Form1.Chart1.Series(22).Points.AddXY(Imax4, 3)
        Form1.Chart1.Series(22).Points.AddXY(Imax5, 3)
        Form1.Chart1.Series(22).Points.AddXY(Itotal1, 3)
        Form1.Chart1.Series(22).Points.AddXY(Itotal1, 80)

    End Sub

    ''' <summary>
    ''' Boxes sit at x = 90, 180, 270, 360 and are 40 wide, so the first spans 90–130 and centres on
    ''' the drop line drawn at x = 110. Index 0 of each array stays empty.
    ''' </summary>
    Private Sub Form7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim CANT As Integer
        CANT = Val(TextBox2.Text)
        For I = 1 To 4
            LabelArray(I) = New Label
            TextBoxArray(I) = New TextBox
            LabelArray(I).Text = "Carga  " & I
            LabelArray(I).Width = 80
            TextBoxArray(I).Width = 40
            LabelArray(I).Height = 20
            TextBoxArray(I).Height = 20
            LabelArray(I).TextAlign = ContentAlignment.MiddleLeft
            LabelArray(I).Font = New Font("Arial", 8, FontStyle.Bold)
            LabelArray(I).Location = New Point(I * 150, 310)
            TextBoxArray(I).AutoSize = False
            TextBoxArray(I).TextAlign = HorizontalAlignment.Center
            TextBoxArray(I).Font = New Font("Arial", 9, FontStyle.Bold)
            TextBoxArray(I).Location = New Point(I * 90, 230)


            Me.Controls.Add(TextBoxArray(I))

        Next

    End Sub

    ''' <summary>
    ''' Draws a bus at y = 180 from x 110 to 380, four drops down to the box row at y 230, and a
    ''' feeder rising from x 245 to y 80. The pen is disposed on every repaint.
    ''' </summary>
    Private Sub Form7_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
        Dim Pp As New Pen(Color.Black, 2)
        e.Graphics.DrawLine(Pp, 110, 180, 110, 230)
        e.Graphics.DrawLine(Pp, 200, 180, 200, 230)
        e.Graphics.DrawLine(Pp, 290, 180, 290, 230)
        e.Graphics.DrawLine(Pp, 380, 180, 380, 230)
        e.Graphics.DrawLine(Pp, 110, 180, 380, 180)
        e.Graphics.DrawLine(Pp, 245, 180, 245, 80)
        Pp.Dispose()

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Imax = Val(TextBox4.Text)
        VoltNomBus = Val(TextBox3.Text)
        VoltRefGRaf = Val(Form1.TextBox9.Text)

        ' Val gives 0 for blank or non-numeric text, so either voltage falls back to 1; with both
        ' blank, RT is 1 and no division by zero occurs.
        If VoltNomBus = 0 Then
            VoltNomBus = 1
        End If
        If VoltRefGRaf = 0 Then
            VoltRefGRaf = 1
        End If
        RT = VoltNomBus / VoltRefGRaf

        Dim Icarga(4) As Single
        Itotal = 0
        ' Each pass reads all four boxes directly, so Imax1–Imax4 and Itotal1 equal a single pass;
        ' only Itotal builds up per index.
        For I = 1 To 4
            Icarga(I) = Val(TextBoxArray(I).Text)
            Itotal = Itotal + Icarga(I)

            Icarga1 = Val(TextBoxArray(1).Text)
            Icarga2 = Val(TextBoxArray(2).Text)
            Icarga3 = Val(TextBoxArray(3).Text)
            Icarga4 = Val(TextBoxArray(4).Text)

            Itotal1 = (Icarga1 + Icarga2 + Icarga3 + Icarga4) * RT

            IsubTotal = Icarga2 + Icarga3 + Icarga4
            ' Only load 1 carries the starting multiple; loads 2 to 4 add at running current. With
            ' Imax 6, load 1 at 100 A, the others totalling 50 A and RT 1, Imax1 is 650 A and
            ' Imax2 is about 522 A.
            Imax1 = (Imax * Icarga1 + IsubTotal) * RT
            Imax2 = (Imax * (Icarga1 / 1.27) + IsubTotal) * RT
            Imax3 = (Imax * (Icarga1 / 1.75) + IsubTotal) * RT
            Imax4 = (Imax * (Icarga1 / 2.33) + IsubTotal) * RT

        Next I


        ' Runs after Imax1–Imax4 are stored, so a rejected multiple leaves those fields updated
        ' but Imax5 and the chart unchanged. Values above 2, such as 2.5, pass.
        If Imax <= 2 Then
            MessageBox.Show(" Imax Tiene que ser Mayor o igual a 3 ", " IMPORTANT ", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' With the comment's example (Imax 6, load 1 at 100 A, others 50 A, RT 1), the else branch
        ' gives 6 × 100 / 3.5 + 50 ≈ 221 A.
        If Imax = 3 Then
            Imax5 = (Imax * (Icarga1 / 2.5) + IsubTotal) * RT
        Else
            Imax5 = (Imax * (Icarga1 / 3.5) + IsubTotal) * RT
        End If

        ' Shows the raw sum without RT, while the curve uses Itotal1, which is scaled.
        Result.Text = vbCrLf & "Icarga: " & Itotal & " Amp"

        ConfGraph_IarrqMotor()

    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Form1.Chart1.Series(22).Points.Clear()
    End Sub
End Class
