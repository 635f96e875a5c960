' What the tests share: the program's own default form instances, as its code reaches them, and a
' way to close the modal message boxes that its warning paths show.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Program

    Public ReadOnly Property Forms As WindowsApp1.My.MyProject.MyForms
        Get
            Return WindowsApp1.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property Settings As WindowsApp1.My.MySettings
        Get
            Return WindowsApp1.My.MySettings.Default
        End Get
    End Property

    ''' <summary>
    ''' Runs the action; a timer on the same thread closes each modal message box it opens.
    ''' Returns how many were closed.
    ''' </summary>
    Function Warnings(action As Action) As Integer
        Dim closed As Integer = 0
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                   f.Close()
                                   closed += 1
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Dispose()
        End Try
        Return closed
    End Function

    ''' <summary>
    ''' A new main window, opened from a new trial screen by its ENTRAR button, as the
    ''' program starts it, with the trial running whatever an earlier run saved.
    ''' </summary>
    Function NewMain() As Form1
        Settings.Dias_de_Prueba = Date.Now.AddDays(30)
        Forms.Form1 = Nothing
        Forms.Form11_IniDemo = Nothing
        Forms.Form11_IniDemo.Show()
        Forms.Form11_IniDemo.Button1.PerformClick()
        Return Forms.Form1
    End Function

    ''' <summary>
    ''' Picks the manufacturer, standard and curve and types the settings, as a user does.
    ''' </summary>
    Sub SetCurve(f As Form1, maker As RadioButton, norma As String, curva As String, ip As String, td As String, Optional pickup As String = "", Optional tInst As String = "", Optional relay As String = "1")
        maker.Checked = True
        f.ComboBox1.SelectedItem = norma
        f.ComboBox2.SelectedItem = curva
        f.TextBox21.Text = relay
        f.TextBox1.Text = ip
        f.TextBox2.Text = td
        f.TextBox3.Text = pickup
        f.TextBox4.Text = tInst
    End Sub

    ''' <summary>
    ''' The IEC normal inverse time at a multiple m of Ip.
    ''' </summary>
    Function IecNormal(m As Double, td As Double) As Double
        Return 0.14 / (m ^ 0.02 - 1) * td
    End Function

    ''' <summary>
    ''' Prints the document's page onto a bitmap through its own PrintPage handler, with no
    ''' printer and no dialog.
    ''' </summary>
    Function PrintPage(doc As Printing.PrintDocument) As Bitmap
        Dim page As New Bitmap(850, 1100)
        Using g = Graphics.FromImage(page)
            g.Clear(Color.White)
            Dim e As New Printing.PrintPageEventArgs(g, New Rectangle(100, 100, 650, 900), New Rectangle(0, 0, 850, 1100), Nothing)
            GetType(Printing.PrintDocument).GetMethod("OnPrintPage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(doc, {e})
        End Using
        Return page
    End Function

    ''' <summary>
    ''' How many pixels of the rectangle are not white.
    ''' </summary>
    Function Inked(page As Bitmap, area As Rectangle) As Integer
        Dim n = 0
        For x = area.Left To area.Right - 1
            For y = area.Top To area.Bottom - 1
                If page.GetPixel(x, y).ToArgb() <> Color.White.ToArgb() Then n += 1
            Next
        Next
        Return n
    End Function

End Module
