''' <summary>
''' Startup form that runs a 30-day trial and a Spanish/English choice before the main form, Form1,
''' is shown. On load it reads persisted settings. On an unregistered first run it stores an expiry
''' date, marks the first run and saves. On later unregistered runs it shows the stored expiry and
''' applies the language to Form1. When registered it shows the computer name. Timer1 checks the
''' expiry and sends the user to the key form once it passes, while Button1 applies the chosen
''' language to Form1 and shows it.
''' </summary>
Public Class Form11_IniDemo
    ''' <summary>
    ''' Filled from the radio buttons at load, when they still hold their designer defaults, and
    ''' read again in Button1_Click.
    ''' </summary>
    Dim OPCION_ENGLISH As Boolean
    Dim OPCION_ESPAÑOL As Boolean
    Private Sub Form11_IniDemo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ToolTip1.Active = True
        ToolTip2.Active = False
        OPCION_ESPAÑOL = RadioButton1.Checked
        OPCION_ENGLISH = RadioButton2.Checked
        If My.Settings.Producto_Registrado = False Then
            If My.Settings.Ya_Ingreso = False Then
                ' Set only once, for example on the first launch at 10:00 this gives 10:00 thirty
                ' days later; the Ya_Ingreso flag stops later launches from moving it forward.
                My.Settings.Dias_de_Prueba = DateTime.Now.AddDays(30)
                Label3.Text = DateTime.Now
                Label4.Text = My.Settings.Dias_de_Prueba
                If OPCION_ENGLISH Then
                    My.Settings.ENGLISH = True
                    My.Settings.ESPAÑOL = False
                    Label1.Text = " The 30-day trial started on: " & Label3.Text & "."
                    Label2.Text = " The trial expires on:  " & Label4.Text & "."
                Else
                    Label1.Text = " La prueba de 30 días empezó el: " & Label3.Text & "."
                    Label2.Text = " La prueba caducará el: " & Label4.Text & "."
                End If
                Timer1.Start()

                ' Without this flag and the Save that follows, every launch would start a new
                ' 30-day trial.
                My.Settings.Ya_Ingreso = True
                My.Settings.Save()
                Return
            Else
                ' Later unregistered launches hide the start-date labels and compact the layout,
                ' so only the expiry line and the buttons remain.
                Label5.Hide
                Label1.Hide
                Label3.Hide
                Label4.Location=New Point(352,57)
                Label4.Text=My.Settings.Dias_de_Prueba
                Label2.Location=New Point(125,57)
                Me.Size=New Size(680,299)
                Button1.Location=New Point(244,144)
                If OPCION_ENGLISH Then
                    Label2.Text = " The trial expires on:  " & Label4.Text & "."
                    Form1.TRANSLATE_ENGLISH()
                    Form1.Label30.Text="EN"
                Else
                    Label2.Text = " La prueba caducará el: " & Label4.Text & "."
                    Form1.TRADUCIR_ESPAÑOL()
                    Form1.Label30.Text="SP"
                End If
                ' Both unregistered paths start Timer1, but the registered path does not, so
                ' expiry is only checked while unregistered.
                Timer1.Start()

                Return
            End If

        Else
            ' A registered copy hides the language choice and the key button, and reuses Label3 to
            ' show the machine name.
            Me.RadioButton1.Visible = false
            Me.RadioButton2.Visible = false
            Me.Label5.Hide()
            Me.Label2.Hide()
            Me.Label4.Hide()
            Me.Label3.ForeColor = Color.Blue
            Me.Label3.Text = My.Computer.Name
            Me.Label3.Location = New Point(490,27)
            Me.Button1.Location=New Point(366,129)
            Me.Size=New Size(845,263)
            Me.Button2.Hide()
            If OPCION_ENGLISH Then
                Me.Label1.Text = "This product has been registered for: "
            Else
                Me.Label1.Text = "Este producto ha sido registrado para: "
            End If
        End If

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' This can fire during use, on the first tick after the stored expiry moment.
        If DateTime.Now > My.Settings.Dias_de_Prueba Then
            ' Stopping the timer keeps later ticks from showing the key form again.
            Form1.Close()
            Me.Hide()
            Form12_ClaveRegistro.Show()
            Timer1.Stop()
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Read again because the user may have changed the language since load.
        OPCION_ESPAÑOL = RadioButton1.Checked
        OPCION_ENGLISH = RadioButton2.Checked
        If OPCION_ENGLISH Then
            Form1.TRANSLATE_ENGLISH()
            Form1.Label30.Text="EN"
            Me.Hide()
            Form1.Show()
        Else
            Form1.TRADUCIR_ESPAÑOL()
            Form1.Label30.Text="SP"
            Me.Hide()
            Form1.Show()
        End If
    End Sub
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        ' Builds the text from whatever Label3 and Label4 hold now; on later launches Label3 is
        ' hidden.
        Label1.Text = " The 30-day trial started on:          " & Label3.Text & "."
        Label2.Text = " The trial expires on:     " & Label4.Text & "."
        Form12_ClaveRegistro.Label1.Text="Enter the REGISTRATION KEY:"
        button1.Text="ENTER"
        Form12_ClaveRegistro.Button1.Text="ENTER"
        Form13_AceptarClave.Button1.Text="ENTER"
        Button2.Text="Activation key"

    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        Label1.Text = " La prueba de 30 días empezó el: " & Label3.Text & "."
        Label2.Text = " La prueba caducará el: " & Label4.Text & "."
        Form12_ClaveRegistro.Label1.Text="Enter the REGISTRATION KEY:"
        button1.Text="ENTRAR"
        Form12_ClaveRegistro.Button1.Text="ENTRAR"
        Form13_AceptarClave.Button1.Text="ENTRAR"
        button2.Text="Entrar Clave"
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form12_ClaveRegistro.Show
        Me.Hide

    End Sub

End Class
