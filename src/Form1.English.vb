' Switches the user interface to English by overwriting captions, tooltip texts, chart axis titles
' and a few label positions on the main form and on the scale, numerical-results, selectivity,
' about, loads and report forms. The single method only assigns properties: it reads no state and
' computes nothing, so calling it again rewrites the same strings. The other forms are reached
' through their Visual Basic default instances, so the text lands only on those instances, and
' referring to one creates it if it does not yet exist. On each form it makes ToolTip2 the active
' tooltip component instead of ToolTip1. Two label texts come from the Ingles resource set rather
' than from literals.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each assignment replaces whatever caption the control held before, whether it came from the
    ''' designer or from another language routine. Within this method, a later assignment to the
    ''' same control overrides an earlier one.
    ''' </summary>
    Public Sub TRANSLATE_ENGLISH()

        ' MENU 
        Me.Text = "Control Panel"

        'CHART===================================================
        Chart1.Legends(0).Title = "ID Curves"

        ' Index 0 expects the chart to hold at least one chart area, and the line above expects at
        ' least one legend. Indexing an empty collection throws, which would stop the method
        ' before any of the later captions are set.
        Chart1.ChartAreas(0).AxisX.Title = "Current (Amp)"
        Chart1.ChartAreas(0).AxisY.Title = "Time (Sec)"

        ' Each form carries two tooltip components, and only the active one shows tips on hover.
        ' Turning ToolTip1 off and ToolTip2 on chooses which set of tips the user sees; setting
        ' Active does not change the tip texts themselves.
        ToolTip1.Active = False
        ToolTip2.Active = True

        ' Form3_ESCALA here is the default instance, created on first reference if needed. A later
        ' Show of that same default instance already carries this tooltip state, but a form built
        ' with New would not.
        Form3_ESCALA.ToolTip1.Active = False
        Form3_ESCALA.ToolTip2.Active = True

        Form4_RESULT_NUM.ToolTip1.Active = False
        Form4_RESULT_NUM.ToolTip2.Active = True

        Form5_SELECTIVIDAD.ToolTip1.Active = False
        Form5_SELECTIVIDAD.ToolTip2.Active = True

        Form7_ARRANQUE.ToolTip1.Active = False
        Form7_ARRANQUE.ToolTip2.Active = True

        Form8_PUNTOS.ToolTip1.Active = False
        Form8_PUNTOS.ToolTip2.Active = True


        ' Botones
        ToolStripDropDownButton3.Text = "Prim/Sec Val"
        ToolStripDropDownButton3.ToolTipText = "Select Primary or Secondary Values"


        ToolStripButton2.Text = "Numeric Calcul"
        ToolStripButton2.ToolTipText = "Numerical Calculations of the Graph Curves"

        ' Leading and trailing spaces in these captions are kept in the displayed text, so they
        ' widen the buttons; trimming them changes the toolbar layout.
        ToolStripButton7.Text = "Graph Scale "
        ToolStripButton7.ToolTipText = "Adjust the Log-Log Plot Scale"

        ToolStripButton1.Text = "  Graph Curves "
        ToolStripButton1.ToolTipText = "Graph Curves in the Log-Log Plot"

        ToolStripButton8.Text = " Clean Curve "
        ToolStripButton8.ToolTipText = "Clean the selected curve of the Log-Log plot"

        ToolStripDropDownButton2.Text = " BackColor "
        ToolStripDropDownButton2.ToolTipText = "Change the Backcolor the Plot"


        ToolStripSplitButton1.Text = "On/Off Cursor "
        ToolStripSplitButton1.ToolTipText = "Activate or deactivate the plot cursor"

        ToolStripButton10.Text = "Go to Selectivity"
        ToolStripButton10.ToolTipText = "Go to Window to calculate the Selectivity"

        ToolStripButton9.Text = "Go to Loads"
        ToolStripButton9.ToolTipText = "Go to Window for the calculation of I start + loads"


        ToolStripButton5.Text = "Go to Report "
        ToolStripButton5.ToolTipText = "Go to Window to Make a Report"

        ToolStripButton6.Text = " Clean Points "
        ToolStripButton6.ToolTipText = "Clean the plotted points of the Log-Log plot"

        ToolStripButton4.Text = " Graph  Points "
        ToolStripButton4.ToolTipText = "Graph Points in the Log-Log plot"

        'FILE MENU
        ToolStripButton14.Text = " Save Graph   "
        ToolStripButton14.ToolTipText = "Save Graph as Image"

        ToolStripButton12.Text = "  Print  Graph "
        ToolStripButton12.ToolTipText = "Print Graph"

        ' The language selector is translated too, so after this call even the control used to
        ' switch languages back reads in English.
        ToolStripDropDownButton1.Text = "Language"
        ToolStripDropDownButton1.ToolTipText = "Select the language"

        ToolStripDropDownButton4.Text = "Help "
        ToolStripDropDownButton4.ToolTipText = "Help"


        ToolStripButton13.Text = "Exit "
        ToolStripButton13.ToolTipText = "Exit"

        '**********************************************************
        'BACKCOLOR PLOT

        ValoresPrimariosToolStripMenuItem.Text = "Primary Values"
        ValoresPrimariosToolStripMenuItem.ToolTipText = "Select Primary Values"
        ' Both the plain and the numbered copy of each menu item get the same text and tooltip, so
        ' the duplicated entries show the same wording wherever each copy appears.
        ValoresPrimariosToolStripMenuItem1.Text = "Primary Values"
        ValoresPrimariosToolStripMenuItem1.ToolTipText = "Select Primary Values"
        ValoresSecundariosToolStripMenuItem.Text = "Secondary Values"
        ValoresSecundariosToolStripMenuItem.ToolTipText = "Select Secondary Values"
        ValoresSecundariosToolStripMenuItem1.Text = "Secondary Values"
        ValoresSecundariosToolStripMenuItem1.ToolTipText = "Select Secondary Values"

        FondoBlancoToolStripMenuItem.Text = "BackColor White"
        FondoBlancoToolStripMenuItem.ToolTipText = "Select the background of the plot in White color"
        FondoBlancoToolStripMenuItem1.Text = "BackColor White"
        FondoBlancoToolStripMenuItem1.ToolTipText = "Select the background of the plot in White color"
        FondoNegroToolStripMenuItem.Text = "BackColor Black"
        FondoNegroToolStripMenuItem.ToolTipText = "Select the background of the plot in Black color"
        FondoNegroToolStripMenuItem1.Text = "BackColor Black"
        FondoNegroToolStripMenuItem1.ToolTipText = "Select the background of the plot in Black color"

        ' These items get only Text; any tooltip text they already had is left as it was.
        ActivarCursorToolStripMenuItem.Text = "On/Off Cursor"
        AcercaDeToolStripMenuItem.Text = "About..."
        AcercaDeToolStripMenuItem1.Text = "About..."

        'MENÚ
        ARCHIVOToolStripMenuItem.Text = "FILE"
        GRAFICOToolStripMenuItem.Text = "GRAPH"
        OPCIONESToolStripMenuItem.Text = "OPTIONS"
        AYUDAToolStripMenuItem.Text = "HELP"
        NombreDelGráficoToolStripMenuItem.Text = "Plot Name"
        FondoDelPlanoToolStripMenuItem.Text = "BackColor plot"

        EscalaDelPlanoToolStripMenuItem.Text = "Graph Scale"
        ResultadoNúmericoToolStripMenuItem.Text = "Numerical Calculations"
        CálculoDeltaTiempoToolStripMenuItem.Text = "Go to Selectivity"
        CorrientesDeCargaToolStripMenuItem.Text = "Go to Loads"
        LimpiarToolStripMenuItem.Text = "Clean Curve"
        IdiomaToolStripMenuItem.Text = "Language"

        PrintToolStripMenuItem.Text = "Print Graph"
        SalvarToolStripMenuItem.Text = "Save Graph"
        SalirToolStripMenuItem.Text = "Exit"


        Label27.Text = "POINT"
        Label43.Text = "# Relay to graph:"

        Label40.Text = "Relay Name:"
        Label6.Text = "Standard:"
        Label7.Text = "Curve:"
        Label14.Text = "CT ratio"
        Label17.Text = "Graphic Ref. Volt:"
        Label20.Text = "Relay nominal Volt:"

        Label33.Text = "TEST POINTS"
        ' Label21 is assigned again at the end of the method from the resource set, so the caption
        ' shown after this method returns is the resource string, not this literal.
        Label21.Text = "EQUATION OF THE CURVE"
        Label9.Text = "Sec"
        Label12.Text = "Sec"
        Label23.Text = "Sec"
        Label15.Text = "S Amp"
        Label16.Text = "P Amp"
        Label29.Text = "MANUFACTURER INFO"
        Label32.Text = "RELAY SETTINGS DATA"

        'Numerical Results 
        Form4_RESULT_NUM.Text = "Numerical Results"
        ' Form4_RESULT_NUM has its own Label45, unrelated to the Label45 on Form3_ESCALA below;
        ' the names are unique only within each form.
        Form4_RESULT_NUM.Label45.Text = "NUMERICAL RESULTS"
        Form4_RESULT_NUM.Label49.Text = "EQUATION OF THE CURVE:"

        Form4_RESULT_NUM.ToolStripButton1.Text = "Print"
        Form4_RESULT_NUM.ToolStripButton1.ToolTipText = "Print the numerical results of the curve"

        'ESCALA
        Form3_ESCALA.Text = "Log-Log Plot Scale"
        Form3_ESCALA.Label45.Text = "SCALE AXES: AMP / TIME"
        Form3_ESCALA.Label4.Text = "Current Scale"
        Form3_ESCALA.Label5.Text = "Time Scale"

        Form3_ESCALA.Label37.Text = "Min I:"
        Form3_ESCALA.Label1.Text = "Max I:"
        Form3_ESCALA.Label3.Text = "Min T:"
        Form3_ESCALA.Label2.Text = "Max T:"

        Form3_ESCALA.ToolStripButton1.Text = "Change Scale"
        Form3_ESCALA.ToolStripButton1.ToolTipText = "Changes the values of the axes of the Log-Log plot"

        'SELECTIVIDAD
        Form5_SELECTIVIDAD.Text = "Selectivity between two Curves"
        ' Only captions change on the selectivity form; the values the user has already entered in
        ' its fields are not touched.
        Form5_SELECTIVIDAD.Label7.Text = "Max Fault Current:"
        Form5_SELECTIVIDAD.Label12.Text = "Upper Curve Name:"
        Form5_SELECTIVIDAD.Label15.Text = "Sec"
        Form5_SELECTIVIDAD.Label11.Text = "Lower Curve Name:"
        Form5_SELECTIVIDAD.Label14.Text = "Sec"
        Form5_SELECTIVIDAD.Label16.Text = "Sec"
        ' The 0.2 to 0.4 second range is shown only as advice; nothing in this method checks or
        ' enforces it.
        Form5_SELECTIVIDAD.Label1.Text = " Note: It is recommended that the value of ΔT be between 0.2 and 0.4 Sec"
        Form5_SELECTIVIDAD.ToolStripButton1.Text = "Calculate"
        Form5_SELECTIVIDAD.ToolStripButton1.ToolTipText = "It allows to calculate the ΔT between two curves"

        'ACERCA DE 
        Form6_Acerca_de.Text = "About"
        Form6_Acerca_de.Label1.Text = "Developed by: ENG.John Sample
        john.sample@mail.example
        john.sample@company.example"

        'CORRIENTE DE CARGAS
        Form7_ARRANQUE.Text = "Starting Currents + Loads"
        Form7_ARRANQUE.Label2.Text = "Load #1"
        Form7_ARRANQUE.Label3.Text = "Load #2"
        Form7_ARRANQUE.Label4.Text = "Load #3"
        Form7_ARRANQUE.Label6.Text = "Load #4"
        Form7_ARRANQUE.ToolStripButton1.Text = "Graph Istart"
        Form7_ARRANQUE.ToolStripButton1.ToolTipText = "Graph the starting current of the loads"
        Form7_ARRANQUE.ToolStripButton2.Text = "Clear Graph"
        Form7_ARRANQUE.ToolStripButton2.ToolTipText = "Cleans the graph of the starting current of the loads"

        'REPORTE

        Form8_PUNTOS.Text = "Report"
        Form8_PUNTOS.Label1.Text = "NOTES"
        Form8_PUNTOS.Label2.Text = "INSTALLATION DATA:"
        Form8_PUNTOS.Label3.Text = "Name:"
        ' Each report label gets a fixed position together with its English caption. Longer
        ' captions get smaller X values, for example "Name:" at 57 and "Cell/Cubicle:" at 26, so
        ' the right ends of the labels sit closer together despite their different widths.
        Form8_PUNTOS.Label3.Location = New System.Drawing.Point(57, 28)
        Form8_PUNTOS.Label6.Text = "Address:"
        Form8_PUNTOS.Label6.Location = New System.Drawing.Point(42, 59)
        Form8_PUNTOS.Label4.Text = "Substation:"
        Form8_PUNTOS.Label4.Location = New System.Drawing.Point(30, 91)
        Form8_PUNTOS.Label5.Text = "Cell/Cubicle:"
        Form8_PUNTOS.Label5.Location = New System.Drawing.Point(26, 123)
        Form8_PUNTOS.Label13.Text = "DATA OF PROTECTION DEVICE:"
        Form8_PUNTOS.Label12.Text = "Name:"
        ' Location is relative to the label's parent container, so this group reuses Y values near
        ' the first group's (28, 59, 91, ...) without overlapping, provided the two groups sit in
        ' different containers.
        Form8_PUNTOS.Label12.Location = New System.Drawing.Point(55, 28)
        Form8_PUNTOS.Label10.Text = "Type:"
        Form8_PUNTOS.Label10.Location = New System.Drawing.Point(61, 59)
        Form8_PUNTOS.Label11.Text = "Brand:"
        Form8_PUNTOS.Label11.Location = New System.Drawing.Point(53, 91)
        Form8_PUNTOS.Label9.Text = "Model:"
        Form8_PUNTOS.Label9.Location = New System.Drawing.Point(53, 122)
        Form8_PUNTOS.Label14.Text = "Serial:"
        Form8_PUNTOS.Label14.Location = New System.Drawing.Point(53, 156)
        Form8_PUNTOS.Label22.Text = "TEST EQUIPMENT DATA:"

        ' The print and clear buttons on the report form only get new captions here; what they do
        ' is unchanged.
        Form8_PUNTOS.ToolStripButton1.Text = "Print Report"
        Form8_PUNTOS.ToolStripButton1.ToolTipText = "Send the report to print"
        Form8_PUNTOS.ToolStripButton2.Text = "Clear Table"
        Form8_PUNTOS.ToolStripButton2.ToolTipText = "Clear the data in the Results Table"

        Form8_PUNTOS.Label21.Text = "Brand:"
        ' The test-equipment labels follow the same pattern, with "Brand:" and "Model:" at the
        ' same X of 53 because their captions are of similar length.
        Form8_PUNTOS.Label21.Location = New System.Drawing.Point(53, 28)
        Form8_PUNTOS.Label18.Text = "Model:"
        Form8_PUNTOS.Label18.Location = New System.Drawing.Point(53, 59)
        Form8_PUNTOS.Label16.Text = "Serial:"
        Form8_PUNTOS.Label16.Location = New System.Drawing.Point(53, 94)

        ' These two captions are pushed right by leading spaces inside the text rather than by a
        ' Location assignment.
        Form8_PUNTOS.Label25.Text = "         Test Date:"
        Form8_PUNTOS.Label24.Text = "         Test Time:"

        Form8_PUNTOS.Label20.Text = "TEST REPORT"

        Form8_PUNTOS.Label26.Text = "Date:"
        Form8_PUNTOS.Label27.Text = "Time:"

        Form8_PUNTOS.Label28.Text = "SETTING DATA"
        Form8_PUNTOS.Label29.Text = "RESULTS TABLE"

        Form8_PUNTOS.Label30.Text = "Point"
        ' Each results-table heading is set twice, once on a label and once on the matching list
        ' column header, so both places must be edited together to keep the headings the same.
        Form8_PUNTOS.ColumnHeader2.Text = "Point"

        Form8_PUNTOS.Label31.Text = "I Fault"
        Form8_PUNTOS.ColumnHeader1.Text = "I Fault"

        Form8_PUNTOS.Label32.Text = "Trip T (Sec)"
        Form8_PUNTOS.ColumnHeader3.Text = "Trip T (Sec)"

        Form8_PUNTOS.Label33.Text = "Theoretical T (Sec)"
        Form8_PUNTOS.ColumnHeader4.Text = "Theoretical T (Sec)"

        Form8_PUNTOS.Label34.Text = "Tol %"
        Form8_PUNTOS.ColumnHeader5.Text = "Tol %"

        Form8_PUNTOS.Label35.Text = "Diff Time %"
        Form8_PUNTOS.ColumnHeader6.Text = "Diff Time %"

        Form8_PUNTOS.Label36.Text = "Prim Amp"
        Form8_PUNTOS.ColumnHeader7.Text = "Prim Amp"

        Form8_PUNTOS.Label37.Text = "Status"
        Form8_PUNTOS.ColumnHeader8.Text = "Status"

        Form8_PUNTOS.Label38.Text = "TEST RESULTS TABLE:"

        ' My.Resources exposes each resource string as a typed property, so a misspelled resource
        ' name here fails at compile time rather than at run time.
        Label21.Text = My.Resources.Ingles.Label21
        Label5.Text = My.Resources.Ingles.Label5


    End Sub


End Class
