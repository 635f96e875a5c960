' Declares the controls and working fields of a Windows Forms window: text boxes, labels, picture
' boxes, panels, combo boxes, radio buttons, a menu strip, and print components, followed by
' numeric, integer and Boolean state fields. It contains declarations only, with no methods, so
' every value here starts at its type's default until other code assigns it. The imports bring the
' printing, 2D drawing, text rendering, application services and charting namespaces into scope
' for this file only.
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.ComponentModel
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Windows.Forms.DataVisualization.Charting


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Globalization", "CA1301:AvoidDuplicateAccelerators")> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds an IContainer for the form's non-visual components; as declared, it is Nothing until
    ''' something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind event handlers to these controls, and VB rewires those
    ''' handlers whenever a field is reassigned. A field left Nothing raises no events.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' PrintDocument1 raises PrintPage while a print job runs, so declaring it WithEvents lets a
    ''' handler draw each page. PrintDialog1 only chooses the printer settings.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' The menu strip and its items are all WithEvents, so each item's Click can be handled by
    ''' name.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ARCHIVOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalvarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GRAFICOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FondoDelPlanoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EscalaDelPlanoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AYUDAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FondoBlancoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FondoNegroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResultadoNúmericoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TutorialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Dim inside a class declares Private instance fields. In a single Dim with one trailing As,
    ''' every name listed takes that type, so all five of these are Single and start at 0.
    ''' </summary>
    Dim Ip_data, _pickupCurrent, _timeDial, Y2, X1 As Single
    ''' <summary>
    ''' Starts at 0, so code that uses it as an index reads the first element until it is set.
    ''' </summary>
    Dim _seriesIndex As Integer
    Dim Y2T As Single
    ''' <summary>
    ''' Six separate Single fields, each 0 at construction. They are individual fields rather than
    ''' an array, so loops cannot index over them.
    ''' </summary>
    Dim DIFF_PTO1 As Single
    Dim DIFF_PTO2 As Single
    Dim DIFF_PTO3 As Single
    Dim DIFF_PTO4 As Single
    Dim DIFF_PTO5 As Single
    Dim DIFF_PTO6 As Single
    ''' <summary>
    ''' Five independent Boolean flags, each False at first. Because they are separate fields,
    ''' nothing in their types stops more than one from being True at once.
    ''' </summary>
    Dim OPCION_SIEMENS As Boolean
    Dim OPCION_SCHNEIDER As Boolean
    Dim OPCION_SEL As Boolean
    Dim OPCION_ABB As Boolean
    Dim OPCION_MULTILIN As Boolean
    ''' <summary>
    ''' Both values start at 0. A formula that divides by either one before it is assigned would
    ''' divide by zero.
    ''' </summary>
    Dim SIEMENS_ANSI_INV_CORTA As Single
    Dim SIEMENS_ANSI_INV_LARGA As Single
    ''' <summary>
    ''' Typed as Object, so any member used on it is resolved late, at run time. It starts as
    ''' Nothing, and using a member before assignment throws NullReferenceException.
    ''' </summary>
    Dim form4_Label45 As Object

End Class
