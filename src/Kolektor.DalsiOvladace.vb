Option Strict Off
Option Explicit On

Imports System
Imports VB = Microsoft.VisualBasic
Partial Public Class Kolektor
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' WithEvents lets handlers attach to these controls through Handles clauses, and being Public,
	''' any code holding the form can read or change each control directly.
	''' </summary>
	Public WithEvents Label3_41 As System.Windows.Forms.Label
	Public WithEvents Label3_40 As System.Windows.Forms.Label
	''' <summary>
	''' Label21 and Label22 sit on the Calculation tab at the same height as LblTin, reading "tin ="
	''' and "°C" on either side of it.
	''' </summary>
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents PictureBox5 As System.Windows.Forms.PictureBox
	Public WithEvents PictureBox7 As System.Windows.Forms.PictureBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label3_39 As System.Windows.Forms.Label
	''' <summary>
	''' Label2_39 shows the unit "W/mK" beside one of the conductivity inputs.
	''' </summary>
	Public WithEvents Label2_39 As System.Windows.Forms.Label
	Public WithEvents LblTstag As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents TxtFscarou As System.Windows.Forms.TextBox
	Public WithEvents TxtFR As System.Windows.Forms.TextBox
	Public WithEvents TxtTauAlfa As System.Windows.Forms.TextBox
	''' <summary>
	''' Label32, LblTout and Label33 share one row at y 41, reading "tout =", the value, then "°C";
	''' LblTout shows "??" until code writes a result into it.
	''' </summary>
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents LblTout As System.Windows.Forms.Label
	Public WithEvents Frame7 As System.Windows.Forms.GroupBox
	Public WithEvents CmbLatkaX As System.Windows.Forms.ComboBox
	Public WithEvents TxtTtuh As System.Windows.Forms.TextBox
	Public WithEvents TxtPomerX As System.Windows.Forms.TextBox
	Public WithEvents TxtLatkaY As System.Windows.Forms.TextBox
	Public WithEvents TxtPomerY As System.Windows.Forms.TextBox
	Public WithEvents Label1_8 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1_9 As System.Windows.Forms.Label
	Public WithEvents Label2_43 As System.Windows.Forms.Label
	Public WithEvents Label2_44 As System.Windows.Forms.Label
	Public WithEvents Label40 As System.Windows.Forms.Label
	Public WithEvents Label37 As System.Windows.Forms.Label
	Public WithEvents Label41 As System.Windows.Forms.Label
	Public WithEvents Label43 As System.Windows.Forms.Label
	Public WithEvents Label42 As System.Windows.Forms.Label
	Public WithEvents Label2_12 As System.Windows.Forms.Label
	Public WithEvents Label3_12 As System.Windows.Forms.Label
	Public WithEvents Label1_14 As System.Windows.Forms.Label
	Public WithEvents Label44 As System.Windows.Forms.Label
	''' <summary>
	''' Label45 draws the conductivity formula text in the Symbol font, and Label46, Label47,
	''' Label48, Label49 and Label50 are small labels placed inside its bounds to overlay
	''' subscripts. Moving or resizing Label45 therefore means moving these five by the same offset,
	''' or the subscripts drift off the formula.
	''' </summary>
	Public WithEvents Label47 As System.Windows.Forms.Label
	Public WithEvents Label46 As System.Windows.Forms.Label
	Public WithEvents Label45 As System.Windows.Forms.Label
	Public WithEvents Label48 As System.Windows.Forms.Label
	Public WithEvents Label49 As System.Windows.Forms.Label
	Public WithEvents Label50 As System.Windows.Forms.Label
	Public WithEvents Label52 As System.Windows.Forms.Label
	Public WithEvents Label51 As System.Windows.Forms.Label
	Public WithEvents Label55 As System.Windows.Forms.Label
#End Region 
End Class
