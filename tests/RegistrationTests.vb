Public Class RegistrationTests

    <Fact>
    Sub WrongAndEmptyKeysAreRefusedWithAWarning()
        ' Saved and read back, as on a second start: Mono's settings file then holds every
        ' setting that was at its default, the keys among them, as an empty value.
        Settings.Producto_Registrado = False
        Settings.Save()
        Settings.Reload()
        Dim key = Forms.Form12_ClaveRegistro
        key.Show()

        For Each typed In {"WRONG-KEY-0000", ""}
            key.TextBox1.Text = typed
            Assert.Equal(1, Warnings(Sub() key.Button1.PerformClick()))
            Assert.False(Settings.Producto_Registrado)
            Assert.True(key.Visible)
            Assert.False(Forms.Form13_AceptarClave.Visible)
        Next
        key.Close()
    End Sub

End Class
