''' <summary>
''' On a first start, opening the trial screen marks the program as entered, saves an end date 30
''' days ahead, and shows today's date and that end date in its labels.
''' </summary>
Public Class TrialTests

    <Fact>
    Sub FirstStartSetsThirtyDaysAndShowsBothDates()
        Settings.Producto_Registrado = False
        Settings.Ya_Ingreso = False
        Settings.Save()
        Forms.Form11_IniDemo = Nothing
        Dim demo = Forms.Form11_IniDemo
        demo.Show()

        ' Reload reads back what the trial screen saved, so the asserts check the stored settings
        ' and not only the settings in memory.
        Settings.Reload()
        Assert.True(Settings.Ya_Ingreso)
        ' The saved end date lies within ten seconds before now plus 30 days.
        Assert.InRange((Settings.Dias_de_Prueba - Date.Now.AddDays(30)).TotalSeconds, -10, 0)
        Assert.Equal(CStr(Settings.Dias_de_Prueba), demo.Label4.Text)
        Assert.InRange((CDate(demo.Label3.Text) - Date.Now).TotalSeconds, -10, 1)
        Assert.Contains(demo.Label3.Text, demo.Label1.Text)
        Assert.Contains(demo.Label4.Text, demo.Label2.Text)
        demo.Close()
    End Sub

End Class
