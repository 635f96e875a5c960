Public Class Form6_Acerca_de
    Private Sub Form6_Acerca_de_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label3.Text = My.Application.Info.AssemblyName
        Label4.Text = "Registrado para: " & My.Computer.Name
        Label5.Text = My.Application.Info.Copyright
        Label6.Text = "VERSION: " & My.Application.Info.Version.ToString
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        ' Any exception from starting the process is caught and ignored, so a failed launch leaves
        ' the form unchanged.
        Try
            System.Diagnostics.Process.Start("http://www.empresa.example")
        Catch ex As Exception
        End Try
    End Sub
End Class
