''' <summary>
''' Checks how the program ends, first by its exit button and then by an expired trial. Each test
''' builds a main window through the trial screen, acts, and then reads the forms' disposed or
''' visible state. The expiry test also depends on the trial date being checked while window
''' messages are pumped.
''' </summary>
Public Class ExitAndExpiryTests

    <Fact>
    Sub ExitClosesTheTrialScreenWhichEndsTheProgram()
        Dim f = NewMain()
        Dim demo = Forms.Form11_IniDemo
        ' The exit button has to dispose the trial screen as well as the main window, because the
        ' trial screen is the form the program started from.
        f.ToolStripButton13.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.True(demo.IsDisposed)
    End Sub

    <Fact>
    Sub ExpiredTrialClosesTheMainWindowAndAsksForTheKey()
        Settings.Producto_Registrado = False
        Dim f = NewMain()
        Dim demo = Forms.Form11_IniDemo
        Try
            ' Setting the trial end a minute in the past lets the running window notice that the
            ' trial is over.
            Settings.Dias_de_Prueba = Date.Now.AddMinutes(-1)
            Dim limit = Date.Now.AddSeconds(6)
            ' The loop pumps messages every 20 ms for up to six seconds, so the expiry check can
            ' hide the window without the test hanging.
            Do While f.Visible And Date.Now < limit
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            Loop
            Assert.False(f.Visible)
            Assert.False(demo.Visible)
            Assert.True(Forms.Form12_ClaveRegistro.Visible)
            Assert.False(Settings.Producto_Registrado)
        Finally
            ' Restores a 30-day trial and closes the key window so that later tests start from a
            ' running trial.
            Settings.Dias_de_Prueba = Date.Now.AddDays(30)
            Forms.Form12_ClaveRegistro.Close()
        End Try
    End Sub

End Class
