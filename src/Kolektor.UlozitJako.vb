' Saves the collector form's inputs to a user-chosen .kol text file, one value per line. Each
' value's position in the file is set by the order of the WriteLine calls, so inserting, removing
' or reordering a call shifts every later value by one line. Text boxes and combo boxes contribute
' their text, and the four option buttons contribute their Checked state.
Partial Public Class Kolektor
    Inherits System.Windows.Forms.Form

#Region "Soubor"
    Private Sub MnuSaveAsItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuSaveAsItem.Click
        ' The filter offers only *.kol, so the dialog typically appends that extension to a bare
        ' name.
        SaveFileDialog1.Filter = "Soubory programu Kolektor (*.kol)|*.kol"
        ' If the dialog is cancelled, nothing is written and the status bar is left unchanged.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim objFile, fs
            ' The variables are untyped, so every call on fs and objFile is late-bound through the
            ' Scripting.FileSystemObject COM object.
            fs = CreateObject("Scripting.FileSystemObject")
            ' The second argument True makes CreateTextFile overwrite an existing file of the same
            ' name instead of failing.
            objFile = fs.CreateTextFile(Me.SaveFileDialog1.FileName, True)
            Me.StatusBarPanel1.Text = SaveFileDialog1.FileName
            objFile.WriteLine(Me.TxtTin.Text)
            objFile.WriteLine(Me.Txtmalem.Text)
            objFile.WriteLine(Me.TxtG.Text)
            objFile.WriteLine(Me.TxtTa.Text)
            objFile.WriteLine(Me.Txtfi.Text)
            objFile.WriteLine(Me.Txtw.Text)
            objFile.WriteLine(Me.TxtBeta.Text)
            objFile.WriteLine(Me.TxtEstrechy.Text)
            objFile.WriteLine(Me.TxtLa.Text)
            objFile.WriteLine(Me.TxtHa.Text)
            objFile.WriteLine(Me.TxtLg.Text)
            objFile.WriteLine(Me.TxtHg.Text)
            objFile.WriteLine(Me.TxtLf1.Text)
            objFile.WriteLine(Me.TxtLf2.Text)
            objFile.WriteLine(Me.Txtdp2abs.Text)
            objFile.WriteLine(Me.Txtdz2abs.Text)
            ' Boolean Checked states are written as text, and only one option of each pair is
            ' expected to be True.
            objFile.WriteLine(Me.Option1.Checked)
            objFile.WriteLine(Me.Option2.Checked)
            objFile.WriteLine(Me.CmbMaterialAbs.Text)
            objFile.WriteLine(Me.TxtLambdaAbs.Text)
            objFile.WriteLine(Me.Txtdabs.Text)
            objFile.WriteLine(Me.Txtalfaabs.Text)
            objFile.WriteLine(Me.TxtEabsp.Text)
            objFile.WriteLine(Me.TxtEabsz.Text)
            objFile.WriteLine(Me.TxtLtrubek.Text)
            objFile.WriteLine(Me.Txtnt.Text)
            objFile.WriteLine(Me.TxtDe.Text)
            objFile.WriteLine(Me.TxtDi.Text)
            objFile.WriteLine(Me.CmbTypSpoje.Text)
            objFile.WriteLine(Me.TxtSirkaspoje.Text)
            objFile.WriteLine(Me.TxtTloustkaspoje.Text)
            objFile.WriteLine(Me.TxtLambdaspoje.Text)
            objFile.WriteLine(Me.CmbLatkaX.Text)
            objFile.WriteLine(Me.TxtLatkaY.Text)
            objFile.WriteLine(Me.TxtPomerX.Text)
            objFile.WriteLine(Me.TxtPomerY.Text)
            objFile.WriteLine(Me.CmbMatSklo.Text)
            objFile.WriteLine(Me.Txtdskla.Text)
            objFile.WriteLine(Me.TxtTaun.Text)
            objFile.WriteLine(Me.TxtRon.Text)
            objFile.WriteLine(Me.TxtEzp1.Text)
            objFile.WriteLine(Me.TxtEzp2.Text)
            objFile.WriteLine(Me.TxtLambda0.Text)
            objFile.WriteLine(Me.TxtLambda1.Text)
            objFile.WriteLine(Me.TxtLambda2.Text)
            objFile.WriteLine(Me.Option3.Checked)
            objFile.WriteLine(Me.Option4.Checked)
            objFile.WriteLine(Me.CmbMatIzolace.Text)
            objFile.WriteLine(Me.Txtdiz.Text)
            objFile.WriteLine(Me.TxtLambdaIz.Text)
            objFile.WriteLine(Me.TxtEramue.Text)
            objFile.WriteLine(Me.TxtEizol.Text)
            objFile.WriteLine(Me.CmbVypln.Text)
            objFile.WriteLine(Me.Txtp.Text)
            objFile.WriteLine(Me.CmbHsp1a.Text)
            objFile.WriteLine(Me.CmbHpp1a.Text)
            objFile.WriteLine(Me.CmbHpp2abs.Text)
            objFile.WriteLine(Me.CmbHpz2abs.Text)
            objFile.WriteLine(Me.CmbLam.Text)
            objFile.WriteLine(Me.CmbTurb.Text)
            objFile.WriteLine(Me.TxtPocetIteraci.Text)
            ' Three empty lines follow the 61 value lines at the end of the file.
            objFile.WriteBlankLines(3)
            objFile.Close()
        End If
        ' This runs whether or not the dialog was confirmed, so plain Save becomes available even
        ' after a cancelled Save As.
        Me.MnuSaveItem.Enabled = True
    End Sub
#End Region

End Class
