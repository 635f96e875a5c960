Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint1 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint2 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint3 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint4 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint5 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint6 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint7 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint8 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint9 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint10 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint11 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series12 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint12 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint13 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint14 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series15 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint15 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series16 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint16 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series17 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint17 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series18 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint18 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series19 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint19 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series20 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint20 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series21 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint21 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series22 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint22 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim Series23 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint23 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.EnglishToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EspañolToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton4 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.TutorialToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AcercaDeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PDFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ValoresPrimariosToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ValoresSecundariosToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.FondoBlancoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FondoNegroToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ActivarCursorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ARCHIVOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalvarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GRAFICOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NombreDelGráficoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.FondoDelPlanoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FondoBlancoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FondoNegroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EscalaDelPlanoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResultadoNúmericoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CálculoDeltaTiempoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CorrientesDeCargaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LimpiarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OPCIONESToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ValoresPrimariosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ValoresSecundariosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IdiomaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EspañolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AYUDAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TutorialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AcercaDeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.HelpProvider2 = New System.Windows.Forms.HelpProvider()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripContainer1
        '
        Me.HelpProvider1.SetShowHelp(Me.ToolStripContainer1.BottomToolStripPanel, CType(resources.GetObject("ToolStripContainer1.BottomToolStripPanel.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ToolStripContainer1.BottomToolStripPanel, CType(resources.GetObject("ToolStripContainer1.BottomToolStripPanel.ShowHelp1"), Boolean))
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.ToolStrip3)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.ToolStrip2)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.ToolStrip1)
        Me.HelpProvider2.SetShowHelp(Me.ToolStripContainer1.ContentPanel, CType(resources.GetObject("ToolStripContainer1.ContentPanel.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.ToolStripContainer1.ContentPanel, CType(resources.GetObject("ToolStripContainer1.ContentPanel.ShowHelp1"), Boolean))
        resources.ApplyResources(Me.ToolStripContainer1.ContentPanel, "ToolStripContainer1.ContentPanel")
        resources.ApplyResources(Me.ToolStripContainer1, "ToolStripContainer1")
        Me.HelpProvider1.SetShowHelp(Me.ToolStripContainer1.LeftToolStripPanel, CType(resources.GetObject("ToolStripContainer1.LeftToolStripPanel.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ToolStripContainer1.LeftToolStripPanel, CType(resources.GetObject("ToolStripContainer1.LeftToolStripPanel.ShowHelp1"), Boolean))
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.HelpProvider1.SetShowHelp(Me.ToolStripContainer1.RightToolStripPanel, CType(resources.GetObject("ToolStripContainer1.RightToolStripPanel.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ToolStripContainer1.RightToolStripPanel, CType(resources.GetObject("ToolStripContainer1.RightToolStripPanel.ShowHelp1"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.ToolStripContainer1, CType(resources.GetObject("ToolStripContainer1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ToolStripContainer1, CType(resources.GetObject("ToolStripContainer1.ShowHelp1"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.ToolStripContainer1.TopToolStripPanel, CType(resources.GetObject("ToolStripContainer1.TopToolStripPanel.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ToolStripContainer1.TopToolStripPanel, CType(resources.GetObject("ToolStripContainer1.TopToolStripPanel.ShowHelp1"), Boolean))
        '
        'ToolStrip3
        '
        Me.ToolStrip3.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.ToolStrip3, "ToolStrip3")
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton14, Me.ToolStripButton12, Me.ToolStripDropDownButton1, Me.ToolStripDropDownButton4, Me.ToolStripButton13})
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.HelpProvider1.SetShowHelp(Me.ToolStrip3, CType(resources.GetObject("ToolStrip3.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ToolStrip3, CType(resources.GetObject("ToolStrip3.ShowHelp1"), Boolean))
        '
        'ToolStripButton14
        '
        resources.ApplyResources(Me.ToolStripButton14, "ToolStripButton14")
        Me.ToolStripButton14.Image = Global.WindowsApp1.My.Resources.Resources.disqueteX32
        Me.ToolStripButton14.Name = "ToolStripButton14"
        '
        'ToolStripButton12
        '
        resources.ApplyResources(Me.ToolStripButton12, "ToolStripButton12")
        Me.ToolStripButton12.Image = Global.WindowsApp1.My.Resources.Resources.impresoraX321
        Me.ToolStripButton12.Name = "ToolStripButton12"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglishToolStripMenuItem1, Me.EspañolToolStripMenuItem1})
        resources.ApplyResources(Me.ToolStripDropDownButton1, "ToolStripDropDownButton1")
        Me.ToolStripDropDownButton1.Image = Global.WindowsApp1.My.Resources.Resources.traduccionX32
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        '
        'EnglishToolStripMenuItem1
        '
        Me.EnglishToolStripMenuItem1.Image = Global.WindowsApp1.My.Resources.Resources.united_kingdom_great_britain
        Me.EnglishToolStripMenuItem1.Name = "EnglishToolStripMenuItem1"
        resources.ApplyResources(Me.EnglishToolStripMenuItem1, "EnglishToolStripMenuItem1")
        '
        'EspañolToolStripMenuItem1
        '
        Me.EspañolToolStripMenuItem1.Image = Global.WindowsApp1.My.Resources.Resources.Spain_Flag
        Me.EspañolToolStripMenuItem1.Name = "EspañolToolStripMenuItem1"
        resources.ApplyResources(Me.EspañolToolStripMenuItem1, "EspañolToolStripMenuItem1")
        '
        'ToolStripDropDownButton4
        '
        Me.ToolStripDropDownButton4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TutorialToolStripMenuItem1, Me.AcercaDeToolStripMenuItem1, Me.PDFToolStripMenuItem})
        resources.ApplyResources(Me.ToolStripDropDownButton4, "ToolStripDropDownButton4")
        Me.ToolStripDropDownButton4.Image = Global.WindowsApp1.My.Resources.Resources.ayudaX321
        Me.ToolStripDropDownButton4.Name = "ToolStripDropDownButton4"
        '
        'TutorialToolStripMenuItem1
        '
        Me.TutorialToolStripMenuItem1.Image = Global.WindowsApp1.My.Resources.Resources.BooksX321
        Me.TutorialToolStripMenuItem1.Name = "TutorialToolStripMenuItem1"
        resources.ApplyResources(Me.TutorialToolStripMenuItem1, "TutorialToolStripMenuItem1")
        '
        'AcercaDeToolStripMenuItem1
        '
        Me.AcercaDeToolStripMenuItem1.Image = Global.WindowsApp1.My.Resources.Resources.BooksX321
        Me.AcercaDeToolStripMenuItem1.Name = "AcercaDeToolStripMenuItem1"
        resources.ApplyResources(Me.AcercaDeToolStripMenuItem1, "AcercaDeToolStripMenuItem1")
        '
        'PDFToolStripMenuItem
        '
        Me.PDFToolStripMenuItem.Name = "PDFToolStripMenuItem"
        resources.ApplyResources(Me.PDFToolStripMenuItem, "PDFToolStripMenuItem")
        '
        'ToolStripButton13
        '
        resources.ApplyResources(Me.ToolStripButton13, "ToolStripButton13")
        Me.ToolStripButton13.Image = Global.WindowsApp1.My.Resources.Resources.salidaX32
        Me.ToolStripButton13.Name = "ToolStripButton13"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        resources.ApplyResources(Me.ToolStrip2, "ToolStrip2")
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton4})
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.HelpProvider1.SetShowHelp(Me.ToolStrip2, CType(resources.GetObject("ToolStrip2.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ToolStrip2, CType(resources.GetObject("ToolStrip2.ShowHelp1"), Boolean))
        '
        'ToolStripButton5
        '
        resources.ApplyResources(Me.ToolStripButton5, "ToolStripButton5")
        Me.ToolStripButton5.Image = Global.WindowsApp1.My.Resources.Resources.REPORT_NEWX32
        Me.ToolStripButton5.Name = "ToolStripButton5"
        '
        'ToolStripButton6
        '
        resources.ApplyResources(Me.ToolStripButton6, "ToolStripButton6")
        Me.ToolStripButton6.Image = Global.WindowsApp1.My.Resources.Resources.BORRAR_PUNTOSX32
        Me.ToolStripButton6.Name = "ToolStripButton6"
        '
        'ToolStripButton4
        '
        resources.ApplyResources(Me.ToolStripButton4, "ToolStripButton4")
        Me.ToolStripButton4.Image = Global.WindowsApp1.My.Resources.Resources.GRAF_PUNTOSx32
        Me.ToolStripButton4.Name = "ToolStripButton4"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton3, Me.ToolStripButton2, Me.ToolStripButton7, Me.ToolStripButton1, Me.ToolStripButton8, Me.ToolStripDropDownButton2, Me.ToolStripSplitButton1, Me.ToolStripButton10, Me.ToolStripButton9})
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.HelpProvider1.SetShowHelp(Me.ToolStrip1, CType(resources.GetObject("ToolStrip1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.ToolStrip1, CType(resources.GetObject("ToolStrip1.ShowHelp1"), Boolean))
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ValoresPrimariosToolStripMenuItem1, Me.ValoresSecundariosToolStripMenuItem1})
        resources.ApplyResources(Me.ToolStripDropDownButton3, "ToolStripDropDownButton3")
        Me.ToolStripDropDownButton3.Image = Global.WindowsApp1.My.Resources.Resources.VAL_PySX32
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        '
        'ValoresPrimariosToolStripMenuItem1
        '
        Me.ValoresPrimariosToolStripMenuItem1.CheckOnClick = True
        Me.ValoresPrimariosToolStripMenuItem1.Name = "ValoresPrimariosToolStripMenuItem1"
        resources.ApplyResources(Me.ValoresPrimariosToolStripMenuItem1, "ValoresPrimariosToolStripMenuItem1")
        '
        'ValoresSecundariosToolStripMenuItem1
        '
        Me.ValoresSecundariosToolStripMenuItem1.CheckOnClick = True
        Me.ValoresSecundariosToolStripMenuItem1.Name = "ValoresSecundariosToolStripMenuItem1"
        resources.ApplyResources(Me.ValoresSecundariosToolStripMenuItem1, "ValoresSecundariosToolStripMenuItem1")
        '
        'ToolStripButton2
        '
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton2.Image = Global.WindowsApp1.My.Resources.Resources.calculador_NEWX32
        Me.ToolStripButton2.Name = "ToolStripButton2"
        '
        'ToolStripButton7
        '
        resources.ApplyResources(Me.ToolStripButton7, "ToolStripButton7")
        Me.ToolStripButton7.Image = Global.WindowsApp1.My.Resources.Resources.ESCALA_NEWX32
        Me.ToolStripButton7.Name = "ToolStripButton7"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.BackColor = System.Drawing.SystemColors.InactiveCaption
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton1.Image = Global.WindowsApp1.My.Resources.Resources.GRAFICARX32
        Me.ToolStripButton1.Name = "ToolStripButton1"
        '
        'ToolStripButton8
        '
        resources.ApplyResources(Me.ToolStripButton8, "ToolStripButton8")
        Me.ToolStripButton8.Image = Global.WindowsApp1.My.Resources.Resources.BORRAR_CURVASX32
        Me.ToolStripButton8.Name = "ToolStripButton8"
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FondoBlancoToolStripMenuItem1, Me.FondoNegroToolStripMenuItem1})
        resources.ApplyResources(Me.ToolStripDropDownButton2, "ToolStripDropDownButton2")
        Me.ToolStripDropDownButton2.Image = Global.WindowsApp1.My.Resources.Resources.Fondo_Plano_LOGX32
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        '
        'FondoBlancoToolStripMenuItem1
        '
        Me.FondoBlancoToolStripMenuItem1.Image = Global.WindowsApp1.My.Resources.Resources.Icon_FondoBlancoX32
        Me.FondoBlancoToolStripMenuItem1.Name = "FondoBlancoToolStripMenuItem1"
        resources.ApplyResources(Me.FondoBlancoToolStripMenuItem1, "FondoBlancoToolStripMenuItem1")
        '
        'FondoNegroToolStripMenuItem1
        '
        Me.FondoNegroToolStripMenuItem1.Image = Global.WindowsApp1.My.Resources.Resources.Icon_FondoNegroX32
        Me.FondoNegroToolStripMenuItem1.Name = "FondoNegroToolStripMenuItem1"
        resources.ApplyResources(Me.FondoNegroToolStripMenuItem1, "FondoNegroToolStripMenuItem1")
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActivarCursorToolStripMenuItem})
        resources.ApplyResources(Me.ToolStripSplitButton1, "ToolStripSplitButton1")
        Me.ToolStripSplitButton1.Image = Global.WindowsApp1.My.Resources.Resources.Icon_CursorX32
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        '
        'ActivarCursorToolStripMenuItem
        '
        Me.ActivarCursorToolStripMenuItem.CheckOnClick = True
        Me.ActivarCursorToolStripMenuItem.Name = "ActivarCursorToolStripMenuItem"
        resources.ApplyResources(Me.ActivarCursorToolStripMenuItem, "ActivarCursorToolStripMenuItem")
        '
        'ToolStripButton10
        '
        resources.ApplyResources(Me.ToolStripButton10, "ToolStripButton10")
        Me.ToolStripButton10.Image = Global.WindowsApp1.My.Resources.Resources.selectividad_new_1x32
        Me.ToolStripButton10.Name = "ToolStripButton10"
        '
        'ToolStripButton9
        '
        resources.ApplyResources(Me.ToolStripButton9, "ToolStripButton9")
        Me.ToolStripButton9.Image = Global.WindowsApp1.My.Resources.Resources.GRAF_Iarrq1
        Me.ToolStripButton9.Name = "ToolStripButton9"
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        Me.HelpProvider1.SetShowHelp(Me.TextBox1, CType(resources.GetObject("TextBox1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox1, CType(resources.GetObject("TextBox1.ShowHelp1"), Boolean))
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        Me.HelpProvider1.SetShowHelp(Me.TextBox2, CType(resources.GetObject("TextBox2.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox2, CType(resources.GetObject("TextBox2.ShowHelp1"), Boolean))
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Name = "Label1"
        Me.HelpProvider1.SetShowHelp(Me.Label1, CType(resources.GetObject("Label1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label1, CType(resources.GetObject("Label1.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip1"))
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Name = "Label2"
        Me.HelpProvider1.SetShowHelp(Me.Label2, CType(resources.GetObject("Label2.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label2, CType(resources.GetObject("Label2.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip1"))
        '
        'TextBox3
        '
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.Name = "TextBox3"
        Me.HelpProvider1.SetShowHelp(Me.TextBox3, CType(resources.GetObject("TextBox3.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox3, CType(resources.GetObject("TextBox3.ShowHelp1"), Boolean))
        '
        'TextBox4
        '
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.Name = "TextBox4"
        Me.HelpProvider1.SetShowHelp(Me.TextBox4, CType(resources.GetObject("TextBox4.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox4, CType(resources.GetObject("TextBox4.ShowHelp1"), Boolean))
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Name = "Label3"
        Me.HelpProvider1.SetShowHelp(Me.Label3, CType(resources.GetObject("Label3.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label3, CType(resources.GetObject("Label3.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip1"))
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Name = "Label4"
        Me.HelpProvider1.SetShowHelp(Me.Label4, CType(resources.GetObject("Label4.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label4, CType(resources.GetObject("Label4.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip1"))
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Name = "Label5"
        Me.HelpProvider1.SetShowHelp(Me.Label5, CType(resources.GetObject("Label5.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label5, CType(resources.GetObject("Label5.ShowHelp1"), Boolean))
        Me.ToolTip2.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip1"))
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.RadioButton5)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.RadioButton4)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.RadioButton3)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Name = "Panel1"
        Me.HelpProvider2.SetShowHelp(Me.Panel1, CType(resources.GetObject("Panel1.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Panel1, CType(resources.GetObject("Panel1.ShowHelp1"), Boolean))
        '
        'RadioButton5
        '
        resources.ApplyResources(Me.RadioButton5, "RadioButton5")
        Me.RadioButton5.Name = "RadioButton5"
        Me.HelpProvider1.SetShowHelp(Me.RadioButton5, CType(resources.GetObject("RadioButton5.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.RadioButton5, CType(resources.GetObject("RadioButton5.ShowHelp1"), Boolean))
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Image = Global.WindowsApp1.My.Resources.Resources.GE_Multilin
        Me.PictureBox5.Name = "PictureBox5"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox5, CType(resources.GetObject("PictureBox5.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox5, CType(resources.GetObject("PictureBox5.ShowHelp1"), Boolean))
        Me.PictureBox5.TabStop = False
        '
        'RadioButton4
        '
        resources.ApplyResources(Me.RadioButton4, "RadioButton4")
        Me.RadioButton4.Name = "RadioButton4"
        Me.HelpProvider1.SetShowHelp(Me.RadioButton4, CType(resources.GetObject("RadioButton4.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.RadioButton4, CType(resources.GetObject("RadioButton4.ShowHelp1"), Boolean))
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Image = Global.WindowsApp1.My.Resources.Resources.schneider_electric
        Me.PictureBox3.Name = "PictureBox3"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox3, CType(resources.GetObject("PictureBox3.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox3, CType(resources.GetObject("PictureBox3.ShowHelp1"), Boolean))
        Me.PictureBox3.TabStop = False
        '
        'RadioButton3
        '
        resources.ApplyResources(Me.RadioButton3, "RadioButton3")
        Me.RadioButton3.Name = "RadioButton3"
        Me.HelpProvider1.SetShowHelp(Me.RadioButton3, CType(resources.GetObject("RadioButton3.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.RadioButton3, CType(resources.GetObject("RadioButton3.ShowHelp1"), Boolean))
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = Global.WindowsApp1.My.Resources.Resources.SEL_Logo
        Me.PictureBox2.Name = "PictureBox2"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox2, CType(resources.GetObject("PictureBox2.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox2, CType(resources.GetObject("PictureBox2.ShowHelp1"), Boolean))
        Me.PictureBox2.TabStop = False
        '
        'RadioButton2
        '
        resources.ApplyResources(Me.RadioButton2, "RadioButton2")
        Me.RadioButton2.Name = "RadioButton2"
        Me.HelpProvider1.SetShowHelp(Me.RadioButton2, CType(resources.GetObject("RadioButton2.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.RadioButton2, CType(resources.GetObject("RadioButton2.ShowHelp1"), Boolean))
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = Global.WindowsApp1.My.Resources.Resources.LogoSiemens_new
        Me.PictureBox1.Name = "PictureBox1"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox1, CType(resources.GetObject("PictureBox1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox1, CType(resources.GetObject("PictureBox1.ShowHelp1"), Boolean))
        Me.PictureBox1.TabStop = False
        '
        'RadioButton1
        '
        resources.ApplyResources(Me.RadioButton1, "RadioButton1")
        Me.RadioButton1.Name = "RadioButton1"
        Me.HelpProvider1.SetShowHelp(Me.RadioButton1, CType(resources.GetObject("RadioButton1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.RadioButton1, CType(resources.GetObject("RadioButton1.ShowHelp1"), Boolean))
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Image = Global.WindowsApp1.My.Resources.Resources.abb_logoNEW
        Me.PictureBox4.Name = "PictureBox4"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox4, CType(resources.GetObject("PictureBox4.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox4, CType(resources.GetObject("PictureBox4.ShowHelp1"), Boolean))
        Me.PictureBox4.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.TextBox10)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.TextBox9)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.TextBox7)
        Me.Panel2.Controls.Add(Me.TextBox8)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Panel4)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        Me.HelpProvider2.SetShowHelp(Me.Panel2, CType(resources.GetObject("Panel2.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Panel2, CType(resources.GetObject("Panel2.ShowHelp1"), Boolean))
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.Name = "Label19"
        Me.HelpProvider1.SetShowHelp(Me.Label19, CType(resources.GetObject("Label19.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label19, CType(resources.GetObject("Label19.ShowHelp1"), Boolean))
        '
        'TextBox10
        '
        resources.ApplyResources(Me.TextBox10, "TextBox10")
        Me.TextBox10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox10.Name = "TextBox10"
        Me.HelpProvider1.SetShowHelp(Me.TextBox10, CType(resources.GetObject("TextBox10.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox10, CType(resources.GetObject("TextBox10.ShowHelp1"), Boolean))
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label20.Name = "Label20"
        Me.HelpProvider1.SetShowHelp(Me.Label20, CType(resources.GetObject("Label20.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label20, CType(resources.GetObject("Label20.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label20, resources.GetString("Label20.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Label20, resources.GetString("Label20.ToolTip1"))
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Name = "Label18"
        Me.HelpProvider1.SetShowHelp(Me.Label18, CType(resources.GetObject("Label18.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label18, CType(resources.GetObject("Label18.ShowHelp1"), Boolean))
        '
        'TextBox9
        '
        resources.ApplyResources(Me.TextBox9, "TextBox9")
        Me.TextBox9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox9.Name = "TextBox9"
        Me.HelpProvider1.SetShowHelp(Me.TextBox9, CType(resources.GetObject("TextBox9.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox9, CType(resources.GetObject("TextBox9.ShowHelp1"), Boolean))
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Name = "Label17"
        Me.HelpProvider1.SetShowHelp(Me.Label17, CType(resources.GetObject("Label17.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label17, CType(resources.GetObject("Label17.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label17, resources.GetString("Label17.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Label17, resources.GetString("Label17.ToolTip1"))
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.Name = "Label15"
        Me.HelpProvider1.SetShowHelp(Me.Label15, CType(resources.GetObject("Label15.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label15, CType(resources.GetObject("Label15.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label15, resources.GetString("Label15.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Label15, resources.GetString("Label15.ToolTip1"))
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.Name = "Label16"
        Me.HelpProvider1.SetShowHelp(Me.Label16, CType(resources.GetObject("Label16.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label16, CType(resources.GetObject("Label16.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label16, resources.GetString("Label16.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Label16, resources.GetString("Label16.ToolTip1"))
        '
        'TextBox7
        '
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox7.Name = "TextBox7"
        Me.HelpProvider1.SetShowHelp(Me.TextBox7, CType(resources.GetObject("TextBox7.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox7, CType(resources.GetObject("TextBox7.ShowHelp1"), Boolean))
        '
        'TextBox8
        '
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.ForeColor = System.Drawing.Color.Maroon
        Me.TextBox8.Name = "TextBox8"
        Me.HelpProvider1.SetShowHelp(Me.TextBox8, CType(resources.GetObject("TextBox8.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox8, CType(resources.GetObject("TextBox8.ShowHelp1"), Boolean))
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Name = "Label14"
        Me.HelpProvider1.SetShowHelp(Me.Label14, CType(resources.GetObject("Label14.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label14, CType(resources.GetObject("Label14.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label14, resources.GetString("Label14.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Label14, resources.GetString("Label14.ToolTip1"))
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        Me.HelpProvider2.SetShowHelp(Me.Panel4, CType(resources.GetObject("Panel4.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Panel4, CType(resources.GetObject("Panel4.ShowHelp1"), Boolean))
        '
        'Panel5
        '
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.PictureBox6)
        Me.Panel5.Name = "Panel5"
        Me.HelpProvider2.SetShowHelp(Me.Panel5, CType(resources.GetObject("Panel5.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Panel5, CType(resources.GetObject("Panel5.ShowHelp1"), Boolean))
        '
        'PictureBox6
        '
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Name = "PictureBox6"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox6, CType(resources.GetObject("PictureBox6.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox6, CType(resources.GetObject("PictureBox6.ShowHelp1"), Boolean))
        Me.PictureBox6.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.MidnightBlue
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label11)
        Me.Panel10.Controls.Add(Me.TextBox4)
        Me.Panel10.Controls.Add(Me.TextBox3)
        Me.Panel10.Controls.Add(Me.Label3)
        Me.Panel10.Controls.Add(Me.Label4)
        Me.Panel10.Controls.Add(Me.Label13)
        Me.Panel10.Controls.Add(Me.Label12)
        resources.ApplyResources(Me.Panel10, "Panel10")
        Me.Panel10.Name = "Panel10"
        Me.HelpProvider2.SetShowHelp(Me.Panel10, CType(resources.GetObject("Panel10.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Panel10, CType(resources.GetObject("Panel10.ShowHelp1"), Boolean))
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label11.Name = "Label11"
        Me.HelpProvider1.SetShowHelp(Me.Label11, CType(resources.GetObject("Label11.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label11, CType(resources.GetObject("Label11.ShowHelp1"), Boolean))
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label13.Name = "Label13"
        Me.HelpProvider1.SetShowHelp(Me.Label13, CType(resources.GetObject("Label13.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label13, CType(resources.GetObject("Label13.ShowHelp1"), Boolean))
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label12.Name = "Label12"
        Me.HelpProvider1.SetShowHelp(Me.Label12, CType(resources.GetObject("Label12.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label12, CType(resources.GetObject("Label12.ShowHelp1"), Boolean))
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.ForeColor = System.Drawing.Color.Navy
        Me.Label40.Name = "Label40"
        Me.HelpProvider1.SetShowHelp(Me.Label40, CType(resources.GetObject("Label40.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label40, CType(resources.GetObject("Label40.ShowHelp1"), Boolean))
        Me.ToolTip2.SetToolTip(Me.Label40, resources.GetString("Label40.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.Label40, resources.GetString("Label40.ToolTip1"))
        '
        'TextBox21
        '
        resources.ApplyResources(Me.TextBox21, "TextBox21")
        Me.TextBox21.Name = "TextBox21"
        Me.HelpProvider1.SetShowHelp(Me.TextBox21, CType(resources.GetObject("TextBox21.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox21, CType(resources.GetObject("TextBox21.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.TextBox21, resources.GetString("TextBox21.ToolTip"))
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.ForeColor = System.Drawing.Color.Navy
        Me.Label43.Name = "Label43"
        Me.HelpProvider1.SetShowHelp(Me.Label43, CType(resources.GetObject("Label43.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label43, CType(resources.GetObject("Label43.ShowHelp1"), Boolean))
        Me.ToolTip2.SetToolTip(Me.Label43, resources.GetString("Label43.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.Label43, resources.GetString("Label43.ToolTip1"))
        '
        'TextBox19
        '
        resources.ApplyResources(Me.TextBox19, "TextBox19")
        Me.TextBox19.Name = "TextBox19"
        Me.HelpProvider1.SetShowHelp(Me.TextBox19, CType(resources.GetObject("TextBox19.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox19, CType(resources.GetObject("TextBox19.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.TextBox19, resources.GetString("TextBox19.ToolTip"))
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Name = "Label10"
        Me.HelpProvider1.SetShowHelp(Me.Label10, CType(resources.GetObject("Label10.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label10, CType(resources.GetObject("Label10.ShowHelp1"), Boolean))
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Name = "Label9"
        Me.HelpProvider1.SetShowHelp(Me.Label9, CType(resources.GetObject("Label9.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label9, CType(resources.GetObject("Label9.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip1"))
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Name = "Label8"
        Me.HelpProvider1.SetShowHelp(Me.Label8, CType(resources.GetObject("Label8.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label8, CType(resources.GetObject("Label8.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip1"))
        '
        'ComboBox2
        '
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Name = "ComboBox2"
        Me.HelpProvider2.SetShowHelp(Me.ComboBox2, CType(resources.GetObject("ComboBox2.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.ComboBox2, CType(resources.GetObject("ComboBox2.ShowHelp1"), Boolean))
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Name = "Label7"
        Me.HelpProvider1.SetShowHelp(Me.Label7, CType(resources.GetObject("Label7.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label7, CType(resources.GetObject("Label7.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip1"))
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Name = "Label6"
        Me.HelpProvider1.SetShowHelp(Me.Label6, CType(resources.GetObject("Label6.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label6, CType(resources.GetObject("Label6.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip1"))
        '
        'Panel11
        '
        resources.ApplyResources(Me.Panel11, "Panel11")
        Me.Panel11.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.ComboBox1)
        Me.Panel11.Controls.Add(Me.Panel10)
        Me.Panel11.Controls.Add(Me.TextBox2)
        Me.Panel11.Controls.Add(Me.Label2)
        Me.Panel11.Controls.Add(Me.TextBox1)
        Me.Panel11.Controls.Add(Me.Label1)
        Me.Panel11.Controls.Add(Me.Label6)
        Me.Panel11.Controls.Add(Me.Label7)
        Me.Panel11.Controls.Add(Me.ComboBox2)
        Me.Panel11.Controls.Add(Me.Label8)
        Me.Panel11.Controls.Add(Me.Label9)
        Me.Panel11.Controls.Add(Me.Label10)
        Me.Panel11.Name = "Panel11"
        Me.HelpProvider2.SetShowHelp(Me.Panel11, CType(resources.GetObject("Panel11.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Panel11, CType(resources.GetObject("Panel11.ShowHelp1"), Boolean))
        '
        'ComboBox1
        '
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Name = "ComboBox1"
        Me.HelpProvider2.SetShowHelp(Me.ComboBox1, CType(resources.GetObject("ComboBox1.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.ComboBox1, CType(resources.GetObject("ComboBox1.ShowHelp1"), Boolean))
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.PrintToFile = True
        Me.PrintDialog1.UseEXDialog = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARCHIVOToolStripMenuItem, Me.GRAFICOToolStripMenuItem, Me.OPCIONESToolStripMenuItem, Me.AYUDAToolStripMenuItem})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.HelpProvider1.SetShowHelp(Me.MenuStrip1, CType(resources.GetObject("MenuStrip1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.MenuStrip1, CType(resources.GetObject("MenuStrip1.ShowHelp1"), Boolean))
        '
        'ARCHIVOToolStripMenuItem
        '
        Me.ARCHIVOToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem, Me.SalvarToolStripMenuItem, Me.SalirToolStripMenuItem})
        Me.ARCHIVOToolStripMenuItem.Name = "ARCHIVOToolStripMenuItem"
        resources.ApplyResources(Me.ARCHIVOToolStripMenuItem, "ARCHIVOToolStripMenuItem")
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = Global.WindowsApp1.My.Resources.Resources.impresoraX321
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        resources.ApplyResources(Me.PrintToolStripMenuItem, "PrintToolStripMenuItem")
        '
        'SalvarToolStripMenuItem
        '
        Me.SalvarToolStripMenuItem.Image = Global.WindowsApp1.My.Resources.Resources.disqueteX32
        Me.SalvarToolStripMenuItem.Name = "SalvarToolStripMenuItem"
        resources.ApplyResources(Me.SalvarToolStripMenuItem, "SalvarToolStripMenuItem")
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.Image = Global.WindowsApp1.My.Resources.Resources.salidaX32
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        resources.ApplyResources(Me.SalirToolStripMenuItem, "SalirToolStripMenuItem")
        '
        'GRAFICOToolStripMenuItem
        '
        Me.GRAFICOToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NombreDelGráficoToolStripMenuItem, Me.FondoDelPlanoToolStripMenuItem, Me.EscalaDelPlanoToolStripMenuItem, Me.ResultadoNúmericoToolStripMenuItem, Me.CálculoDeltaTiempoToolStripMenuItem, Me.CorrientesDeCargaToolStripMenuItem, Me.LimpiarToolStripMenuItem})
        Me.GRAFICOToolStripMenuItem.Name = "GRAFICOToolStripMenuItem"
        resources.ApplyResources(Me.GRAFICOToolStripMenuItem, "GRAFICOToolStripMenuItem")
        '
        'NombreDelGráficoToolStripMenuItem
        '
        Me.NombreDelGráficoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox1})
        Me.NombreDelGráficoToolStripMenuItem.Image = Global.WindowsApp1.My.Resources.Resources.estudiarX32
        Me.NombreDelGráficoToolStripMenuItem.Name = "NombreDelGráficoToolStripMenuItem"
        resources.ApplyResources(Me.NombreDelGráficoToolStripMenuItem, "NombreDelGráficoToolStripMenuItem")
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        resources.ApplyResources(Me.ToolStripTextBox1, "ToolStripTextBox1")
        '
        'FondoDelPlanoToolStripMenuItem
        '
        Me.FondoDelPlanoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FondoBlancoToolStripMenuItem, Me.FondoNegroToolStripMenuItem})
        Me.FondoDelPlanoToolStripMenuItem.Image = Global.WindowsApp1.My.Resources.Resources.Fondo_Plano_LOGX32
        Me.FondoDelPlanoToolStripMenuItem.Name = "FondoDelPlanoToolStripMenuItem"
        resources.ApplyResources(Me.FondoDelPlanoToolStripMenuItem, "FondoDelPlanoToolStripMenuItem")
        '
        'FondoBlancoToolStripMenuItem
        '
        Me.FondoBlancoToolStripMenuItem.CheckOnClick = True
        Me.FondoBlancoToolStripMenuItem.Name = "FondoBlancoToolStripMenuItem"
        resources.ApplyResources(Me.FondoBlancoToolStripMenuItem, "FondoBlancoToolStripMenuItem")
        '
        'FondoNegroToolStripMenuItem
        '
        Me.FondoNegroToolStripMenuItem.Checked = True
        Me.FondoNegroToolStripMenuItem.CheckOnClick = True
        Me.FondoNegroToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.FondoNegroToolStripMenuItem.Name = "FondoNegroToolStripMenuItem"
        resources.ApplyResources(Me.FondoNegroToolStripMenuItem, "FondoNegroToolStripMenuItem")
        '
        'EscalaDelPlanoToolStripMenuItem
        '
        Me.EscalaDelPlanoToolStripMenuItem.Image = Global.WindowsApp1.My.Resources.Resources.ESCALA_NEWX32
        Me.EscalaDelPlanoToolStripMenuItem.Name = "EscalaDelPlanoToolStripMenuItem"
        resources.ApplyResources(Me.EscalaDelPlanoToolStripMenuItem, "EscalaDelPlanoToolStripMenuItem")
        '
        'ResultadoNúmericoToolStripMenuItem
        '
        Me.ResultadoNúmericoToolStripMenuItem.Image = Global.WindowsApp1.My.Resources.Resources.calculador_NEWX32
        Me.ResultadoNúmericoToolStripMenuItem.Name = "ResultadoNúmericoToolStripMenuItem"
        resources.ApplyResources(Me.ResultadoNúmericoToolStripMenuItem, "ResultadoNúmericoToolStripMenuItem")
        '
        'CálculoDeltaTiempoToolStripMenuItem
        '
        Me.CálculoDeltaTiempoToolStripMenuItem.Image = Global.WindowsApp1.My.Resources.Resources.selectividad_new_1x32
        Me.CálculoDeltaTiempoToolStripMenuItem.Name = "CálculoDeltaTiempoToolStripMenuItem"
        resources.ApplyResources(Me.CálculoDeltaTiempoToolStripMenuItem, "CálculoDeltaTiempoToolStripMenuItem")
        '
        'CorrientesDeCargaToolStripMenuItem
        '
        Me.CorrientesDeCargaToolStripMenuItem.Image = Global.WindowsApp1.My.Resources.Resources.GRAF_Iarrq1
        Me.CorrientesDeCargaToolStripMenuItem.Name = "CorrientesDeCargaToolStripMenuItem"
        resources.ApplyResources(Me.CorrientesDeCargaToolStripMenuItem, "CorrientesDeCargaToolStripMenuItem")
        '
        'LimpiarToolStripMenuItem
        '
        Me.LimpiarToolStripMenuItem.Image = Global.WindowsApp1.My.Resources.Resources.BORRAR_CURVASX32
        Me.LimpiarToolStripMenuItem.Name = "LimpiarToolStripMenuItem"
        resources.ApplyResources(Me.LimpiarToolStripMenuItem, "LimpiarToolStripMenuItem")
        '
        'OPCIONESToolStripMenuItem
        '
        Me.OPCIONESToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ValoresPrimariosToolStripMenuItem, Me.ValoresSecundariosToolStripMenuItem, Me.IdiomaToolStripMenuItem})
        Me.OPCIONESToolStripMenuItem.Name = "OPCIONESToolStripMenuItem"
        resources.ApplyResources(Me.OPCIONESToolStripMenuItem, "OPCIONESToolStripMenuItem")
        '
        'ValoresPrimariosToolStripMenuItem
        '
        Me.ValoresPrimariosToolStripMenuItem.CheckOnClick = True
        Me.ValoresPrimariosToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ValoresPrimariosToolStripMenuItem.Name = "ValoresPrimariosToolStripMenuItem"
        resources.ApplyResources(Me.ValoresPrimariosToolStripMenuItem, "ValoresPrimariosToolStripMenuItem")
        '
        'ValoresSecundariosToolStripMenuItem
        '
        Me.ValoresSecundariosToolStripMenuItem.CheckOnClick = True
        Me.ValoresSecundariosToolStripMenuItem.Name = "ValoresSecundariosToolStripMenuItem"
        resources.ApplyResources(Me.ValoresSecundariosToolStripMenuItem, "ValoresSecundariosToolStripMenuItem")
        '
        'IdiomaToolStripMenuItem
        '
        Me.IdiomaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglishToolStripMenuItem, Me.EspañolToolStripMenuItem})
        Me.IdiomaToolStripMenuItem.Image = Global.WindowsApp1.My.Resources.Resources.traduccionX32
        Me.IdiomaToolStripMenuItem.Name = "IdiomaToolStripMenuItem"
        resources.ApplyResources(Me.IdiomaToolStripMenuItem, "IdiomaToolStripMenuItem")
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.Image = Global.WindowsApp1.My.Resources.Resources.united_kingdom_great_britain
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        resources.ApplyResources(Me.EnglishToolStripMenuItem, "EnglishToolStripMenuItem")
        '
        'EspañolToolStripMenuItem
        '
        Me.EspañolToolStripMenuItem.Image = Global.WindowsApp1.My.Resources.Resources.Spain_Flag
        Me.EspañolToolStripMenuItem.Name = "EspañolToolStripMenuItem"
        resources.ApplyResources(Me.EspañolToolStripMenuItem, "EspañolToolStripMenuItem")
        '
        'AYUDAToolStripMenuItem
        '
        Me.AYUDAToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TutorialToolStripMenuItem, Me.AcercaDeToolStripMenuItem})
        Me.AYUDAToolStripMenuItem.Name = "AYUDAToolStripMenuItem"
        resources.ApplyResources(Me.AYUDAToolStripMenuItem, "AYUDAToolStripMenuItem")
        '
        'TutorialToolStripMenuItem
        '
        Me.TutorialToolStripMenuItem.Image = Global.WindowsApp1.My.Resources.Resources.BooksX321
        Me.TutorialToolStripMenuItem.Name = "TutorialToolStripMenuItem"
        resources.ApplyResources(Me.TutorialToolStripMenuItem, "TutorialToolStripMenuItem")
        '
        'AcercaDeToolStripMenuItem
        '
        Me.AcercaDeToolStripMenuItem.Image = Global.WindowsApp1.My.Resources.Resources.BooksX321
        Me.AcercaDeToolStripMenuItem.Name = "AcercaDeToolStripMenuItem"
        resources.ApplyResources(Me.AcercaDeToolStripMenuItem, "AcercaDeToolStripMenuItem")
        '
        'SaveFileDialog1
        '
        resources.ApplyResources(Me.SaveFileDialog1, "SaveFileDialog1")
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.ForeColor = System.Drawing.SystemColors.Control
        Me.Label30.Name = "Label30"
        Me.HelpProvider1.SetShowHelp(Me.Label30, CType(resources.GetObject("Label30.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label30, CType(resources.GetObject("Label30.ShowHelp1"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label30, resources.GetString("Label30.ToolTip"))
        Me.ToolTip2.SetToolTip(Me.Label30, resources.GetString("Label30.ToolTip1"))
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Name = "Label23"
        Me.HelpProvider1.SetShowHelp(Me.Label23, CType(resources.GetObject("Label23.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label23, CType(resources.GetObject("Label23.ShowHelp1"), Boolean))
        Me.ToolTip2.SetToolTip(Me.Label23, resources.GetString("Label23.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.Label23, resources.GetString("Label23.ToolTip1"))
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Name = "Label22"
        Me.HelpProvider1.SetShowHelp(Me.Label22, CType(resources.GetObject("Label22.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label22, CType(resources.GetObject("Label22.ShowHelp1"), Boolean))
        Me.ToolTip2.SetToolTip(Me.Label22, resources.GetString("Label22.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.Label22, resources.GetString("Label22.ToolTip1"))
        '
        'Label29
        '
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label29.Name = "Label29"
        Me.HelpProvider1.SetShowHelp(Me.Label29, CType(resources.GetObject("Label29.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label29, CType(resources.GetObject("Label29.ShowHelp1"), Boolean))
        Me.ToolTip2.SetToolTip(Me.Label29, resources.GetString("Label29.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.Label29, resources.GetString("Label29.ToolTip1"))
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Name = "Label27"
        Me.HelpProvider1.SetShowHelp(Me.Label27, CType(resources.GetObject("Label27.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label27, CType(resources.GetObject("Label27.ShowHelp1"), Boolean))
        Me.ToolTip2.SetToolTip(Me.Label27, resources.GetString("Label27.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.Label27, resources.GetString("Label27.ToolTip1"))
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Name = "Label21"
        Me.HelpProvider1.SetShowHelp(Me.Label21, CType(resources.GetObject("Label21.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label21, CType(resources.GetObject("Label21.ShowHelp1"), Boolean))
        Me.ToolTip2.SetToolTip(Me.Label21, resources.GetString("Label21.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.Label21, resources.GetString("Label21.ToolTip1"))
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Name = "Label33"
        Me.HelpProvider1.SetShowHelp(Me.Label33, CType(resources.GetObject("Label33.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label33, CType(resources.GetObject("Label33.ShowHelp1"), Boolean))
        Me.ToolTip2.SetToolTip(Me.Label33, resources.GetString("Label33.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.Label33, resources.GetString("Label33.ToolTip1"))
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Name = "Label32"
        Me.HelpProvider1.SetShowHelp(Me.Label32, CType(resources.GetObject("Label32.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label32, CType(resources.GetObject("Label32.ShowHelp1"), Boolean))
        Me.ToolTip2.SetToolTip(Me.Label32, resources.GetString("Label32.ToolTip"))
        Me.ToolTip1.SetToolTip(Me.Label32, resources.GetString("Label32.ToolTip1"))
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Panel3
        '
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.PictureBox7)
        Me.Panel3.Name = "Panel3"
        Me.HelpProvider2.SetShowHelp(Me.Panel3, CType(resources.GetObject("Panel3.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Panel3, CType(resources.GetObject("Panel3.ShowHelp1"), Boolean))
        '
        'PictureBox7
        '
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Name = "PictureBox7"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox7, CType(resources.GetObject("PictureBox7.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox7, CType(resources.GetObject("PictureBox7.ShowHelp1"), Boolean))
        Me.PictureBox7.TabStop = False
        '
        'CheckBox10
        '
        resources.ApplyResources(Me.CheckBox10, "CheckBox10")
        Me.CheckBox10.BackColor = System.Drawing.Color.Fuchsia
        Me.CheckBox10.Name = "CheckBox10"
        Me.HelpProvider1.SetShowHelp(Me.CheckBox10, CType(resources.GetObject("CheckBox10.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.CheckBox10, CType(resources.GetObject("CheckBox10.ShowHelp1"), Boolean))
        Me.CheckBox10.UseVisualStyleBackColor = False
        '
        'TextBox29
        '
        resources.ApplyResources(Me.TextBox29, "TextBox29")
        Me.TextBox29.Name = "TextBox29"
        Me.HelpProvider1.SetShowHelp(Me.TextBox29, CType(resources.GetObject("TextBox29.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox29, CType(resources.GetObject("TextBox29.ShowHelp1"), Boolean))
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label50.Name = "Label50"
        Me.HelpProvider1.SetShowHelp(Me.Label50, CType(resources.GetObject("Label50.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label50, CType(resources.GetObject("Label50.ShowHelp1"), Boolean))
        '
        'TextBox30
        '
        resources.ApplyResources(Me.TextBox30, "TextBox30")
        Me.TextBox30.Name = "TextBox30"
        Me.HelpProvider1.SetShowHelp(Me.TextBox30, CType(resources.GetObject("TextBox30.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox30, CType(resources.GetObject("TextBox30.ShowHelp1"), Boolean))
        '
        'CheckBox9
        '
        resources.ApplyResources(Me.CheckBox9, "CheckBox9")
        Me.CheckBox9.BackColor = System.Drawing.Color.Fuchsia
        Me.CheckBox9.Name = "CheckBox9"
        Me.HelpProvider1.SetShowHelp(Me.CheckBox9, CType(resources.GetObject("CheckBox9.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.CheckBox9, CType(resources.GetObject("CheckBox9.ShowHelp1"), Boolean))
        Me.CheckBox9.UseVisualStyleBackColor = False
        '
        'TextBox27
        '
        resources.ApplyResources(Me.TextBox27, "TextBox27")
        Me.TextBox27.Name = "TextBox27"
        Me.HelpProvider1.SetShowHelp(Me.TextBox27, CType(resources.GetObject("TextBox27.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox27, CType(resources.GetObject("TextBox27.ShowHelp1"), Boolean))
        '
        'TextBox28
        '
        resources.ApplyResources(Me.TextBox28, "TextBox28")
        Me.TextBox28.Name = "TextBox28"
        Me.HelpProvider1.SetShowHelp(Me.TextBox28, CType(resources.GetObject("TextBox28.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox28, CType(resources.GetObject("TextBox28.ShowHelp1"), Boolean))
        '
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.BackColor = System.Drawing.Color.Fuchsia
        Me.CheckBox5.Name = "CheckBox5"
        Me.HelpProvider1.SetShowHelp(Me.CheckBox5, CType(resources.GetObject("CheckBox5.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.CheckBox5, CType(resources.GetObject("CheckBox5.ShowHelp1"), Boolean))
        Me.CheckBox5.UseVisualStyleBackColor = False
        '
        'TextBox17
        '
        resources.ApplyResources(Me.TextBox17, "TextBox17")
        Me.TextBox17.Name = "TextBox17"
        Me.HelpProvider1.SetShowHelp(Me.TextBox17, CType(resources.GetObject("TextBox17.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox17, CType(resources.GetObject("TextBox17.ShowHelp1"), Boolean))
        '
        'TextBox18
        '
        resources.ApplyResources(Me.TextBox18, "TextBox18")
        Me.TextBox18.Name = "TextBox18"
        Me.HelpProvider1.SetShowHelp(Me.TextBox18, CType(resources.GetObject("TextBox18.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox18, CType(resources.GetObject("TextBox18.ShowHelp1"), Boolean))
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.BackColor = System.Drawing.Color.Fuchsia
        Me.CheckBox4.Name = "CheckBox4"
        Me.HelpProvider1.SetShowHelp(Me.CheckBox4, CType(resources.GetObject("CheckBox4.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.CheckBox4, CType(resources.GetObject("CheckBox4.ShowHelp1"), Boolean))
        Me.CheckBox4.UseVisualStyleBackColor = False
        '
        'TextBox15
        '
        resources.ApplyResources(Me.TextBox15, "TextBox15")
        Me.TextBox15.Name = "TextBox15"
        Me.HelpProvider1.SetShowHelp(Me.TextBox15, CType(resources.GetObject("TextBox15.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox15, CType(resources.GetObject("TextBox15.ShowHelp1"), Boolean))
        '
        'CheckBox8
        '
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.BackColor = System.Drawing.Color.Fuchsia
        Me.CheckBox8.Name = "CheckBox8"
        Me.HelpProvider1.SetShowHelp(Me.CheckBox8, CType(resources.GetObject("CheckBox8.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.CheckBox8, CType(resources.GetObject("CheckBox8.ShowHelp1"), Boolean))
        Me.CheckBox8.UseVisualStyleBackColor = False
        '
        'TextBox16
        '
        resources.ApplyResources(Me.TextBox16, "TextBox16")
        Me.TextBox16.Name = "TextBox16"
        Me.HelpProvider1.SetShowHelp(Me.TextBox16, CType(resources.GetObject("TextBox16.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox16, CType(resources.GetObject("TextBox16.ShowHelp1"), Boolean))
        '
        'TextBox25
        '
        resources.ApplyResources(Me.TextBox25, "TextBox25")
        Me.TextBox25.Name = "TextBox25"
        Me.HelpProvider1.SetShowHelp(Me.TextBox25, CType(resources.GetObject("TextBox25.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox25, CType(resources.GetObject("TextBox25.ShowHelp1"), Boolean))
        '
        'TextBox26
        '
        resources.ApplyResources(Me.TextBox26, "TextBox26")
        Me.TextBox26.Name = "TextBox26"
        Me.HelpProvider1.SetShowHelp(Me.TextBox26, CType(resources.GetObject("TextBox26.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox26, CType(resources.GetObject("TextBox26.ShowHelp1"), Boolean))
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.BackColor = System.Drawing.Color.Fuchsia
        Me.CheckBox3.Name = "CheckBox3"
        Me.HelpProvider1.SetShowHelp(Me.CheckBox3, CType(resources.GetObject("CheckBox3.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.CheckBox3, CType(resources.GetObject("CheckBox3.ShowHelp1"), Boolean))
        Me.CheckBox3.UseVisualStyleBackColor = False
        '
        'TextBox13
        '
        resources.ApplyResources(Me.TextBox13, "TextBox13")
        Me.TextBox13.Name = "TextBox13"
        Me.HelpProvider1.SetShowHelp(Me.TextBox13, CType(resources.GetObject("TextBox13.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox13, CType(resources.GetObject("TextBox13.ShowHelp1"), Boolean))
        '
        'CheckBox6
        '
        resources.ApplyResources(Me.CheckBox6, "CheckBox6")
        Me.CheckBox6.BackColor = System.Drawing.Color.Fuchsia
        Me.CheckBox6.Name = "CheckBox6"
        Me.HelpProvider1.SetShowHelp(Me.CheckBox6, CType(resources.GetObject("CheckBox6.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.CheckBox6, CType(resources.GetObject("CheckBox6.ShowHelp1"), Boolean))
        Me.CheckBox6.UseVisualStyleBackColor = False
        '
        'TextBox14
        '
        resources.ApplyResources(Me.TextBox14, "TextBox14")
        Me.TextBox14.Name = "TextBox14"
        Me.HelpProvider1.SetShowHelp(Me.TextBox14, CType(resources.GetObject("TextBox14.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox14, CType(resources.GetObject("TextBox14.ShowHelp1"), Boolean))
        '
        'TextBox20
        '
        resources.ApplyResources(Me.TextBox20, "TextBox20")
        Me.TextBox20.Name = "TextBox20"
        Me.HelpProvider1.SetShowHelp(Me.TextBox20, CType(resources.GetObject("TextBox20.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox20, CType(resources.GetObject("TextBox20.ShowHelp1"), Boolean))
        '
        'TextBox22
        '
        resources.ApplyResources(Me.TextBox22, "TextBox22")
        Me.TextBox22.Name = "TextBox22"
        Me.HelpProvider1.SetShowHelp(Me.TextBox22, CType(resources.GetObject("TextBox22.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox22, CType(resources.GetObject("TextBox22.ShowHelp1"), Boolean))
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.BackColor = System.Drawing.Color.Fuchsia
        Me.CheckBox2.Name = "CheckBox2"
        Me.HelpProvider1.SetShowHelp(Me.CheckBox2, CType(resources.GetObject("CheckBox2.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.CheckBox2, CType(resources.GetObject("CheckBox2.ShowHelp1"), Boolean))
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'TextBox11
        '
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        Me.HelpProvider1.SetShowHelp(Me.TextBox11, CType(resources.GetObject("TextBox11.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox11, CType(resources.GetObject("TextBox11.ShowHelp1"), Boolean))
        '
        'TextBox12
        '
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.Name = "TextBox12"
        Me.HelpProvider1.SetShowHelp(Me.TextBox12, CType(resources.GetObject("TextBox12.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox12, CType(resources.GetObject("TextBox12.ShowHelp1"), Boolean))
        '
        'TextBox6
        '
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        Me.HelpProvider1.SetShowHelp(Me.TextBox6, CType(resources.GetObject("TextBox6.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox6, CType(resources.GetObject("TextBox6.ShowHelp1"), Boolean))
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.BackColor = System.Drawing.Color.Fuchsia
        Me.CheckBox1.Name = "CheckBox1"
        Me.HelpProvider1.SetShowHelp(Me.CheckBox1, CType(resources.GetObject("CheckBox1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.CheckBox1, CType(resources.GetObject("CheckBox1.ShowHelp1"), Boolean))
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'TextBox5
        '
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        Me.HelpProvider1.SetShowHelp(Me.TextBox5, CType(resources.GetObject("TextBox5.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.TextBox5, CType(resources.GetObject("TextBox5.ShowHelp1"), Boolean))
        '
        'Chart1
        '
        Me.Chart1.BackColor = System.Drawing.SystemColors.Control
        Me.Chart1.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.Center
        ChartArea1.AlignmentOrientation = CType((System.Windows.Forms.DataVisualization.Charting.AreaAlignmentOrientations.Vertical Or System.Windows.Forms.DataVisualization.Charting.AreaAlignmentOrientations.Horizontal), System.Windows.Forms.DataVisualization.Charting.AreaAlignmentOrientations)
        ChartArea1.AxisX.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea1.AxisX.IsLogarithmic = True
        ChartArea1.AxisX.IsStartedFromZero = False
        ChartArea1.AxisX.LabelStyle.Format = "0.00"
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX.Maximum = 100.0R
        ChartArea1.AxisX.Minimum = 0.1R
        ChartArea1.AxisX.MinorGrid.Enabled = True
        ChartArea1.AxisX.MinorGrid.Interval = 1.0R
        ChartArea1.AxisX.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisX.Title = "Corriente (Amp)"
        ChartArea1.AxisY.IsLogarithmic = True
        ChartArea1.AxisY.IsStartedFromZero = False
        ChartArea1.AxisY.LabelStyle.Format = "0.00"
        ChartArea1.AxisY.MajorGrid.Interval = 1.0R
        ChartArea1.AxisY.MajorGrid.IntervalType = System.Windows.Forms.DataVisualization.Charting.DateTimeIntervalType.Number
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY.MajorTickMark.Interval = 1.0R
        ChartArea1.AxisY.MinorGrid.Enabled = True
        ChartArea1.AxisY.MinorGrid.Interval = 1.0R
        ChartArea1.AxisY.MinorGrid.LineColor = System.Drawing.Color.Gray
        ChartArea1.AxisY.Title = "Tiempo (Seg)"
        ChartArea1.BackColor = System.Drawing.Color.Black
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        resources.ApplyResources(Me.Chart1, "Chart1")
        Legend1.BackColor = System.Drawing.SystemColors.Control
        Legend1.BorderColor = System.Drawing.Color.Black
        Legend1.DockedToChartArea = "ChartArea1"
        Legend1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend1.IsTextAutoFit = False
        Legend1.ItemColumnSpacing = 10
        Legend1.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Column
        Legend1.Name = "Legend1"
        Legend1.Title = "ID Curvas"
        Legend1.TitleBackColor = System.Drawing.SystemColors.Control
        Legend1.TitleFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Name = "Chart1"
        Series1.BackImageTransparentColor = System.Drawing.Color.Fuchsia
        Series1.BackSecondaryColor = System.Drawing.Color.Fuchsia
        Series1.BorderWidth = 3
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series1.Color = System.Drawing.Color.Fuchsia
        Series1.EmptyPointStyle.LabelBackColor = System.Drawing.Color.Blue
        Series1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series1.LabelBackColor = System.Drawing.Color.Red
        Series1.LabelBorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series1.LabelForeColor = System.Drawing.Color.Transparent
        Series1.Legend = "Legend1"
        Series1.MarkerColor = System.Drawing.Color.White
        Series1.MarkerImageTransparentColor = System.Drawing.Color.White
        Series1.MarkerSize = 1
        Series1.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series1.Name = "              "
        DataPoint1.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.Center
        DataPoint1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataPoint1.BorderWidth = 3
        DataPoint1.IsEmpty = True
        DataPoint1.IsValueShownAsLabel = False
        DataPoint1.IsVisibleInLegend = False
        DataPoint1.LabelBackColor = System.Drawing.SystemColors.Control
        DataPoint1.LabelBorderColor = System.Drawing.SystemColors.Control
        DataPoint1.LegendText = ""
        DataPoint1.MarkerColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataPoint1.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series1.Points.Add(DataPoint1)
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.IsVisibleInLegend = False
        Series2.Legend = "Legend1"
        Series2.Name = "Series2"
        DataPoint2.IsEmpty = True
        Series2.Points.Add(DataPoint2)
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.IsVisibleInLegend = False
        Series3.Legend = "Legend1"
        Series3.Name = "Series3"
        DataPoint3.IsEmpty = True
        Series3.Points.Add(DataPoint3)
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.IsVisibleInLegend = False
        Series4.Legend = "Legend1"
        Series4.Name = "Series4"
        DataPoint4.IsEmpty = True
        Series4.Points.Add(DataPoint4)
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series5.IsVisibleInLegend = False
        Series5.Legend = "Legend1"
        Series5.Name = "Series5"
        DataPoint5.IsEmpty = True
        Series5.Points.Add(DataPoint5)
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series6.IsVisibleInLegend = False
        Series6.Legend = "Legend1"
        Series6.Name = "Series6"
        DataPoint6.IsEmpty = True
        Series6.Points.Add(DataPoint6)
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series7.IsVisibleInLegend = False
        Series7.Legend = "Legend1"
        Series7.Name = "Series7"
        DataPoint7.IsEmpty = True
        Series7.Points.Add(DataPoint7)
        Series8.ChartArea = "ChartArea1"
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series8.IsVisibleInLegend = False
        Series8.Legend = "Legend1"
        Series8.Name = "Series8"
        DataPoint8.IsEmpty = True
        Series8.Points.Add(DataPoint8)
        Series9.ChartArea = "ChartArea1"
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series9.IsVisibleInLegend = False
        Series9.Legend = "Legend1"
        Series9.Name = "Series9"
        DataPoint9.IsEmpty = True
        Series9.Points.Add(DataPoint9)
        Series10.ChartArea = "ChartArea1"
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series10.IsVisibleInLegend = False
        Series10.Legend = "Legend1"
        Series10.Name = "Series10"
        DataPoint10.IsEmpty = True
        Series10.Points.Add(DataPoint10)
        Series11.ChartArea = "ChartArea1"
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series11.IsVisibleInLegend = False
        Series11.Legend = "Legend1"
        Series11.Name = "Series11"
        DataPoint11.IsEmpty = True
        Series11.Points.Add(DataPoint11)
        Series12.ChartArea = "ChartArea1"
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series12.IsVisibleInLegend = False
        Series12.Legend = "Legend1"
        Series12.Name = "Series12"
        DataPoint12.IsEmpty = True
        Series12.Points.Add(DataPoint12)
        Series13.ChartArea = "ChartArea1"
        Series13.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series13.IsVisibleInLegend = False
        Series13.Legend = "Legend1"
        Series13.Name = "Series13"
        DataPoint13.IsEmpty = True
        Series13.Points.Add(DataPoint13)
        Series14.ChartArea = "ChartArea1"
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series14.IsVisibleInLegend = False
        Series14.Legend = "Legend1"
        Series14.Name = "Series14"
        DataPoint14.IsEmpty = True
        Series14.Points.Add(DataPoint14)
        Series15.ChartArea = "ChartArea1"
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series15.IsVisibleInLegend = False
        Series15.Legend = "Legend1"
        Series15.Name = "Series15"
        DataPoint15.IsEmpty = True
        Series15.Points.Add(DataPoint15)
        Series16.ChartArea = "ChartArea1"
        Series16.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series16.IsVisibleInLegend = False
        Series16.Legend = "Legend1"
        Series16.Name = "Series16"
        DataPoint16.IsEmpty = True
        Series16.Points.Add(DataPoint16)
        Series17.ChartArea = "ChartArea1"
        Series17.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series17.IsVisibleInLegend = False
        Series17.Legend = "Legend1"
        Series17.Name = "Series17"
        DataPoint17.IsEmpty = True
        Series17.Points.Add(DataPoint17)
        Series18.ChartArea = "ChartArea1"
        Series18.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series18.IsVisibleInLegend = False
        Series18.Legend = "Legend1"
        Series18.Name = "Series18"
        DataPoint18.IsEmpty = True
        Series18.Points.Add(DataPoint18)
        Series19.ChartArea = "ChartArea1"
        Series19.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series19.IsVisibleInLegend = False
        Series19.Legend = "Legend1"
        Series19.Name = "Series19"
        DataPoint19.IsEmpty = True
        Series19.Points.Add(DataPoint19)
        Series20.ChartArea = "ChartArea1"
        Series20.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series20.IsVisibleInLegend = False
        Series20.Legend = "Legend1"
        Series20.Name = "Series20"
        DataPoint20.IsEmpty = True
        Series20.Points.Add(DataPoint20)
        Series21.ChartArea = "ChartArea1"
        Series21.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series21.IsVisibleInLegend = False
        Series21.Legend = "Legend1"
        Series21.Name = "Series21"
        DataPoint21.IsEmpty = True
        Series21.Points.Add(DataPoint21)
        Series22.ChartArea = "ChartArea1"
        Series22.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Point
        Series22.IsVisibleInLegend = False
        Series22.Legend = "Legend1"
        Series22.MarkerColor = System.Drawing.Color.Fuchsia
        Series22.MarkerSize = 7
        Series22.MarkerStyle = System.Windows.Forms.DataVisualization.Charting.MarkerStyle.Circle
        Series22.Name = "Series22"
        DataPoint22.IsEmpty = True
        Series22.Points.Add(DataPoint22)
        Series23.ChartArea = "ChartArea1"
        Series23.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series23.IsVisibleInLegend = False
        Series23.Legend = "Legend1"
        Series23.Name = "Series23"
        DataPoint23.IsEmpty = True
        Series23.Points.Add(DataPoint23)
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Series.Add(Series4)
        Me.Chart1.Series.Add(Series5)
        Me.Chart1.Series.Add(Series6)
        Me.Chart1.Series.Add(Series7)
        Me.Chart1.Series.Add(Series8)
        Me.Chart1.Series.Add(Series9)
        Me.Chart1.Series.Add(Series10)
        Me.Chart1.Series.Add(Series11)
        Me.Chart1.Series.Add(Series12)
        Me.Chart1.Series.Add(Series13)
        Me.Chart1.Series.Add(Series14)
        Me.Chart1.Series.Add(Series15)
        Me.Chart1.Series.Add(Series16)
        Me.Chart1.Series.Add(Series17)
        Me.Chart1.Series.Add(Series18)
        Me.Chart1.Series.Add(Series19)
        Me.Chart1.Series.Add(Series20)
        Me.Chart1.Series.Add(Series21)
        Me.Chart1.Series.Add(Series22)
        Me.Chart1.Series.Add(Series23)
        Me.HelpProvider1.SetShowHelp(Me.Chart1, CType(resources.GetObject("Chart1.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Chart1, CType(resources.GetObject("Chart1.ShowHelp1"), Boolean))
        Title1.Alignment = System.Drawing.ContentAlignment.TopCenter
        Title1.BackColor = System.Drawing.SystemColors.Control
        Title1.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.Top
        Title1.BorderColor = System.Drawing.Color.Transparent
        Title1.DockingOffset = 3
        Title1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.Name = "Title1"
        Title1.Position.Auto = False
        Title1.Position.Height = 2.5!
        Title1.Position.Width = 91.0!
        Title1.Position.X = 9.0!
        Title1.Position.Y = 1.0!
        Title1.TextStyle = System.Windows.Forms.DataVisualization.Charting.TextStyle.Frame
        Me.Chart1.Titles.Add(Title1)
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label32, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel11, 0, 2)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.HelpProvider2.SetShowHelp(Me.TableLayoutPanel2, CType(resources.GetObject("TableLayoutPanel2.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TableLayoutPanel2, CType(resources.GetObject("TableLayoutPanel2.ShowHelp1"), Boolean))
        '
        'TableLayoutPanel3
        '
        resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel3.Controls.Add(Me.Label43, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label40, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox19, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TextBox21, 1, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.HelpProvider2.SetShowHelp(Me.TableLayoutPanel3, CType(resources.GetObject("TableLayoutPanel3.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TableLayoutPanel3, CType(resources.GetObject("TableLayoutPanel3.ShowHelp1"), Boolean))
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.HelpProvider2.SetShowHelp(Me.TableLayoutPanel1, CType(resources.GetObject("TableLayoutPanel1.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TableLayoutPanel1, CType(resources.GetObject("TableLayoutPanel1.ShowHelp1"), Boolean))
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label24.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label24.Name = "Label24"
        Me.HelpProvider2.SetShowHelp(Me.Label24, CType(resources.GetObject("Label24.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Label24, CType(resources.GetObject("Label24.ShowHelp1"), Boolean))
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label25.Name = "Label25"
        Me.HelpProvider2.SetShowHelp(Me.Label25, CType(resources.GetObject("Label25.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Label25, CType(resources.GetObject("Label25.ShowHelp1"), Boolean))
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label45.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label45.Name = "Label45"
        Me.HelpProvider2.SetShowHelp(Me.Label45, CType(resources.GetObject("Label45.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Label45, CType(resources.GetObject("Label45.ShowHelp1"), Boolean))
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label28.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label28.Name = "Label28"
        Me.HelpProvider2.SetShowHelp(Me.Label28, CType(resources.GetObject("Label28.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Label28, CType(resources.GetObject("Label28.ShowHelp1"), Boolean))
        '
        'Label51
        '
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label51.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label51.Name = "Label51"
        Me.HelpProvider2.SetShowHelp(Me.Label51, CType(resources.GetObject("Label51.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Label51, CType(resources.GetObject("Label51.ShowHelp1"), Boolean))
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label31.Name = "Label31"
        Me.HelpProvider2.SetShowHelp(Me.Label31, CType(resources.GetObject("Label31.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Label31, CType(resources.GetObject("Label31.ShowHelp1"), Boolean))
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label34.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label34.Name = "Label34"
        Me.HelpProvider2.SetShowHelp(Me.Label34, CType(resources.GetObject("Label34.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Label34, CType(resources.GetObject("Label34.ShowHelp1"), Boolean))
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label54.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label54.Name = "Label54"
        Me.HelpProvider2.SetShowHelp(Me.Label54, CType(resources.GetObject("Label54.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Label54, CType(resources.GetObject("Label54.ShowHelp1"), Boolean))
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label26.Name = "Label26"
        Me.HelpProvider2.SetShowHelp(Me.Label26, CType(resources.GetObject("Label26.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.Label26, CType(resources.GetObject("Label26.ShowHelp1"), Boolean))
        '
        'TableLayoutPanel4
        '
        resources.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
        Me.TableLayoutPanel4.Controls.Add(Me.Label5, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.HelpProvider2.SetShowHelp(Me.TableLayoutPanel4, CType(resources.GetObject("TableLayoutPanel4.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TableLayoutPanel4, CType(resources.GetObject("TableLayoutPanel4.ShowHelp1"), Boolean))
        '
        'TableLayoutPanel5
        '
        resources.ApplyResources(Me.TableLayoutPanel5, "TableLayoutPanel5")
        Me.TableLayoutPanel5.Controls.Add(Me.Label21, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Panel5, 0, 1)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.HelpProvider2.SetShowHelp(Me.TableLayoutPanel5, CType(resources.GetObject("TableLayoutPanel5.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TableLayoutPanel5, CType(resources.GetObject("TableLayoutPanel5.ShowHelp1"), Boolean))
        '
        'TableLayoutPanel6
        '
        resources.ApplyResources(Me.TableLayoutPanel6, "TableLayoutPanel6")
        Me.TableLayoutPanel6.Controls.Add(Me.Label33, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel9, 0, 1)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.HelpProvider2.SetShowHelp(Me.TableLayoutPanel6, CType(resources.GetObject("TableLayoutPanel6.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TableLayoutPanel6, CType(resources.GetObject("TableLayoutPanel6.ShowHelp1"), Boolean))
        '
        'TableLayoutPanel9
        '
        resources.ApplyResources(Me.TableLayoutPanel9, "TableLayoutPanel9")
        Me.TableLayoutPanel9.BackColor = System.Drawing.SystemColors.Control
        Me.TableLayoutPanel9.Controls.Add(Me.Label27, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label22, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.TextBox30, 2, 9)
        Me.TableLayoutPanel9.Controls.Add(Me.TextBox29, 1, 9)
        Me.TableLayoutPanel9.Controls.Add(Me.CheckBox10, 0, 9)
        Me.TableLayoutPanel9.Controls.Add(Me.TextBox28, 2, 8)
        Me.TableLayoutPanel9.Controls.Add(Me.CheckBox1, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.TextBox5, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.TextBox27, 1, 8)
        Me.TableLayoutPanel9.Controls.Add(Me.TextBox6, 2, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Label23, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.CheckBox9, 0, 8)
        Me.TableLayoutPanel9.Controls.Add(Me.TextBox18, 2, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.CheckBox2, 0, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.TextBox11, 1, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.TextBox12, 2, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.TextBox17, 1, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.TextBox26, 2, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.CheckBox3, 0, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.TextBox16, 2, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.CheckBox4, 0, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.TextBox22, 2, 6)
        Me.TableLayoutPanel9.Controls.Add(Me.CheckBox5, 0, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.CheckBox6, 0, 6)
        Me.TableLayoutPanel9.Controls.Add(Me.CheckBox8, 0, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.TextBox14, 2, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.TextBox13, 1, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.TextBox25, 1, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.TextBox15, 1, 4)
        Me.TableLayoutPanel9.Controls.Add(Me.TextBox20, 1, 6)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.HelpProvider2.SetShowHelp(Me.TableLayoutPanel9, CType(resources.GetObject("TableLayoutPanel9.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TableLayoutPanel9, CType(resources.GetObject("TableLayoutPanel9.ShowHelp1"), Boolean))
        '
        'TableLayoutPanel7
        '
        resources.ApplyResources(Me.TableLayoutPanel7, "TableLayoutPanel7")
        Me.TableLayoutPanel7.Controls.Add(Me.Label29, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Panel3, 0, 1)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.HelpProvider2.SetShowHelp(Me.TableLayoutPanel7, CType(resources.GetObject("TableLayoutPanel7.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TableLayoutPanel7, CType(resources.GetObject("TableLayoutPanel7.ShowHelp1"), Boolean))
        '
        'TableLayoutPanel8
        '
        resources.ApplyResources(Me.TableLayoutPanel8, "TableLayoutPanel8")
        Me.TableLayoutPanel8.Controls.Add(Me.Chart1, 0, 0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.HelpProvider2.SetShowHelp(Me.TableLayoutPanel8, CType(resources.GetObject("TableLayoutPanel8.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TableLayoutPanel8, CType(resources.GetObject("TableLayoutPanel8.ShowHelp1"), Boolean))
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Name = "Label44"
        Me.HelpProvider1.SetShowHelp(Me.Label44, CType(resources.GetObject("Label44.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.Label44, CType(resources.GetObject("Label44.ShowHelp1"), Boolean))
        '
        'TableLayoutPanel10
        '
        resources.ApplyResources(Me.TableLayoutPanel10, "TableLayoutPanel10")
        Me.TableLayoutPanel10.Controls.Add(Me.Label50, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.PictureBox8, 0, 1)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.HelpProvider2.SetShowHelp(Me.TableLayoutPanel10, CType(resources.GetObject("TableLayoutPanel10.ShowHelp"), Boolean))
        Me.HelpProvider1.SetShowHelp(Me.TableLayoutPanel10, CType(resources.GetObject("TableLayoutPanel10.ShowHelp1"), Boolean))
        '
        'PictureBox8
        '
        resources.ApplyResources(Me.PictureBox8, "PictureBox8")
        Me.PictureBox8.Image = Global.WindowsApp1.My.Resources.Resources.Imagen2
        Me.PictureBox8.Name = "PictureBox8"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox8, CType(resources.GetObject("PictureBox8.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me.PictureBox8, CType(resources.GetObject("PictureBox8.ShowHelp1"), Boolean))
        Me.PictureBox8.TabStop = False
        '
        'TableLayoutPanel11
        '
        resources.ApplyResources(Me.TableLayoutPanel11, "TableLayoutPanel11")
        Me.TableLayoutPanel11.Controls.Add(Me.Label24, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label25, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label28, 2, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label26, 8, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label31, 3, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label34, 4, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label54, 7, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label45, 5, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label51, 6, 0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        '
        'Form1
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.TableLayoutPanel11)
        Me.Controls.Add(Me.TableLayoutPanel10)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.TableLayoutPanel8)
        Me.Controls.Add(Me.TableLayoutPanel7)
        Me.Controls.Add(Me.TableLayoutPanel6)
        Me.Controls.Add(Me.TableLayoutPanel5)
        Me.Controls.Add(Me.TableLayoutPanel4)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.HelpProvider1.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        Me.HelpProvider2.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp1"), Boolean))
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.ContentPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
