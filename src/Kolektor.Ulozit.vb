' Saves the collector form's current inputs to a plain text file when the save menu item is
' clicked. The path comes from the status bar panel's text. Values are written one per line in a
' fixed order, and no labels are stored, so a line's position is the only thing that identifies
' its field. The file object is late-bound through COM, which Option Strict Off permits.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class Kolektor
	Inherits System.Windows.Forms.Form
    Private Sub MnuSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuSaveItem.Click
        Dim FSO As Object
        Dim objFile As Object
        Try
            FSO = CreateObject("Scripting.FileSystemObject")
            ' The second argument True lets an existing file at that path be overwritten. An empty
            ' or invalid path makes this call throw, so control goes straight to the Catch and
            ' nothing is written.
            objFile = FSO.CreateTextFile(StatusBarPanel1.Text, True)

            objFile.WriteLine(TxtTin.Text)
            objFile.WriteLine(Txtmalem.Text)
            objFile.WriteLine(TxtG.Text)
            objFile.WriteLine(TxtTa.Text)
            objFile.WriteLine(Txtfi.Text)
            objFile.WriteLine(Txtw.Text)
            objFile.WriteLine(TxtBeta.Text)
            objFile.WriteLine(TxtEstrechy.Text)
            objFile.WriteLine(TxtLa.Text)
            objFile.WriteLine(TxtHa.Text)
            objFile.WriteLine(TxtLg.Text)
            objFile.WriteLine(TxtHg.Text)
            objFile.WriteLine(TxtLf1.Text)
            objFile.WriteLine(TxtLf2.Text)
            objFile.WriteLine(Txtdp2abs.Text)
            objFile.WriteLine(Txtdz2abs.Text)
            ' A radio button state is written as the text form of its Boolean. Each of the pairs
            ' Option1/Option2 and Option3/Option4 takes two consecutive lines.
            objFile.WriteLine(Option1.Checked)
            objFile.WriteLine(Option2.Checked)
            objFile.WriteLine(CmbMaterialAbs.Text)
            objFile.WriteLine(TxtLambdaAbs.Text)
            objFile.WriteLine(Txtdabs.Text)
            objFile.WriteLine(Txtalfaabs.Text)
            objFile.WriteLine(TxtEabsp.Text)
            objFile.WriteLine(TxtEabsz.Text)
            objFile.WriteLine(TxtLtrubek.Text)
            objFile.WriteLine(Txtnt.Text)
            objFile.WriteLine(TxtDe.Text)
            objFile.WriteLine(TxtDi.Text)
            objFile.WriteLine(CmbTypSpoje.Text)
            objFile.WriteLine(TxtSirkaspoje.Text)
            objFile.WriteLine(TxtTloustkaspoje.Text)
            objFile.WriteLine(TxtLambdaspoje.Text)
            objFile.WriteLine(CmbLatkaX.Text)
            objFile.WriteLine(TxtLatkaY.Text)
            objFile.WriteLine(TxtPomerX.Text)
            objFile.WriteLine(TxtPomerY.Text)
            objFile.WriteLine(CmbMatSklo.Text)
            objFile.WriteLine(Txtdskla.Text)
            objFile.WriteLine(TxtTaun.Text)
            objFile.WriteLine(TxtRon.Text)
            objFile.WriteLine(TxtEzp1.Text)
            objFile.WriteLine(TxtEzp2.Text)
            objFile.WriteLine(TxtLambda0.Text)
            objFile.WriteLine(TxtLambda1.Text)
            objFile.WriteLine(TxtLambda2.Text)
            objFile.WriteLine(Option3.Checked)
            objFile.WriteLine(Option4.Checked)
            objFile.WriteLine(CmbMatIzolace.Text)
            objFile.WriteLine(Txtdiz.Text)
            objFile.WriteLine(TxtLambdaIz.Text)
            objFile.WriteLine(TxtEramue.Text)
            objFile.WriteLine(TxtEizol.Text)
            objFile.WriteLine(CmbVypln.Text)
            objFile.WriteLine(Txtp.Text)
            objFile.WriteLine(CmbHsp1a.Text)
            objFile.WriteLine(CmbHpp1a.Text)
            objFile.WriteLine(CmbHpp2abs.Text)
            objFile.WriteLine(CmbHpz2abs.Text)
            objFile.WriteLine(CmbLam.Text)
            objFile.WriteLine(CmbTurb.Text)
            objFile.WriteLine(TxtPocetIteraci.Text)
            ' Three empty lines follow the last value, which is the iteration count.
            objFile.WriteBlankLines(3)
            objFile.Close()
        Catch ex As Exception
            ' The second argument of MessageBox.Show is the caption, so the full exception text
            ' appears in the title bar rather than in the message body.
            MessageBox.Show("Lituji, ale uložení se nezdařilo!", ex.ToString)
        End Try
	End Sub
End Class
