''' <summary>Save as, Save, Open and the results export, as a user works the file menu.</summary>
Public Class SouboryTests
    ''' <summary>
    ''' Each test gets its own folder, because xUnit builds a new class instance for every test, so
    ''' the saved files cannot clash.
    ''' </summary>
    Private ReadOnly Slozka As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "kolektor-" & Guid.NewGuid().ToString("N"))).FullName

    ''' <summary>
    ''' Changes inputs of several kinds (text boxes, a radio button, combo boxes and the iteration
    ''' count), so a save followed by a reopen must carry each kind.
    ''' </summary>
    Private Function Zmen(ByVal okno As Kolektor) As Kolektor
        okno.TxtTin.Text = "55"
        okno.TxtLf1.Text = "3"
        okno.Option2.Checked = True
        okno.CmbMaterialAbs.Text = "Steel"
        okno.CmbLam.Text = "Hausen"
        okno.TxtPocetIteraci.Text = "12"
        Return okno
    End Function

    ''' <summary>
    ''' Opens the file in a fresh window; the status bar must show its path, and every value Zmen
    ''' set must come back, including the TxtLambdaAbs 60 that the Steel preset fills in, with no
    ''' message raised.
    ''' </summary>
    Private Function Otevri(ByVal soubor As String) As Kolektor
        Dim okno = Spust()
        OdpovezDialogu(okno.OpenFileDialog1, soubor)
        okno.MnuOpenItem.PerformClick()
        Assert.Equal(soubor, okno.StatusBarPanel1.Text)
        Assert.Equal("55", okno.TxtTin.Text)
        Assert.Equal("3", okno.TxtLf1.Text)
        Assert.True(okno.Option2.Checked)
        Assert.Equal("Steel", okno.CmbMaterialAbs.Text)
        Assert.Equal("60", okno.TxtLambdaAbs.Text)
        Assert.Equal("Hausen", okno.CmbLam.Text)
        Assert.Equal("12", okno.TxtPocetIteraci.Text)
        ' Loading a file must enable Save, Preview and Print.
        Assert.True(okno.MnuSaveItem.Enabled And okno.MnuPreviewItem.Enabled And okno.MnuPrintItem.Enabled)
        Assert.Empty(Zpravy)
        Return okno
    End Function

    <Fact>
    Public Sub UlozitJako_AOtevrit()
        Dim soubor = IO.Path.Combine(Slozka, "a.kol")
        Dim okno = Zmen(Spust())
        OdpovezDialogu(okno.SaveFileDialog1, soubor)
        okno.MnuSaveAsItem.PerformClick()
        Assert.True(okno.MnuSaveItem.Enabled)
        Dim radky = IO.File.ReadAllLines(soubor)
        ' The save holds 61 lines of values followed by three empty lines.
        Assert.Equal(61 + 3, radky.Length)
        Assert.Equal({"", "", ""}, radky.Skip(61))
        Otevri(soubor)
    End Sub

    <Fact>
    Public Sub Ulozit_AOtevrit()
        Dim soubor = IO.Path.Combine(Slozka, "b.kol")
        Dim okno = Spust()
        OdpovezDialogu(okno.SaveFileDialog1, soubor)
        okno.MnuSaveAsItem.PerformClick()
        ' The dialog answer was used up by Save As, so Save must write to the same path without a
        ' dialog; reopening then proves the changes replaced the first content.
        Zmen(okno).MnuSaveItem.PerformClick()
        Assert.Empty(Zpravy)
        Otevri(soubor)
    End Sub

    <Fact>
    Public Sub ExportVysledku()
        Dim soubor = IO.Path.Combine(Slozka, "c.res")
        Dim okno = Spust()
        okno.TabControl1.SelectedTab = okno.TabPage4
        okno.btnVypocet.PerformClick()
        ' Export is expected to be enabled after a run in the default mode, whereas UlohyTests
        ' shows it disabled under RdbVypocet1.
        Assert.True(okno.MnuExportItem.Enabled)
        OdpovezDialogu(okno.SaveFileDialog1, soubor)
        okno.MnuExportItem.PerformClick()
        Dim radky = IO.File.ReadAllLines(soubor)
        Assert.Equal("Tin; (Tm-Ta)/G; (Tin-Ta)/G; (Tabs-Ta)/G; Ucinnost", radky(0))
        ' The file holds a header and 40 rows, and row bod carries Tin 10 × bod, so rows 1 to 40
        ' give 10 to 400.
        Assert.Equal(41, radky.Length)
        For bod = 1 To 40
            Dim sloupce = Split(radky(bod), "; ")
            Assert.Equal(CStr(10 * bod), sloupce(0))
            Assert.Equal(5, sloupce.Length)
            ' Every column must parse with the invariant culture, so decimals must be written with
            ' a dot.
            Assert.All(sloupce, Sub(cislo) Double.Parse(cislo, Globalization.CultureInfo.InvariantCulture))
        Next
        ' Row 40, Tin 400, holds PoleEta(391): index 1 is Tin 10 in UlohyTests, so index i has Tin
        ' i + 9 and the rows take every tenth point.
        Assert.Equal(PoleEta(391), Split(radky(40), "; ").Last())
    End Sub
End Class
