' Puts the main window, its chart and five secondary forms into Spanish by assigning fixed Spanish
' strings to control texts, tooltips and titles. For Label21 and Label5 it reads resource strings
' instead. Four menu handlers switch the UI language: each first sets the thread's UI culture,
' then runs the matching translation routine, then shows a short language code in Label30. The
' order matters, because the resource lookups inside the routine follow whatever UI culture is
' current when they run. The secondary forms are reached by their form names, so their texts
' change even when those windows are not open.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rewrites captions only. Data, curve settings and plotted series are left alone, so it can
    ''' run at any time, and running it twice gives the same result.
    ''' </summary>
    Public Sub TRADUCIR_ESPAÑOL()
        Me.Text = "Panel de Control"
        ' Indexes 0 mean the chart must already hold at least one legend and one chart area, or
        ' these lines throw an out-of-range error.
        Chart1.Legends(0).Title = "ID Curvas"
        Chart1.ChartAreas(0).AxisX.Title = "Curriente (Amp)"
        Chart1.ChartAreas(0).AxisY.Title = "Tiempo (Seg)"


        ' The main form and five secondary forms each have two tooltip components. In this mode
        ' ToolTip1 is turned on and ToolTip2 is turned off on every one, so only the tips attached
        ' to ToolTip1 appear on hover.
        ToolTip1.Active = True
        ToolTip2.Active = False
        Form3_ESCALA.ToolTip1.Active = True
        Form3_ESCALA.ToolTip2.Active = False
        Form4_RESULT_NUM.ToolTip1.Active = True
        Form4_RESULT_NUM.ToolTip2.Active = False
        Form5_SELECTIVIDAD.ToolTip1.Active = True
        Form5_SELECTIVIDAD.ToolTip2.Active = False
        Form7_ARRANQUE.ToolTip1.Active = True
        Form7_ARRANQUE.ToolTip2.Active = False
        Form8_PUNTOS.ToolTip1.Active = True
        Form8_PUNTOS.ToolTip2.Active = False

        ' Toolbar buttons get two strings each: Text is the caption drawn on the button, and
        ' ToolTipText is the hint the strip shows on hover. Both need updating, or the caption and
        ' the hint end up in different languages.
        ToolStripDropDownButton3.Text = "Val Prim/Sec"
        ToolStripDropDownButton3.ToolTipText = "Selecciona Valores Primarios o Secundarios"
        ToolStripButton2.Text = "Cálc Numéricos"
        ToolStripButton2.ToolTipText = "Cálculos Numéricos de las Curvas"
        ToolStripButton7.Text = "Escala Plano"
        ToolStripButton7.ToolTipText = "Ajusta la Escala del Plano Log-Log"
        ToolStripButton1.Text = "Graficar Curvas"
        ToolStripButton1.ToolTipText = "Graficar Curvas en el Plano Log Log"
        ToolStripButton8.Text = "Limpiar Curva"
        ToolStripButton8.ToolTipText = "Limpia del plano Log-Log la Curva seleccionada"
        ToolStripDropDownButton2.Text = "Fondo Plano"
        ToolStripDropDownButton2.ToolTipText = "Cambia el Fondo del Plano Log-Log"
        ToolStripSplitButton1.Text = "Act/Des Cursor"
        ToolStripSplitButton1.ToolTipText = "Activar o Desactivar el cursor en plano "
        ToolStripButton10.Text = "Ir a Selectividad"
        ToolStripButton10.ToolTipText = "Ir a Ventana para el cálculo de la Selectividad"
        ToolStripButton9.Text = "Ir a cargas"
        ToolStripButton9.ToolTipText = "Ir a Ventana para el cálculo de I arranque + cargas"
        ToolStripButton5.Text = "Hacer Reporte"
        ToolStripButton5.ToolTipText = "Ir a Ventana para Hacer un Reporte"
        ToolStripButton6.Text = "Limpiar Puntos"
        ToolStripButton6.ToolTipText = "Limpia del plano Log-Log los Puntos Graficados"
        ToolStripButton4.Text = "Graficar Puntos"
        ToolStripButton4.ToolTipText = "Grafica Puntos en el plano Log-Log"
        ToolStripButton14.Text = "Guardar Gráfica"
        ToolStripButton14.ToolTipText = "Guardar Gráfica como Imagen"
        ToolStripButton12.Text = "Imprimir Gráfica"
        ToolStripButton12.ToolTipText = "Imprimir Gráfica"
        ToolStripDropDownButton1.Text = "Idioma "
        ToolStripDropDownButton1.ToolTipText = "Selecciona el Idioma"
        ToolStripDropDownButton4.Text = "Ayuda"
        ToolStripDropDownButton4.ToolTipText = "Ayuda"
        ToolStripButton13.Text = "Salir"
        ToolStripButton13.ToolTipText = "Salir"


        ' Menu items with and without the "1" suffix are separate controls with the same meaning.
        ' Each pair gets identical strings, so both menus read the same.
        ValoresPrimariosToolStripMenuItem.Text = "Valores Primarios"
        ValoresPrimariosToolStripMenuItem.ToolTipText = "Seleccionar Valores Primarios"
        ValoresPrimariosToolStripMenuItem1.Text = "Valores Primarios"
        ValoresPrimariosToolStripMenuItem1.ToolTipText = "Seleccionar Valores Primarios"
        ValoresSecundariosToolStripMenuItem.Text = "Valores Secundarios"
        ValoresSecundariosToolStripMenuItem.ToolTipText = "Seleccionar Valores Secundarios"
        ValoresSecundariosToolStripMenuItem1.Text = "Valores Secundarios"
        ValoresSecundariosToolStripMenuItem1.ToolTipText = "Seleccionar Valores Secundarios"
        FondoBlancoToolStripMenuItem.Text = "Fondo Blanco"
        FondoBlancoToolStripMenuItem.ToolTipText = "Seleccionar el Fondo del plano en color Blanco"
        FondoBlancoToolStripMenuItem1.Text = "Fondo Blanco"
        FondoBlancoToolStripMenuItem1.ToolTipText = "Seleccionar el Fondo del plano en color Blanco"
        FondoNegroToolStripMenuItem.Text = "Fondo Negro"
        FondoNegroToolStripMenuItem.ToolTipText = "Seleccionar el Fondo del plano en color Negro"
        FondoNegroToolStripMenuItem1.Text = "Fondo Negro"
        FondoNegroToolStripMenuItem1.ToolTipText = "Seleccionar el Fondo del plano en color Negro"

        ' These items only get a caption. Any tooltip they carry is left unchanged by this
        ' routine.
        ActivarCursorToolStripMenuItem.Text = "Act/Des Cursor"
        AcercaDeToolStripMenuItem.Text = "Acerca de..."
        AcercaDeToolStripMenuItem1.Text = "Acerca de..."


        ' Top-level menu headings are in upper case, unlike the submenu entries below them.
        ARCHIVOToolStripMenuItem.Text = "ARCHIVO"
        GRAFICOToolStripMenuItem.Text = "GRÁFICO"
        OPCIONESToolStripMenuItem.Text = "OPCIONES"
        AYUDAToolStripMenuItem.Text = "AYUDA"

        NombreDelGráficoToolStripMenuItem.Text = "Nombre del Gráfico"
        FondoDelPlanoToolStripMenuItem.Text = "Color Fondo del Plano"
        EscalaDelPlanoToolStripMenuItem.Text = "Escala del Plano"
        ResultadoNúmericoToolStripMenuItem.Text = "Cálculos Numéricos"
        CálculoDeltaTiempoToolStripMenuItem.Text = "Ir a Selectividad"
        CorrientesDeCargaToolStripMenuItem.Text = "Ir a cargas"
        LimpiarToolStripMenuItem.Text = "Limpiar Curva"
        IdiomaToolStripMenuItem.Text = "Idioma"
        PrintToolStripMenuItem.Text = "Imprimir Gráfica"
        SalvarToolStripMenuItem.Text = "Guardar Gráfica"
        SalirToolStripMenuItem.Text = "Salir"


        ' The labels on the main form's relay data panel are set by control name, so renaming a
        ' control in the designer means updating it here too.
        Label27.Text = "PUNTO"
        Label43.Text = "# Relé a graficar:"
        Label40.Text = "Nombre Relé:"
        Label6.Text = "Norma:"
        Label7.Text = "Curva:"
        Label14.Text = "Relación TC"
        Label17.Text = "Volt Ref.Gráfica:"
        Label20.Text = "Volt Nominal Relé:"


        Label33.Text = "PUNTOS DE PRUEBAS"
        ' This value is overwritten further down with a resource string, so the resource text is
        ' what stays on screen.
        Label21.Text = "ECUACIÓN DE LA CURVA"
        Label9.Text = "Seg"
        Label12.Text = "Seg"
        Label23.Text = "Seg"
        Label15.Text = "Amp S"
        Label16.Text = "Amp P"
        Label29.Text = "INFO  FABRICANTE"
        Label32.Text = "DATOS DE AJUSTES DEL RELÉ"

        ' Secondary forms get their window title first, then their headings and toolbar texts.
        ' Texts set here last until another translation routine runs.
        Form4_RESULT_NUM.Text = "Resultados Númericos"
        Form4_RESULT_NUM.Label45.Text = "RESULTADOS NUMÉRICOS "
        Form4_RESULT_NUM.Label49.Text = "ECUACIÓN DE LA CURVA:"

        Form4_RESULT_NUM.ToolStripButton1.Text = "Imprimir"
        Form4_RESULT_NUM.ToolStripButton1.ToolTipText = "Imprimir los Resultados Numéricos de la curva"

        ' In the scale window, the labels for the minimum and maximum current and time limits are
        ' translated. The values the user typed are not touched.
        Form3_ESCALA.Text = "Escala Gráfico Log Log"
        Form3_ESCALA.Label45.Text = "ESCALA EJES AMP / TIEMPO"
        Form3_ESCALA.Label4.Text = "Escala de Corriente"
        Form3_ESCALA.Label5.Text = "Escala de Tiempo"
        Form3_ESCALA.Label37.Text = "Min I:"
        Form3_ESCALA.Label1.Text = "Max I:"
        Form3_ESCALA.Label3.Text = "Min T:"
        Form3_ESCALA.Label2.Text = "Max T:"

        Form3_ESCALA.ToolStripButton1.Text = "Cambiar Escala"
        Form3_ESCALA.ToolStripButton1.ToolTipText = "Cambia los valores de los ejes del plano Log-Log"

        ' The coordination window's "Seg" unit labels are set one by one, three in all. Each label
        ' carries its own copy of the text.
        Form5_SELECTIVIDAD.Text = "Selectividad entre Curvas"
        Form5_SELECTIVIDAD.Label7.Text = "Imax de falla:"
        Form5_SELECTIVIDAD.Label12.Text = "Curva Aguas Arriba:"
        Form5_SELECTIVIDAD.Label15.Text = "Seg"
        Form5_SELECTIVIDAD.Label11.Text = "Curva Aguas Abajo:"
        Form5_SELECTIVIDAD.Label14.Text = "Seg"
        Form5_SELECTIVIDAD.Label16.Text = "Seg"
        Form5_SELECTIVIDAD.Label1.Text = " Nota: Se recomienda que el valor de ΔT este comprendido entre 0.2 y 0.4 Seg"

        Form5_SELECTIVIDAD.ToolStripButton1.Text = "Calcular"
        Form5_SELECTIVIDAD.ToolStripButton1.ToolTipText = "Permite Calcular el ΔT entre dos curvas"

        Form6_Acerca_de.Text = "Acerca de"
        ' The text spans three lines, joined with vbCrLf line breaks, so it shows as a block of
        ' lines in the About window.
        Form6_Acerca_de.Label1.Text = "Desarrollado por: Ing°.Juan Pérez Gómez" & vbCrLf & "        autor@correo.example" & vbCrLf & "        autor@empresa.example"

        ' In the load window, only the four load captions and the two plot and clear buttons are
        ' relabelled.
        Form7_ARRANQUE.Text = "Corriente de Arranque + Cargas"
        Form7_ARRANQUE.Label2.Text = "Carga 1"
        Form7_ARRANQUE.Label3.Text = "Carga 2"
        Form7_ARRANQUE.Label4.Text = "Carga 3"
        Form7_ARRANQUE.Label6.Text = "Carga 4"

        Form7_ARRANQUE.ToolStripButton1.Text = "Graficar Iarrq"
        Form7_ARRANQUE.ToolStripButton1.ToolTipText = "Grafica la corriente de arranque de las cargas"
        Form7_ARRANQUE.ToolStripButton2.Text = "Limpiar Gráfica"
        Form7_ARRANQUE.ToolStripButton2.ToolTipText = "Limpia la gráfica de la corriente de arranque de las cargas"

        ' On the report form, most field labels get a new position along with their text. In the
        ' first group, x falls as the Spanish text grows, for example "Tipo:" at 66 against
        ' "Fabricante:" at 30. This keeps the captions lined up on the layout chosen for this
        ' language.
        Form8_PUNTOS.Text = "Reporte"
        Form8_PUNTOS.Label1.Text = "NOTAS"
        Form8_PUNTOS.Label2.Text = "DATOS DE LA INSTALACIÓN:"
        Form8_PUNTOS.Label3.Text = "Nambre:"
        Form8_PUNTOS.Label3.Location = New Point(45, 28)
        Form8_PUNTOS.Label6.Text = "Dirección:"
        Form8_PUNTOS.Label6.Location = New Point(36, 59)
        Form8_PUNTOS.Label4.Text = "Substación:"
        Form8_PUNTOS.Label4.Location = New Point(19, 91)
        Form8_PUNTOS.Label5.Text = "Celda/Cubículo:"
        Form8_PUNTOS.Label5.Location = New Point(6, 123)
        Form8_PUNTOS.Label13.Text = "DATOS DEL EQUIPO DE PROTECCIÓN:"
        Form8_PUNTOS.Label12.Text = "Nambre:"
        Form8_PUNTOS.Label12.Location = New Point(45, 28)
        Form8_PUNTOS.Label10.Text = "Tipo:"
        Form8_PUNTOS.Label10.Location = New Point(66, 59)
        Form8_PUNTOS.Label11.Text = "Fabricante:"
        Form8_PUNTOS.Label11.Location = New Point(30, 91)
        Form8_PUNTOS.Label9.Text = "Modelo:"
        Form8_PUNTOS.Label9.Location = New Point(49, 122)
        Form8_PUNTOS.Label14.Text = "Serial:"
        Form8_PUNTOS.Label14.Location = New Point(57, 156)
        Form8_PUNTOS.Label22.Text = "DATOS DEL EQUIPO DE PRUEBAS:"
        Form8_PUNTOS.Label21.Text = "Fabricante:"
        Form8_PUNTOS.Label21.Location = New Point(31, 28)
        Form8_PUNTOS.Label18.Text = "Modelo:"
        Form8_PUNTOS.Label18.Location = New Point(50, 59)
        Form8_PUNTOS.Label16.Text = "Serial:"
        Form8_PUNTOS.Label16.Location = New Point(58, 94)
        ' The print and clear-table buttons on the report form follow the same Text and
        ' ToolTipText pattern as the main toolbar.
        Form8_PUNTOS.ToolStripButton1.Text = "Imprmir Reporte"
        Form8_PUNTOS.ToolStripButton1.ToolTipText = "Envia a imprimir el reporte"
        Form8_PUNTOS.ToolStripButton2.Text = "Limpiar Tabla"
        Form8_PUNTOS.ToolStripButton2.ToolTipText = "Limpia los datos de la Tabla de resultados"
        Form8_PUNTOS.Label25.Text = "Fecha de la Prueba:"
        Form8_PUNTOS.Label24.Text = "Hora de la Prueba:"
        Form8_PUNTOS.Label20.Text = "REORTE DE PRUEBAS"
        Form8_PUNTOS.Label26.Text = "Fecha:"
        Form8_PUNTOS.Label27.Text = "Hora:"
        Form8_PUNTOS.Label28.Text = "DATOS DEL AJUSTE"
        Form8_PUNTOS.Label29.Text = "TABLA DE RESULTADOS"
        Form8_PUNTOS.Label30.Text = "Punto"
        ' Each results column gets its heading twice: once on a label and once on the matching
        ' ColumnHeader of the results list. The two have to stay equal for the printed and the
        ' on-screen tables to match.
        Form8_PUNTOS.ColumnHeader2.Text = "Punto"
        Form8_PUNTOS.Label31.Text = "I Falla"
        Form8_PUNTOS.ColumnHeader1.Text = "I Falla"
        Form8_PUNTOS.Label32.Text = "T Disp (Seg)"
        Form8_PUNTOS.ColumnHeader3.Text = "T Disp (Seg)"
        Form8_PUNTOS.Label33.Text = "T Teórico (Seg)"
        Form8_PUNTOS.ColumnHeader4.Text = "T Teórico (Seg)"
        Form8_PUNTOS.Label34.Text = "Tol %"
        Form8_PUNTOS.ColumnHeader5.Text = "Tol %"
        Form8_PUNTOS.Label35.Text = "Diff T %"
        Form8_PUNTOS.ColumnHeader6.Text = "Diff T %"
        Form8_PUNTOS.Label36.Text = "Amp Prim"
        Form8_PUNTOS.ColumnHeader7.Text = "Amp Prim"
        Form8_PUNTOS.Label37.Text = "Estatus"
        Form8_PUNTOS.ColumnHeader8.Text = "Estatus"
        Form8_PUNTOS.Label38.Text = "TABLA DE RESULTADOS DE LAS PRUEBAS:"


        ' These two texts come from a resource class rather than literals. The class's lookup
        ' depends on the UI culture the calling handler sets just before this routine runs.
        Label21.Text = My.Resources.Español.Label21
        Label5.Text = My.Resources.Español.Label5


    End Sub

    ''' <summary>
    ''' The English and Spanish handlers differ only in culture code, routine and label text. Two
    ''' separate menu items per language run identical bodies.
    ''' </summary>
    Private Sub EnglishToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnglishToolStripMenuItem.Click
        ' Only the UI culture of the current thread is changed, so number and date formatting,
        ' which follow CurrentCulture, stay as they were.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("EN")
        TRANSLATE_ENGLISH()
        ' Label30 holds the code of the language now applied, "EN" here and "SP" for Spanish. It
        ' is written after translation, so the shown code matches the texts just assigned.
        Label30.Text = "EN"
    End Sub

    Private Sub EnglishToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles EnglishToolStripMenuItem1.Click
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("EN")
        TRANSLATE_ENGLISH()
        Label30.Text = "EN"
    End Sub


    Private Sub EspañolToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EspañolToolStripMenuItem.Click
        ' "ES" is a neutral culture. Lookups that honour the UI culture can use resources for that
        ' language, falling back to the default resources when none match.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("ES")
        ' Runs after the culture change, so the resource-based labels in the routine resolve
        ' against the Spanish UI culture.
        TRADUCIR_ESPAÑOL()
        Label30.Text = "SP"
    End Sub

    Private Sub EspañolToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles EspañolToolStripMenuItem1.Click
        ' Same steps as the other Spanish handler: set the culture, translate, then update the
        ' language code.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("ES")
        TRADUCIR_ESPAÑOL()
        Label30.Text = "SP"
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs)
        Form6_Acerca_de.Show()
    End Sub

End Class
