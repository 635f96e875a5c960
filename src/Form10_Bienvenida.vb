''' <summary>
''' Sets the language flags in My.Settings from the checked radio button and shows Form1,
''' translating it to English first only for that choice.
''' </summary>
Public Class Form10_Bienvenida
    Dim OPCION_ENGLISH As Boolean
    Dim OPCION_ESPAÑOL As Boolean
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        OPCION_ENGLISH = RadioButton1.Checked
        OPCION_ESPAÑOL = RadioButton2.Checked

        If OPCION_ENGLISH Then
            My.Settings.ENGLISH = True
            My.Settings.ESPAÑOL = False
            Form1.TRANSLATE_ENGLISH()
            Form1.Label30.Text = "EN"

            Form1.Show()
        End If

        ' With neither option checked, no flag changes and Form1 is not shown.
        If OPCION_ESPAÑOL Then
            My.Settings.ENGLISH = False
            My.Settings.ESPAÑOL = True
            Form1.Show()
        End If
    End Sub
End Class
