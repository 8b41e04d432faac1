''' <summary>
''' Dialog form whose button closes it, returning OK to ShowDialog's caller when shown modally.
''' </summary>
Public Class Form1

    Private Sub btnPokracuj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPokracuj.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

End Class
