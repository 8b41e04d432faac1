Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class Kolektor
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Writes one value per line by position only, with no labels. Reading the file back depends on
    ''' this exact order, so inserting, removing or reordering a line shifts every later value.
    ''' </summary>
    Private Sub MnuSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuSaveItem.Click
        Dim FSO As Object
        Dim x As Object
        Try
            ' The late-bound COM calls below compile only because Option Strict is Off.
            FSO = CreateObject("Scripting.FileSystemObject")
            ' True overwrites an existing file at the status bar path. An empty or invalid path
            ' throws here and goes to the Catch.
            x = FSO.CreateTextFile(StatusBarPanel1.Text, True)

            x.WriteLine(TxtTin.Text)
            x.WriteLine(Txtmalem.Text)
            x.WriteLine(TxtG.Text)
            x.WriteLine(TxtTa.Text)
            x.WriteLine(Txtfi.Text)
            x.WriteLine(Txtw.Text)
            x.WriteLine(TxtBeta.Text)
            x.WriteLine(TxtEstrechy.Text)
            x.WriteLine(TxtLa.Text)
            x.WriteLine(TxtHa.Text)
            x.WriteLine(TxtLg.Text)
            x.WriteLine(TxtHg.Text)
            x.WriteLine(TxtLf1.Text)
            x.WriteLine(TxtLf2.Text)
            x.WriteLine(Txtdp2abs.Text)
            x.WriteLine(Txtdz2abs.Text)
            ' Checked is written as the text True or False.
            x.WriteLine(Option1.Checked)
            x.WriteLine(Option2.Checked)
            x.WriteLine(CmbMaterialAbs.Text)
            x.WriteLine(TxtLambdaAbs.Text)
            x.WriteLine(Txtdabs.Text)
            x.WriteLine(Txtalfaabs.Text)
            x.WriteLine(TxtEabsp.Text)
            x.WriteLine(TxtEabsz.Text)
            x.WriteLine(TxtLtrubek.Text)
            x.WriteLine(Txtnt.Text)
            x.WriteLine(TxtDe.Text)
            x.WriteLine(TxtDi.Text)
            x.WriteLine(CmbTypSpoje.Text)
            x.WriteLine(TxtSirkaspoje.Text)
            x.WriteLine(TxtTloustkaspoje.Text)
            x.WriteLine(TxtLambdaspoje.Text)
            x.WriteLine(CmbLatkaX.Text)
            x.WriteLine(TxtLatkaY.Text)
            x.WriteLine(TxtPomerX.Text)
            x.WriteLine(TxtPomerY.Text)
            x.WriteLine(CmbMatSklo.Text)
            x.WriteLine(Txtdskla.Text)
            x.WriteLine(TxtTaun.Text)
            x.WriteLine(TxtRon.Text)
            x.WriteLine(TxtEzp1.Text)
            x.WriteLine(TxtEzp2.Text)
            x.WriteLine(TxtLambda0.Text)
            x.WriteLine(TxtLambda1.Text)
            x.WriteLine(TxtLambda2.Text)
            x.WriteLine(Option3.Checked)
            x.WriteLine(Option4.Checked)
            x.WriteLine(CmbMatIzolace.Text)
            x.WriteLine(Txtdiz.Text)
            x.WriteLine(TxtLambdaIz.Text)
            x.WriteLine(TxtEramue.Text)
            x.WriteLine(TxtEizol.Text)
            x.WriteLine(CmbVypln.Text)
            x.WriteLine(Txtp.Text)
            x.WriteLine(CmbHsp1a.Text)
            x.WriteLine(CmbHpp1a.Text)
            x.WriteLine(CmbHpp2abs.Text)
            x.WriteLine(CmbHpz2abs.Text)
            x.WriteLine(CmbLam.Text)
            x.WriteLine(CmbTurb.Text)
            x.WriteLine(TxtPocetIteraci.Text)
            ' Three empty lines follow the last value.
            x.WriteBlankLines(3)
            x.Close()
        Catch ex As Exception
            ' The second argument is the caption, so the exception text appears in the title bar.
            MessageBox.Show("Lituji, ale uložení se nezdařilo!", ex.ToString)
        End Try
	End Sub
End Class
