Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class Kolektor
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Fields are declared WithEvents so that any Handles clause in this partial class binds to
	''' whatever control the field currently holds. Assigning a different instance moves those
	''' handlers to it and detaches them from the old one.
	''' </summary>
	Public WithEvents Label3_27 As System.Windows.Forms.Label
	Public WithEvents Label3_26 As System.Windows.Forms.Label
	Public WithEvents Label3_25 As System.Windows.Forms.Label
	Public WithEvents Label3_24 As System.Windows.Forms.Label
	Public WithEvents Label2_38 As System.Windows.Forms.Label
	Public WithEvents Label2_37 As System.Windows.Forms.Label
	Public WithEvents Label2_36 As System.Windows.Forms.Label
	Public WithEvents Label2_35 As System.Windows.Forms.Label
	Public WithEvents Frame14 As System.Windows.Forms.GroupBox
	Public WithEvents CmbHpp1a As System.Windows.Forms.ComboBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label2_45 As System.Windows.Forms.Label
	Public WithEvents Label3_63 As System.Windows.Forms.Label
	Public WithEvents Frame13 As System.Windows.Forms.GroupBox
	Public WithEvents CmbHsp1a As System.Windows.Forms.ComboBox
	Public WithEvents Label2_64 As System.Windows.Forms.Label
	Public WithEvents Label3_62 As System.Windows.Forms.Label
	Public WithEvents Frame19 As System.Windows.Forms.GroupBox
	Public WithEvents Label3_71 As System.Windows.Forms.Label
	Public WithEvents Label2_46 As System.Windows.Forms.Label
	Public WithEvents Txthsp1a As System.Windows.Forms.TextBox
	Public WithEvents Txthpp1a As System.Windows.Forms.TextBox
	Public WithEvents Frame15 As System.Windows.Forms.GroupBox
	Public WithEvents CmbHpp2abs As System.Windows.Forms.ComboBox
	Public WithEvents Label3_75 As System.Windows.Forms.Label
	Public WithEvents Label2_50 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Frame16 As System.Windows.Forms.GroupBox
	Public WithEvents CmbHpz2abs As System.Windows.Forms.ComboBox
	Public WithEvents Label3_76 As System.Windows.Forms.Label
	Public WithEvents Label2_51 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Txthpp2abs As System.Windows.Forms.TextBox
	Public WithEvents Txthsp2abs As System.Windows.Forms.TextBox
	Public WithEvents Frame18 As System.Windows.Forms.GroupBox
	Public WithEvents Label3_72 As System.Windows.Forms.Label
	Public WithEvents Label2_47 As System.Windows.Forms.Label
	Public WithEvents Txthsz2abs As System.Windows.Forms.TextBox
	Public WithEvents Frame20 As System.Windows.Forms.GroupBox
	Public WithEvents Txthsz1a As System.Windows.Forms.TextBox
	Public WithEvents Frame17 As System.Windows.Forms.GroupBox
	Public WithEvents CmbHpz1a As System.Windows.Forms.ComboBox
	Public WithEvents Txthpz2abs As System.Windows.Forms.TextBox
	Public WithEvents Txthpz1a As System.Windows.Forms.TextBox
	Public WithEvents Label3_84 As System.Windows.Forms.Label
	Public WithEvents Label3_49 As System.Windows.Forms.Label
	Public WithEvents Label3_45 As System.Windows.Forms.Label
	Public WithEvents Frame9 As System.Windows.Forms.GroupBox
	Public WithEvents CmbLam As System.Windows.Forms.ComboBox
	Public WithEvents CmbTurb As System.Windows.Forms.ComboBox
	Public WithEvents Label3_79 As System.Windows.Forms.Label
	Public WithEvents Label3_78 As System.Windows.Forms.Label
	Public WithEvents Frame11 As System.Windows.Forms.GroupBox
	Public WithEvents Label3_81 As System.Windows.Forms.Label
	Public WithEvents TxtPocetIteraci As System.Windows.Forms.TextBox
	Public WithEvents Picture8 As System.Windows.Forms.PictureBox
	Public WithEvents TxtTm As System.Windows.Forms.TextBox
	Public WithEvents TxtTabs As System.Windows.Forms.TextBox
	Public WithEvents TxtTp2 As System.Windows.Forms.TextBox
	Public WithEvents TxtTp1 As System.Windows.Forms.TextBox
	Public WithEvents TxtTz2 As System.Windows.Forms.TextBox
	Public WithEvents TxtTz1 As System.Windows.Forms.TextBox
	Public WithEvents Label2_61 As System.Windows.Forms.Label
	Public WithEvents Label2_59 As System.Windows.Forms.Label
	Public WithEvents Label2_58 As System.Windows.Forms.Label
	Public WithEvents Label2_57 As System.Windows.Forms.Label
	Public WithEvents Label2_55 As System.Windows.Forms.Label
	Public WithEvents Label2_54 As System.Windows.Forms.Label
	Public WithEvents Label3_53 As System.Windows.Forms.Label
	Public WithEvents Label3_52 As System.Windows.Forms.Label
	Public WithEvents Label3_51 As System.Windows.Forms.Label
	Public WithEvents Label3_50 As System.Windows.Forms.Label
	Public WithEvents Label3_43 As System.Windows.Forms.Label
	Public WithEvents Label3_46 As System.Windows.Forms.Label
	Public WithEvents Label3_44 As System.Windows.Forms.Label
	Public WithEvents Label3_42 As System.Windows.Forms.Label
	Public WithEvents Label2_56 As System.Windows.Forms.Label
	Public WithEvents Label2_60 As System.Windows.Forms.Label
	Public WithEvents LblTa2 As System.Windows.Forms.Label
	Public WithEvents LblTin As System.Windows.Forms.Label
	Public WithEvents Label9_0 As System.Windows.Forms.Label
	Public WithEvents Label3_73 As System.Windows.Forms.Label
	Public WithEvents Label3_77 As System.Windows.Forms.Label
	Public WithEvents Label2_52 As System.Windows.Forms.Label
	Public WithEvents Label2_48 As System.Windows.Forms.Label
	Public WithEvents Label3_82 As System.Windows.Forms.Label
	Public WithEvents Label2_41 As System.Windows.Forms.Label
	Public WithEvents Label2_40 As System.Windows.Forms.Label
End Class
