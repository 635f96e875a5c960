Public Class Form3_ESCALA

    ''' <summary>
    ''' Sets the log-log axes of Form1's chart from the four boxes. A logarithmic axis needs limits
    ''' above zero and a minimum below its maximum, so anything else is refused with a warning and
    ''' the axes are left as they were.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Dim Imin As Double = Val(TextBox1.Text)
        Dim Imax As Double = Val(TextBox2.Text)
        Dim Tmin As Double = Val(TextBox3.Text)
        Dim Tmax As Double = Val(TextBox4.Text)

        If Imin <= 0 Or Imax <= 0 Or Tmin <= 0 Or Tmax <= 0 Or Imin >= Imax Or Tmin >= Tmax Then
            If Form1.Label30.Text = "EN" Then
                MessageBox.Show("Please Correct: The scale values must be greater than 0, and each minimum less than its maximum", "IMPORTANT", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("Favor Corregir: Los valores de la escala deben ser mayores que 0, y cada mínimo menor que su máximo", "IMPORTANTE", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            Exit Sub
        End If

        Form1.Chart1.ChartAreas(0).AxisX.Minimum = Imin
        Form1.Chart1.ChartAreas(0).AxisX.Maximum = Imax
        Form1.Chart1.ChartAreas(0).AxisY.Minimum = Tmin
        Form1.Chart1.ChartAreas(0).AxisY.Maximum = Tmax
    End Sub

End Class
