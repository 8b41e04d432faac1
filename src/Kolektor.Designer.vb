Partial Class Kolektor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Kolektor))
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel3 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel5 = New System.Windows.Forms.StatusBarPanel
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MnuOpenItem = New System.Windows.Forms.MenuItem
        Me.MnuSaveItem = New System.Windows.Forms.MenuItem
        Me.MnuSaveAsItem = New System.Windows.Forms.MenuItem
        Me.MnuPreviewItem = New System.Windows.Forms.MenuItem
        Me.MnuPrintItem = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MnuExitItem = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MnuVypocetItem = New System.Windows.Forms.MenuItem
        Me.MnuExportItem = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TxtBc = New System.Windows.Forms.TextBox
        Me.TxtAb = New System.Windows.Forms.TextBox
        Me.Label2_12 = New System.Windows.Forms.Label
        Me.Label3_12 = New System.Windows.Forms.Label
        Me.Label1_14 = New System.Windows.Forms.Label
        Me.Txtdz2abs = New System.Windows.Forms.TextBox
        Me.Txtdp2abs = New System.Windows.Forms.TextBox
        Me.Label1_12 = New System.Windows.Forms.Label
        Me.Label2_8 = New System.Windows.Forms.Label
        Me.Label3_9 = New System.Windows.Forms.Label
        Me.Label2_10 = New System.Windows.Forms.Label
        Me.Label2_9 = New System.Windows.Forms.Label
        Me.Label3_10 = New System.Windows.Forms.Label
        Me.Label1_10 = New System.Windows.Forms.Label
        Me.Label3_8 = New System.Windows.Forms.Label
        Me.Label1_11 = New System.Windows.Forms.Label
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.Option1 = New System.Windows.Forms.RadioButton
        Me.Option2 = New System.Windows.Forms.RadioButton
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.TxtLf1 = New System.Windows.Forms.TextBox
        Me.TxtLf2 = New System.Windows.Forms.TextBox
        Me.TxtAa = New System.Windows.Forms.TextBox
        Me.TxtAg = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TxtHg = New System.Windows.Forms.TextBox
        Me.TxtLg = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.TxtLa = New System.Windows.Forms.TextBox
        Me.TxtHa = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label2_11 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label2_7 = New System.Windows.Forms.Label
        Me.Label2_6 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label3_11 = New System.Windows.Forms.Label
        Me.Label3_7 = New System.Windows.Forms.Label
        Me.Label3_6 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label1_13 = New System.Windows.Forms.Label
        Me.Label1_2 = New System.Windows.Forms.Label
        Me.Label1_3 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Txtfi = New System.Windows.Forms.TextBox
        Me.TxtG = New System.Windows.Forms.TextBox
        Me.TxtEstrechy = New System.Windows.Forms.TextBox
        Me.TxtBeta = New System.Windows.Forms.TextBox
        Me.Txtw = New System.Windows.Forms.TextBox
        Me.TxtTa = New System.Windows.Forms.TextBox
        Me.Txtmalem = New System.Windows.Forms.TextBox
        Me.TxtTin = New System.Windows.Forms.TextBox
        Me.Label1_46 = New System.Windows.Forms.Label
        Me.Label2_62 = New System.Windows.Forms.Label
        Me.Label1_7 = New System.Windows.Forms.Label
        Me.Label1_6 = New System.Windows.Forms.Label
        Me.Label1_5 = New System.Windows.Forms.Label
        Me.Label1_4 = New System.Windows.Forms.Label
        Me.Label3_5 = New System.Windows.Forms.Label
        Me.Label3_4 = New System.Windows.Forms.Label
        Me.Label3_3 = New System.Windows.Forms.Label
        Me.Label3_2 = New System.Windows.Forms.Label
        Me.Label3_1 = New System.Windows.Forms.Label
        Me.Label2_5 = New System.Windows.Forms.Label
        Me.Label2_4 = New System.Windows.Forms.Label
        Me.Label2_3 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label2_2 = New System.Windows.Forms.Label
        Me.Label2_1 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label3_0 = New System.Windows.Forms.Label
        Me.Label1_1 = New System.Windows.Forms.Label
        Me.Label2_0 = New System.Windows.Forms.Label
        Me.Label1_0 = New System.Windows.Forms.Label
        Me.Label9_0 = New System.Windows.Forms.Label
        Me.Label3_83 = New System.Windows.Forms.Label
        Me.Label3_82 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Picture2 = New System.Windows.Forms.PictureBox
        Me.Picture1 = New System.Windows.Forms.PictureBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PctHorni = New System.Windows.Forms.PictureBox
        Me.PctStredni = New System.Windows.Forms.PictureBox
        Me.TxtM1 = New System.Windows.Forms.TextBox
        Me.TxtM = New System.Windows.Forms.TextBox
        Me.TxtCspoj = New System.Windows.Forms.TextBox
        Me.TxtRoztec = New System.Windows.Forms.TextBox
        Me.Frame7 = New System.Windows.Forms.GroupBox
        Me.CmbLatkaX = New System.Windows.Forms.ComboBox
        Me.TxtTtuh = New System.Windows.Forms.TextBox
        Me.TxtPomerX = New System.Windows.Forms.TextBox
        Me.TxtLatkaY = New System.Windows.Forms.TextBox
        Me.TxtPomerY = New System.Windows.Forms.TextBox
        Me.Label1_8 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1_9 = New System.Windows.Forms.Label
        Me.Label2_43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label2_44 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.TxtLambdaspoje = New System.Windows.Forms.TextBox
        Me.TxtTloustkaspoje = New System.Windows.Forms.TextBox
        Me.TxtSirkaspoje = New System.Windows.Forms.TextBox
        Me.TxtDi = New System.Windows.Forms.TextBox
        Me.TxtDe = New System.Windows.Forms.TextBox
        Me.TxtLtrubek = New System.Windows.Forms.TextBox
        Me.Txtnt = New System.Windows.Forms.TextBox
        Me.CmbTypSpoje = New System.Windows.Forms.ComboBox
        Me.Label1_35 = New System.Windows.Forms.Label
        Me.Label1_34 = New System.Windows.Forms.Label
        Me.Label1_33 = New System.Windows.Forms.Label
        Me.Label1_32 = New System.Windows.Forms.Label
        Me.Label1_31 = New System.Windows.Forms.Label
        Me.Label1_29 = New System.Windows.Forms.Label
        Me.Label1_28 = New System.Windows.Forms.Label
        Me.Label1_27 = New System.Windows.Forms.Label
        Me.Label1_26 = New System.Windows.Forms.Label
        Me.Label1_25 = New System.Windows.Forms.Label
        Me.Label1_24 = New System.Windows.Forms.Label
        Me.Label1_23 = New System.Windows.Forms.Label
        Me.Label3_55 = New System.Windows.Forms.Label
        Me.Label3_23 = New System.Windows.Forms.Label
        Me.Label3_22 = New System.Windows.Forms.Label
        Me.Label3_21 = New System.Windows.Forms.Label
        Me.Label3_20 = New System.Windows.Forms.Label
        Me.Label3_19 = New System.Windows.Forms.Label
        Me.Label3_18 = New System.Windows.Forms.Label
        Me.Label3_17 = New System.Windows.Forms.Label
        Me.Label3_16 = New System.Windows.Forms.Label
        Me.Label3_15 = New System.Windows.Forms.Label
        Me.Label3_14 = New System.Windows.Forms.Label
        Me.Label3_13 = New System.Windows.Forms.Label
        Me.Label2_28 = New System.Windows.Forms.Label
        Me.Label2_27 = New System.Windows.Forms.Label
        Me.Label2_26 = New System.Windows.Forms.Label
        Me.Label2_25 = New System.Windows.Forms.Label
        Me.Label2_24 = New System.Windows.Forms.Label
        Me.Label2_23 = New System.Windows.Forms.Label
        Me.Label2_22 = New System.Windows.Forms.Label
        Me.Label2_17 = New System.Windows.Forms.Label
        Me.Label2_16 = New System.Windows.Forms.Label
        Me.Label2_15 = New System.Windows.Forms.Label
        Me.Label2_14 = New System.Windows.Forms.Label
        Me.PctDolni = New System.Windows.Forms.PictureBox
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me.TxtLambdaAbs = New System.Windows.Forms.TextBox
        Me.TxtEabsz = New System.Windows.Forms.TextBox
        Me.TxtEabsp = New System.Windows.Forms.TextBox
        Me.Txtalfaabs = New System.Windows.Forms.TextBox
        Me.Txtdabs = New System.Windows.Forms.TextBox
        Me.CmbMaterialAbs = New System.Windows.Forms.ComboBox
        Me.Label3_61 = New System.Windows.Forms.Label
        Me.Label3_60 = New System.Windows.Forms.Label
        Me.Label3_59 = New System.Windows.Forms.Label
        Me.Label3_58 = New System.Windows.Forms.Label
        Me.Label3_57 = New System.Windows.Forms.Label
        Me.Label3_56 = New System.Windows.Forms.Label
        Me.Label1_20 = New System.Windows.Forms.Label
        Me.Label1_19 = New System.Windows.Forms.Label
        Me.Label4_2 = New System.Windows.Forms.Label
        Me.Label1_18 = New System.Windows.Forms.Label
        Me.Label1_17 = New System.Windows.Forms.Label
        Me.Label1_16 = New System.Windows.Forms.Label
        Me.Label1_15 = New System.Windows.Forms.Label
        Me.Label2_29 = New System.Windows.Forms.Label
        Me.Label2_20 = New System.Windows.Forms.Label
        Me.Label2_19 = New System.Windows.Forms.Label
        Me.Label2_18 = New System.Windows.Forms.Label
        Me.Label2_13 = New System.Windows.Forms.Label
        Me.Label66_0 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.TxtTauAlfa = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.CmbVypln = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Txtp = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Frame8 = New System.Windows.Forms.GroupBox
        Me.TxtRizol = New System.Windows.Forms.TextBox
        Me.TxtLambdaIz = New System.Windows.Forms.TextBox
        Me.TxtEramue = New System.Windows.Forms.TextBox
        Me.TxtEizol = New System.Windows.Forms.TextBox
        Me.Txtdiz = New System.Windows.Forms.TextBox
        Me.CmbMatIzolace = New System.Windows.Forms.ComboBox
        Me.Label1_45 = New System.Windows.Forms.Label
        Me.Label1_44 = New System.Windows.Forms.Label
        Me.Label1_43 = New System.Windows.Forms.Label
        Me.Label1_42 = New System.Windows.Forms.Label
        Me.Label1_41 = New System.Windows.Forms.Label
        Me.Label1_40 = New System.Windows.Forms.Label
        Me.Label2_42 = New System.Windows.Forms.Label
        Me.Label3_32 = New System.Windows.Forms.Label
        Me.Label3_31 = New System.Windows.Forms.Label
        Me.Label3_29 = New System.Windows.Forms.Label
        Me.Label3_28 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label3_27 = New System.Windows.Forms.Label
        Me.Label3_26 = New System.Windows.Forms.Label
        Me.Label3_25 = New System.Windows.Forms.Label
        Me.Label3_24 = New System.Windows.Forms.Label
        Me.Label2_38 = New System.Windows.Forms.Label
        Me.Label2_37 = New System.Windows.Forms.Label
        Me.Label2_36 = New System.Windows.Forms.Label
        Me.Label2_35 = New System.Windows.Forms.Label
        Me.Frame6 = New System.Windows.Forms.GroupBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.TxtRon = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.CmbMatSklo = New System.Windows.Forms.ComboBox
        Me.Label3_40 = New System.Windows.Forms.Label
        Me.Label3_41 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label3_39 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TxtOdrazivost = New System.Windows.Forms.TextBox
        Me.TxtLambda2 = New System.Windows.Forms.TextBox
        Me.TxtLambda1 = New System.Windows.Forms.TextBox
        Me.TxtLambda0 = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.TxtEzp2 = New System.Windows.Forms.TextBox
        Me.TxtEzp1 = New System.Windows.Forms.TextBox
        Me.TxtTaun = New System.Windows.Forms.TextBox
        Me.Txtdskla = New System.Windows.Forms.TextBox
        Me.Frame10 = New System.Windows.Forms.GroupBox
        Me.Option4 = New System.Windows.Forms.RadioButton
        Me.Option3 = New System.Windows.Forms.RadioButton
        Me.Label1_39 = New System.Windows.Forms.Label
        Me.Label1_38 = New System.Windows.Forms.Label
        Me.Label1_37 = New System.Windows.Forms.Label
        Me.Label1_36 = New System.Windows.Forms.Label
        Me.Label1_30 = New System.Windows.Forms.Label
        Me.Label3_38 = New System.Windows.Forms.Label
        Me.Label3_37 = New System.Windows.Forms.Label
        Me.Label3_36 = New System.Windows.Forms.Label
        Me.Label3_35 = New System.Windows.Forms.Label
        Me.Label3_34 = New System.Windows.Forms.Label
        Me.Label3_33 = New System.Windows.Forms.Label
        Me.Label3_30 = New System.Windows.Forms.Label
        Me.Label2_41 = New System.Windows.Forms.Label
        Me.Label2_40 = New System.Windows.Forms.Label
        Me.Label2_39 = New System.Windows.Forms.Label
        Me.Label2_34 = New System.Windows.Forms.Label
        Me.Label2_33 = New System.Windows.Forms.Label
        Me.Label2_32 = New System.Windows.Forms.Label
        Me.Label2_31 = New System.Windows.Forms.Label
        Me.Label2_30 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RdbVypocet2 = New System.Windows.Forms.RadioButton
        Me.RdbVypocet1 = New System.Windows.Forms.RadioButton
        Me.btnVypocet = New System.Windows.Forms.Button
        Me.LblTout = New System.Windows.Forms.Label
        Me.LblTin = New System.Windows.Forms.Label
        Me.LblTa1 = New System.Windows.Forms.Label
        Me.Picture8 = New System.Windows.Forms.PictureBox
        Me.Frame11 = New System.Windows.Forms.GroupBox
        Me.TxtPocetIteraci = New System.Windows.Forms.TextBox
        Me.Label3_81 = New System.Windows.Forms.Label
        Me.Frame9 = New System.Windows.Forms.GroupBox
        Me.Txthi = New System.Windows.Forms.TextBox
        Me.CmbLam = New System.Windows.Forms.ComboBox
        Me.CmbTurb = New System.Windows.Forms.ComboBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label3_79 = New System.Windows.Forms.Label
        Me.Label3_78 = New System.Windows.Forms.Label
        Me.LblProudeniTrubkou = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label3_84 = New System.Windows.Forms.Label
        Me.Label3_49 = New System.Windows.Forms.Label
        Me.Label3_45 = New System.Windows.Forms.Label
        Me.Frame17 = New System.Windows.Forms.GroupBox
        Me.Txthpz1a = New System.Windows.Forms.TextBox
        Me.CmbHpz1a = New System.Windows.Forms.ComboBox
        Me.Label3_77 = New System.Windows.Forms.Label
        Me.Label2_52 = New System.Windows.Forms.Label
        Me.Frame20 = New System.Windows.Forms.GroupBox
        Me.Label3_73 = New System.Windows.Forms.Label
        Me.Label2_48 = New System.Windows.Forms.Label
        Me.Txthsz1a = New System.Windows.Forms.TextBox
        Me.Frame18 = New System.Windows.Forms.GroupBox
        Me.Txthsz2abs = New System.Windows.Forms.TextBox
        Me.Label3_72 = New System.Windows.Forms.Label
        Me.Label2_47 = New System.Windows.Forms.Label
        Me.Frame16 = New System.Windows.Forms.GroupBox
        Me.Txthpz2abs = New System.Windows.Forms.TextBox
        Me.CmbHpz2abs = New System.Windows.Forms.ComboBox
        Me.Label3_76 = New System.Windows.Forms.Label
        Me.Label2_51 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Frame15 = New System.Windows.Forms.GroupBox
        Me.Txthpp2abs = New System.Windows.Forms.TextBox
        Me.CmbHpp2abs = New System.Windows.Forms.ComboBox
        Me.Label3_75 = New System.Windows.Forms.Label
        Me.Label2_50 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Frame19 = New System.Windows.Forms.GroupBox
        Me.Txthsp2abs = New System.Windows.Forms.TextBox
        Me.Label3_71 = New System.Windows.Forms.Label
        Me.Label2_46 = New System.Windows.Forms.Label
        Me.Frame13 = New System.Windows.Forms.GroupBox
        Me.Txthsp1a = New System.Windows.Forms.TextBox
        Me.CmbHsp1a = New System.Windows.Forms.ComboBox
        Me.Label2_64 = New System.Windows.Forms.Label
        Me.Label3_62 = New System.Windows.Forms.Label
        Me.Frame14 = New System.Windows.Forms.GroupBox
        Me.Txthpp1a = New System.Windows.Forms.TextBox
        Me.CmbHpp1a = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2_45 = New System.Windows.Forms.Label
        Me.Label3_63 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label3_42 = New System.Windows.Forms.Label
        Me.Label2_56 = New System.Windows.Forms.Label
        Me.Label2_60 = New System.Windows.Forms.Label
        Me.Label2_58 = New System.Windows.Forms.Label
        Me.Label2_57 = New System.Windows.Forms.Label
        Me.Label2_55 = New System.Windows.Forms.Label
        Me.Label2_54 = New System.Windows.Forms.Label
        Me.TxtTm = New System.Windows.Forms.TextBox
        Me.TxtTabs = New System.Windows.Forms.TextBox
        Me.TxtFR = New System.Windows.Forms.TextBox
        Me.TxtFscarou = New System.Windows.Forms.TextBox
        Me.TxtTp2 = New System.Windows.Forms.TextBox
        Me.TxtTp1 = New System.Windows.Forms.TextBox
        Me.TxtTz2 = New System.Windows.Forms.TextBox
        Me.TxtTz1 = New System.Windows.Forms.TextBox
        Me.LblTa2 = New System.Windows.Forms.Label
        Me.Label2_61 = New System.Windows.Forms.Label
        Me.Label2_59 = New System.Windows.Forms.Label
        Me.Label3_53 = New System.Windows.Forms.Label
        Me.Label3_52 = New System.Windows.Forms.Label
        Me.Label3_51 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label3_50 = New System.Windows.Forms.Label
        Me.Label3_43 = New System.Windows.Forms.Label
        Me.Label3_46 = New System.Windows.Forms.Label
        Me.Label3_44 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.LblTstag = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Frame5 = New System.Windows.Forms.GroupBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PctHorni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PctStredni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame7.SuspendLayout()
        CType(Me.PctDolni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame8.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame10.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Picture8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame11.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.Frame17.SuspendLayout()
        Me.Frame20.SuspendLayout()
        Me.Frame18.SuspendLayout()
        Me.Frame16.SuspendLayout()
        Me.Frame15.SuspendLayout()
        Me.Frame19.SuspendLayout()
        Me.Frame13.SuspendLayout()
        Me.Frame14.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.AllowDrop = True
        Me.StatusBar1.Location = New System.Drawing.Point(0, 649)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2, Me.StatusBarPanel3, Me.StatusBarPanel5})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(754, 18)
        Me.StatusBar1.SizingGrip = False
        Me.StatusBar1.TabIndex = 0
        Me.StatusBar1.TabStop = True
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 300
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
        Me.StatusBarPanel2.Width = 250
        '
        'StatusBarPanel3
        '
        Me.StatusBarPanel3.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBarPanel3.Name = "StatusBarPanel3"
        Me.StatusBarPanel3.Width = 135
        '
        'StatusBarPanel5
        '
        Me.StatusBarPanel5.Name = "StatusBarPanel5"
        Me.StatusBarPanel5.Width = 60
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem4, Me.MenuItem5})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuOpenItem, Me.MnuSaveItem, Me.MnuSaveAsItem, Me.MnuPreviewItem, Me.MnuPrintItem, Me.MenuItem8, Me.MenuItem3, Me.MenuItem2, Me.MnuExitItem})
        Me.MenuItem1.Text = "File"
        '
        'MnuOpenItem
        '
        Me.MnuOpenItem.Index = 0
        Me.MnuOpenItem.Text = "Open..."
        '
        'MnuSaveItem
        '
        Me.MnuSaveItem.Enabled = False
        Me.MnuSaveItem.Index = 1
        Me.MnuSaveItem.Text = "Save"
        '
        'MnuSaveAsItem
        '
        Me.MnuSaveAsItem.Index = 2
        Me.MnuSaveAsItem.Text = "Save as..."
        '
        'MnuPreviewItem
        '
        Me.MnuPreviewItem.Enabled = False
        Me.MnuPreviewItem.Index = 3
        Me.MnuPreviewItem.Text = "Preview..."
        '
        'MnuPrintItem
        '
        Me.MnuPrintItem.Enabled = False
        Me.MnuPrintItem.Index = 4
        Me.MnuPrintItem.Text = "Print..."
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 5
        Me.MenuItem8.Text = "-"
        '
        'MenuItem3
        '
        Me.MenuItem3.Enabled = False
        Me.MenuItem3.Index = 6
        Me.MenuItem3.Text = "Information..."
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 7
        Me.MenuItem2.Text = "-"
        '
        'MnuExitItem
        '
        Me.MnuExitItem.Index = 8
        Me.MnuExitItem.Text = "Exit"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 1
        Me.MenuItem4.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MnuVypocetItem, Me.MnuExportItem})
        Me.MenuItem4.Text = "Calculation"
        '
        'MnuVypocetItem
        '
        Me.MnuVypocetItem.Index = 0
        Me.MnuVypocetItem.Text = "Start calculation..."
        '
        'MnuExportItem
        '
        Me.MnuExportItem.Enabled = False
        Me.MnuExportItem.Index = 1
        Me.MnuExportItem.Text = "Results export"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 2
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem12})
        Me.MenuItem5.Text = "Help"
        '
        'MenuItem12
        '
        Me.MenuItem12.Enabled = False
        Me.MenuItem12.Index = 0
        Me.MenuItem12.Text = "About programme..."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 576)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(88, 24)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(736, 632)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.Frame3)
        Me.TabPage1.Controls.Add(Me.Frame2)
        Me.TabPage1.Controls.Add(Me.Frame1)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.Picture2)
        Me.TabPage1.Controls.Add(Me.Picture1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(728, 606)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Design parameters"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TxtBc)
        Me.GroupBox5.Controls.Add(Me.TxtAb)
        Me.GroupBox5.Controls.Add(Me.Label2_12)
        Me.GroupBox5.Controls.Add(Me.Label3_12)
        Me.GroupBox5.Controls.Add(Me.Label1_14)
        Me.GroupBox5.Controls.Add(Me.Txtdz2abs)
        Me.GroupBox5.Controls.Add(Me.Txtdp2abs)
        Me.GroupBox5.Controls.Add(Me.Label1_12)
        Me.GroupBox5.Controls.Add(Me.Label2_8)
        Me.GroupBox5.Controls.Add(Me.Label3_9)
        Me.GroupBox5.Controls.Add(Me.Label2_10)
        Me.GroupBox5.Controls.Add(Me.Label2_9)
        Me.GroupBox5.Controls.Add(Me.Label3_10)
        Me.GroupBox5.Controls.Add(Me.Label1_10)
        Me.GroupBox5.Controls.Add(Me.Label3_8)
        Me.GroupBox5.Controls.Add(Me.Label1_11)
        Me.GroupBox5.Location = New System.Drawing.Point(424, 415)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(295, 152)
        Me.GroupBox5.TabIndex = 262
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Collector depth"
        '
        'TxtBc
        '
        Me.TxtBc.Enabled = False
        Me.TxtBc.Location = New System.Drawing.Point(218, 92)
        Me.TxtBc.Name = "TxtBc"
        Me.TxtBc.Size = New System.Drawing.Size(40, 20)
        Me.TxtBc.TabIndex = 117
        '
        'TxtAb
        '
        Me.TxtAb.Enabled = False
        Me.TxtAb.Location = New System.Drawing.Point(218, 124)
        Me.TxtAb.Name = "TxtAb"
        Me.TxtAb.Size = New System.Drawing.Size(40, 20)
        Me.TxtAb.TabIndex = 116
        '
        'Label2_12
        '
        Me.Label2_12.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_12.Location = New System.Drawing.Point(262, 124)
        Me.Label2_12.Name = "Label2_12"
        Me.Label2_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_12.Size = New System.Drawing.Size(27, 17)
        Me.Label2_12.TabIndex = 115
        Me.Label2_12.Text = "m2"
        '
        'Label3_12
        '
        Me.Label3_12.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_12.Location = New System.Drawing.Point(195, 124)
        Me.Label3_12.Name = "Label3_12"
        Me.Label3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_12.Size = New System.Drawing.Size(25, 17)
        Me.Label3_12.TabIndex = 113
        Me.Label3_12.Text = "Ab"
        '
        'Label1_14
        '
        Me.Label1_14.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_14.Location = New System.Drawing.Point(13, 124)
        Me.Label1_14.Name = "Label1_14"
        Me.Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_14.Size = New System.Drawing.Size(169, 17)
        Me.Label1_14.TabIndex = 112
        Me.Label1_14.Text = "Edge sides area"
        '
        'Txtdz2abs
        '
        Me.Txtdz2abs.AcceptsReturn = True
        Me.Txtdz2abs.BackColor = System.Drawing.SystemColors.Window
        Me.Txtdz2abs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txtdz2abs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Txtdz2abs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txtdz2abs.Location = New System.Drawing.Point(218, 60)
        Me.Txtdz2abs.MaxLength = 0
        Me.Txtdz2abs.Name = "Txtdz2abs"
        Me.Txtdz2abs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txtdz2abs.Size = New System.Drawing.Size(40, 20)
        Me.Txtdz2abs.TabIndex = 18
        Me.Txtdz2abs.Text = "20"
        '
        'Txtdp2abs
        '
        Me.Txtdp2abs.AcceptsReturn = True
        Me.Txtdp2abs.BackColor = System.Drawing.SystemColors.Window
        Me.Txtdp2abs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Txtdp2abs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Txtdp2abs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Txtdp2abs.Location = New System.Drawing.Point(218, 25)
        Me.Txtdp2abs.MaxLength = 0
        Me.Txtdp2abs.Name = "Txtdp2abs"
        Me.Txtdp2abs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txtdp2abs.Size = New System.Drawing.Size(40, 20)
        Me.Txtdp2abs.TabIndex = 17
        Me.Txtdp2abs.Text = "20"
        '
        'Label1_12
        '
        Me.Label1_12.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_12.Location = New System.Drawing.Point(13, 60)
        Me.Label1_12.Name = "Label1_12"
        Me.Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_12.Size = New System.Drawing.Size(169, 17)
        Me.Label1_12.TabIndex = 97
        Me.Label1_12.Text = "Absorber-frame gap thickness"
        '
        'Label2_8
        '
        Me.Label2_8.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_8.Location = New System.Drawing.Point(262, 92)
        Me.Label2_8.Name = "Label2_8"
        Me.Label2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_8.Size = New System.Drawing.Size(24, 17)
        Me.Label2_8.TabIndex = 109
        Me.Label2_8.Text = "m"
        '
        'Label3_9
        '
        Me.Label3_9.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_9.Location = New System.Drawing.Point(195, 28)
        Me.Label3_9.Name = "Label3_9"
        Me.Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_9.Size = New System.Drawing.Size(25, 17)
        Me.Label3_9.TabIndex = 103
        Me.Label3_9.Text = "dp"
        '
        'Label2_10
        '
        Me.Label2_10.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_10.Location = New System.Drawing.Point(262, 60)
        Me.Label2_10.Name = "Label2_10"
        Me.Label2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_10.Size = New System.Drawing.Size(27, 17)
        Me.Label2_10.TabIndex = 111
        Me.Label2_10.Text = "mm"
        '
        'Label2_9
        '
        Me.Label2_9.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_9.Location = New System.Drawing.Point(262, 28)
        Me.Label2_9.Name = "Label2_9"
        Me.Label2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_9.Size = New System.Drawing.Size(27, 17)
        Me.Label2_9.TabIndex = 110
        Me.Label2_9.Text = "mm"
        '
        'Label3_10
        '
        Me.Label3_10.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_10.Location = New System.Drawing.Point(195, 60)
        Me.Label3_10.Name = "Label3_10"
        Me.Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_10.Size = New System.Drawing.Size(25, 17)
        Me.Label3_10.TabIndex = 104
        Me.Label3_10.Text = "dz"
        '
        'Label1_10
        '
        Me.Label1_10.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_10.Location = New System.Drawing.Point(13, 92)
        Me.Label1_10.Name = "Label1_10"
        Me.Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_10.Size = New System.Drawing.Size(147, 17)
        Me.Label1_10.TabIndex = 94
        Me.Label1_10.Text = "Collector depth"
        '
        'Label3_8
        '
        Me.Label3_8.BackColor = System.Drawing.SystemColors.Control
        Me.Label3_8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3_8.Location = New System.Drawing.Point(195, 92)
        Me.Label3_8.Name = "Label3_8"
        Me.Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3_8.Size = New System.Drawing.Size(25, 17)
        Me.Label3_8.TabIndex = 102
        Me.Label3_8.Text = "B"
        '
        'Label1_11
        '
        Me.Label1_11.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1_11.Location = New System.Drawing.Point(13, 28)
        Me.Label1_11.Name = "Label1_11"
        Me.Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1_11.Size = New System.Drawing.Size(191, 17)
        Me.Label1_11.TabIndex = 96
        Me.Label1_11.Text = "Absorber-glazing gap thickness"
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.Option1)
        Me.Frame3.Controls.Add(Me.Option2)
        Me.Frame3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(424, 312)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(296, 97)
        Me.Frame3.TabIndex = 258
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Type of collector instalation"
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.SystemColors.Control
        Me.Option1.Checked = True
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.Location = New System.Drawing.Point(16, 24)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(144, 32)
        Me.Option1.TabIndex = 9
        Me.Option1.TabStop = True
        Me.Option1.Text = "Separate"
        Me.Option1.UseVisualStyleBackColor = False
        '
        'Option2
        '
        Me.Option2.BackColor = System.Drawing.SystemColors.Control
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.Location = New System.Drawing.Point(16, 56)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(219, 28)
        Me.Option2.TabIndex = 10
        Me.Option2.TabStop = True
        Me.Option2.Text = "Integrated into building envelope"
        Me.Option2.UseVisualStyleBackColor = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.TxtLf1)
        Me.Frame2.Controls.Add(Me.TxtLf2)
        Me.Frame2.Controls.Add(Me.TxtAa)
        Me.Frame2.Controls.Add(Me.TxtAg)
        Me.Frame2.Controls.Add(Me.Label38)
        Me.Frame2.Controls.Add(Me.TxtHg)
        Me.Frame2.Controls.Add(Me.TxtLg)
        Me.Frame2.Controls.Add(Me.Label39)
        Me.Frame2.Controls.Add(Me.Label36)
        Me.Frame2.Controls.Add(Me.Label35)
        Me.Frame2.Controls.Add(Me.TxtLa)
        Me.Frame2.Controls.Add(Me.TxtHa)
        Me.Frame2.Controls.Add(Me.Label43)
        Me.Frame2.Controls.Add(Me.Label2_11)
        Me.Frame2.Controls.Add(Me.Label55)
        Me.Frame2.Controls.Add(Me.Label40)
        Me.Frame2.Controls.Add(Me.Label37)
        Me.Frame2.Controls.Add(Me.Label2_7)
        Me.Frame2.Controls.Add(Me.Label2_6)
        Me.Frame2.Controls.Add(Me.Label56)
        Me.Frame2.Controls.Add(Me.Label42)
        Me.Frame2.Controls.Add(Me.Label3_11)
        Me.Frame2.Controls.Add(Me.Label3_7)
        Me.Frame2.Controls.Add(Me.Label3_6)
        Me.Frame2.Controls.Add(Me.Label54)
        Me.Frame2.Controls.Add(Me.Label41)
        Me.Frame2.Controls.Add(Me.Label1_13)
        Me.Frame2.Controls.Add(Me.Label1_2)
        Me.Frame2.Controls.Add(Me.Label1_3)
        Me.Frame2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(8, 312)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(401, 255)
        Me.Frame2.TabIndex = 58
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Collector dimensions"
        '
        'TxtLf1
        '
        Me.TxtLf1.Location = New System.Drawing.Point(230, 222)
        Me.TxtLf1.Name = "TxtLf1"
        Me.TxtLf1.Size = New System.Drawing.Size(39, 20)
        Me.TxtLf1.TabIndex = 120
        Me.TxtLf1.Text = "2"
        '
        'TxtLf2
        '
        Me.TxtLf2.Location = New System.Drawing.Point(297, 222)
        Me.TxtLf2.Name = "TxtLf2"
        Me.TxtLf2.Size = New System.Drawing.Size(39, 20)
        Me.TxtLf2.TabIndex = 120
        Me.TxtLf2.Text = "1"
        '
        'TxtAa
        '
        Me.TxtAa.Enabled = False
        Me.TxtAa.Location = New System.Drawing.Point(296, 192)
        Me.TxtAa.Name = "TxtAa"
        Me.TxtAa.Size = New System.Drawing.Size(40, 20)
        Me.TxtAa.TabIndex = 119
        '
        'TxtAg
        '
        Me.TxtAg.Enabled = False
        Me.TxtAg.Location = New System.Drawing.Point(295, 96)
        Me.TxtAg.Name = "TxtAg"
        Me.TxtAg.Size = New System.Drawing.Size(40, 20)
        Me.TxtAg.TabIndex = 118
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(22, 64)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(62, 13)
        Me.Label38.TabIndex = 117
        Me.Label38.Text = "Gross width"
        '
        'TxtHg
        '
        Me.TxtHg.Location = New System.Drawing.Point(295, 64)
        Me.TxtHg.Name = "TxtHg"
        Me.TxtHg.Size = New System.Drawing.Size(40, 20)
        Me.TxtHg.TabIndex = 116
        Me.TxtHg.Text = "1"
        '
        'TxtLg
        '
        Me.TxtLg.Location = New System.Drawing.Point(296, 32)
        Me.TxtLg.Name = "TxtLg"
        Me.TxtLg.Size = New System.Drawing.Size(40, 20)
        Me.TxtLg.TabIndex = 116
        Me.TxtLg.Text = "2"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(262, 64)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(21, 13)
        Me.Label39.TabIndex = 115
        Me.Label39.Text = "Hg"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(263, 32)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(19, 13)
        Me.Label36.TabIndex = 115
        Me.Label36.Text = "Lg"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(24, 32)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(66, 13)
        Me.Label35.TabIndex = 114
        Me.Label35.Text = "Gross height"
        '
        'TxtLa
        '
        Me.TxtLa.AcceptsReturn = True
        Me.TxtLa.BackColor = System.Drawing.SystemColors.Window
        Me.TxtLa.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtLa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtLa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtLa.Location = New System.Drawing.Point(297, 128)
        Me.TxtLa.MaxLength = 0
        Me.TxtLa.Name = "TxtLa"
        Me.TxtLa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtLa.Size = New System.Drawing.Size(41, 20)
        Me.TxtLa.TabIndex = 15
        Me.TxtLa.Text = "2"
        '
        'TxtHa
        '
        Me.TxtHa.AcceptsReturn = True
        Me.TxtHa.BackColor = System.Drawing.SystemColors.Window
        Me.TxtHa.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtHa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TxtHa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtHa.Location = New System.Drawing.Point(296, 160)
        Me.TxtHa.MaxLength = 0
        Me.TxtHa.Name = "TxtHa"
        Me.TxtHa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtHa.Size = New System.Drawing.Size(41, 20)
        Me.TxtHa.TabIndex = 16
        Me.TxtHa.Text = "1"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(341, 96)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(33, 17)
        Me.Label43.TabIndex = 112
        Me.Label43.Text = "m2"
        '
        'Label2_11
        '
        Me.Label2_11.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_11.Location = New System.Drawing.Point(344, 192)
        Me.Label2_11.Name = "Label2_11"
        Me.Label2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2_11.Size = New System.Drawing.Size(33, 17)
        Me.Label2_11.TabIndex = 112
        Me.Label2_11.Text = "m2"
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.SystemColors.Control
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(342, 224)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(33, 17)
        Me.Label55.TabIndex = 108
        Me.Label55.Text = "m"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(341, 64)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(33, 17)
        Me.Label40.TabIndex = 108
        Me.Label40.Text = "m"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(341, 32)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(33, 17)
        Me.Label37.TabIndex = 108
        Me.Label37.Text = "m"
        '
        'Label2_7
        '
        Me.Label2_7.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2_7.Location = New System.Drawing.Point(344, 160)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
