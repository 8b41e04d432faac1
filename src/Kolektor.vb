Imports Microsoft.VisualBasic
Imports System
Imports System.Math
Imports system.drawing
Imports system.drawing.imaging
Imports system.drawing.printing
Partial Public Class Kolektor
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Declaring the field WithEvents lets procedures elsewhere in this partial class handle its
    ''' events with Handles clauses. Assigning a new instance to the field moves those bindings to
    ''' the new instance. Each field holds Nothing until an instance is assigned, and Friend makes
    ''' it reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    ''' <summary>
    ''' A StatusBarPanel is drawn only after it is added to the StatusBar's Panels collection and
    ''' ShowPanels is True. Otherwise the bar shows only its own Text.
    ''' </summary>
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    ''' <summary>
    ''' The MenuItem fields below appear on the form only after they are added to this MainMenu's
    ''' MenuItems, or to a parent item's MenuItems, and the form's Menu property refers to this
    ''' MainMenu.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A TabPage is shown only after it is added to the TabControl's TabPages collection. Controls
    ''' placed on a page stay hidden while another page is selected.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents StatusBarPanel3 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel5 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents LblTa1 As System.Windows.Forms.Label
    Friend WithEvents btnVypocet As System.Windows.Forms.Button
    Friend WithEvents MnuOpenItem As System.Windows.Forms.MenuItem
    Friend WithEvents MnuSaveItem As System.Windows.Forms.MenuItem
    Friend WithEvents MnuSaveAsItem As System.Windows.Forms.MenuItem
    Friend WithEvents MnuPrintItem As System.Windows.Forms.MenuItem
    Friend WithEvents MnuExitItem As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when the user confirms, so FileName should be read
    ''' only in that case.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' PrintDialog and PrintPreviewDialog work on the PrintDocument assigned to their Document
    ''' property. That document's PrintPage event runs once per page and stops when HasMorePages is
    ''' left False.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents MnuVypocetItem As System.Windows.Forms.MenuItem
    Friend WithEvents MnuPreviewItem As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' PageSetupDialog throws when it is shown with none of Document, PageSettings or
    ''' PrinterSettings set, so one of them must be assigned before ShowDialog.
    ''' </summary>
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' With AutoCheck on, radio buttons that share one parent container uncheck each other. Keeping
    ''' both in the same container therefore gives a single either-or choice.
    ''' </summary>
    Friend WithEvents RdbVypocet1 As System.Windows.Forms.RadioButton
    Friend WithEvents RdbVypocet2 As System.Windows.Forms.RadioButton
    Friend WithEvents MnuExportItem As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Setting Value outside Minimum to Maximum (0 to 100 by default) throws
    ''' ArgumentOutOfRangeException. Progress figures must be scaled into that range before they are
    ''' assigned.
    ''' </summary>
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Text is a String, so any numeric use has to convert it first. Empty or non-numeric text
    ''' makes CDbl or Double.Parse throw.
    ''' </summary>
    Friend WithEvents TxtRon As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 and SelectedItem is Nothing while no entry is chosen, so code that reads
    ''' this combo must handle that case.
    ''' </summary>
    Friend WithEvents CmbMatSklo As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents CmbVypln As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Txtp As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TxtHg As System.Windows.Forms.TextBox
    Friend WithEvents TxtLg As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TxtAg As System.Windows.Forms.TextBox
    Friend WithEvents TxtAa As System.Windows.Forms.TextBox
    Friend WithEvents TxtAb As System.Windows.Forms.TextBox
    Friend WithEvents TxtBc As System.Windows.Forms.TextBox
    Friend WithEvents TxtRoztec As System.Windows.Forms.TextBox
    Friend WithEvents TxtCspoj As System.Windows.Forms.TextBox
    Friend WithEvents TxtM As System.Windows.Forms.TextBox
    Friend WithEvents TxtM1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A PictureBox shows whatever Image is assigned to it. Assigning a new image does not dispose
    ''' the previous one.
    ''' </summary>
    Friend WithEvents PctStredni As System.Windows.Forms.PictureBox
    Friend WithEvents PctHorni As System.Windows.Forms.PictureBox
    Friend WithEvents TxtLf1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtLf2 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Txthi As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents LblProudeniTrubkou As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem

    'Required by the Windows Form Designer 
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This field is public and writable from any code. It holds Nothing until assigned, and VB
    ''' string operators such as &amp; and Len treat Nothing as an empty string.
    ''' </summary>
    Public StringToPrint As String

#End Region

End Class
