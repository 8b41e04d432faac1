''' <summary>Preview and print of the report, on the machine's default printer.</summary>
Public Class TiskTests
    ''' <summary>How each page that PrintText draws for the dialog's document ends.</summary>
    Private ReadOnly Konce As New List(Of Boolean)

    ''' <summary>Open, even when cancelled, recomputes from the form and enables Preview and Print.</summary>
    Private Function Vypocti() As Kolektor
        Dim okno = Spust()
        okno.RdbVypocet1.Checked = True
        OdpovezDialogu(okno.OpenFileDialog1)
        okno.MnuOpenItem.PerformClick()
        Assert.Equal("", okno.StatusBarPanel1.Text)
        Assert.Equal("50", okno.LblTin.Text)
        Assert.True(okno.MnuPreviewItem.Enabled And okno.MnuPrintItem.Enabled)
        Return okno
    End Function

    Private Sub Sleduj(ByVal dokument As Printing.PrintDocument)
        AddHandler dokument.PrintPage, Sub(s, e) Konce.Add(e.HasMorePages)
    End Sub

    <Fact>
    Public Sub Nahled()
        Dim okno = Vypocti()
        Dim nahled = okno.PrintPreviewDialog1
        Dim sledovano = False
        Odpoved = Function(dialog)
                      If dialog IsNot nahled Then Return False
                      If Konce.Count > 0 Then
                          nahled.Close()
                          Return True
                      End If
                      If Not sledovano Then
                          ' Drawn again once this test watches the document.
                          Sleduj(nahled.Document)
                          nahled.PrintPreviewControl.InvalidatePreview()
                          sledovano = True
                      End If
                      Return False
                  End Function
        okno.MnuPreviewItem.PerformClick()
        Assert.Empty(Zpravy)
        Assert.Equal({False}, Konce)
    End Sub

    <Fact>
    Public Sub Tisk()
        Dim okno = Vypocti()
        OdpovezDialogu(okno.PrintDialog1)
        Dim stiskniOK = Odpoved
        ' OK ends the dialog only after this tick, so the document is watched before it prints.
        Odpoved = Function(dialog)
                      If Not stiskniOK(dialog) Then Return False
                      Sleduj(okno.PrintDialog1.Document)
                      Return True
                  End Function
        Dim slozkaPdf = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        IO.Directory.CreateDirectory(slozkaPdf)
        Dim drivejsi = IO.Directory.GetFiles(slozkaPdf)
        okno.MnuPrintItem.PerformClick()
        Assert.Empty(Zpravy)
        Assert.Equal({False}, Konce)

        ' The cups-pdf queue turns the job into a PDF in ~/PDF, whose text is the report's; it is
        ' read again until the whole page is there.
        Dim text = ""
        For pokus = 1 To 60
            Threading.Thread.Sleep(1000)
            For Each pdf In IO.Directory.GetFiles(slozkaPdf, "*.pdf").Except(drivejsi)
                Dim prevod = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
                text = prevod.StandardOutput.ReadToEnd()
                prevod.WaitForExit()
            Next
            If text.Contains("Výsledky") Then Exit For
        Next
        Assert.Matches("Teplota vstupující látky +50 +°C", text)
        Assert.Matches("Tloušťka izolace +50 +mm", text)
        Assert.Matches("Tloušťka vzd. mezery zasklení - abs +20 +mm", text)
        Assert.Matches("Odrazivost slunečního záření zasklení +0.06 +-", text)
    End Sub
End Class
