' When a save dialog is confirmed, writes a semicolon-separated text file: a header, then every
' tenth sample of the form's result arrays.
Option Strict Off
Option Explicit On 
Imports VB = Microsoft.VisualBasic
Imports System.Globalization.CultureInfo
Imports System.Threading.Thread
Imports System.Drawing.Graphics
Partial Public Class Kolektor
    Inherits System.Windows.Forms.Form

    Private Sub MnuExportItem_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MnuExportItem.Click
        Dim FSO, TF

        SaveFileDialog1.Filter = "Výsledky programu Kolektor (*.res)|*.res"
        If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' Late binding here needs Option Strict Off; True makes CreateTextFile overwrite an
            ' existing file.
            FSO = CreateObject("Scripting.FileSystemObject")
            TF = FSO.CreateTextFile(SaveFileDialog1.FileName, True)
            TF.WriteLine("Tin; (Tm-Ta)/G; (Tin-Ta)/G; (Tabs-Ta)/G; Ucinnost")
            ' Indices run 1, 11, 21 and so on; a PocetHodnot below 1 leaves only the header.
            For o = 1 To PocetHodnot Step 10
                If Vypocet1 = True Then
                    Tin = CSng(TeplotaIN)
                Else
                    ' Otherwise the first column follows the index: o = 1 gives 10, o = 11 gives
                    ' 20.
                    Tin = 9 + o
                End If
                TF.WriteLine(CStr(Tin) & "; " & PoleTmred(o) & "; " & PoleTinred(o) & "; " & PoleTabsred(o) & "; " & PoleEta(o))
            Next
            TF.Close()
        Else
            Exit Sub
        End If
    End Sub

End Class
