Public Class Form13_AceptarClave
    Dim OPCION_ENGLISH As Boolean
    Dim OPCION_ESPAÑOL As Boolean


    Private Sub Form13_AceptarClave_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The language choice is copied once, at load, from the radio buttons on
        ' Form12_ClaveRegistro, so later changes there do not affect this form.
        OPCION_ESPAÑOL = Form12_ClaveRegistro.RadioButton1.Checked
        OPCION_ENGLISH = Form12_ClaveRegistro.RadioButton2.Checked

        ' The machine name is shown as the registered owner and appended to the message below.
        Label2.Text = My.Computer.Name

        If OPCION_ENGLISH = True Then
            Label1.Text = "This product has been registered for:    " & Label2.Text
            Button1.Text = "ENTER"
        Else
            Label1.Text = "Este producto ha sido registrado para: " & Label2.Text
            Button1.Text = "ENTRAR"
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        ' If the English radio was not checked, including when neither was, Spanish is used.
        If OPCION_ENGLISH = True Then
            ' Form1 is translated and tagged "EN" or "SP" in Label30 before it is shown.
            Form1.TRANSLATE_ENGLISH()
            Form1.Label30.Text = "EN"
            Me.Hide()
            Form1.Show()
        Else
            Form1.TRADUCIR_ESPAÑOL()
            Form1.Label30.Text = "SP"
            Me.Hide()
            Form1.Show()
        End If
    End Sub

End Class
