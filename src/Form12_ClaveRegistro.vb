Public Class Form12_ClaveRegistro

    ''' <summary>
    ''' The key typed must equal one of the keys the program ships, the default values of
    ''' My.Settings.Serial_1 … Serial_140, not what a saved settings file gives back. A match
    ''' registers the product and opens Form13_AceptarClave; anything else, an empty box
    ''' included, only shows a warning in the language chosen here.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        For i As Integer = 1 To 140
            If TextBox1.Text = My.Settings.Properties("Serial_" & i).DefaultValue Then
                My.Settings.Producto_Registrado = True
                My.Settings.Save()
                Me.Hide()
                Form13_AceptarClave.Show()
                Exit Sub
            End If
        Next

        If RadioButton2.Checked Then
            MessageBox.Show("The registration key is not valid", "IMPORTANT", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            MessageBox.Show("La clave de registro no es válida", "IMPORTANTE", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

End Class
