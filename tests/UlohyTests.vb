''' <summary>What the main window does, as a user works it.</summary>
Public Class UlohyTests

    <Fact>
    Public Sub Start_PocitaZVychozichHodnot()
        Dim okno = Spust()
        Assert.True(okno.Visible)
        ' Startup alone fills these derived fields, before any input or calculation.
        Assert.Equal("2", okno.TxtAa.Text)
        Assert.Equal("2", okno.TxtAg.Text)
        Assert.Equal("0.09", okno.TxtBc.Text)
        Assert.Equal("100", okno.TxtRoztec.Text)
        Assert.Equal("0.04", okno.TxtM.Text)
        Assert.Equal("0.004", okno.TxtM1.Text)
        Assert.Equal("0.874", okno.TxtTauAlfa.Text)
        Assert.Equal("300", okno.TxtCspoj.Text)
    End Sub

    <Fact>
    Public Sub ZmenaRozmeru_PrepocitaPlochu()
        Dim okno = Spust()
        ' TxtLg is widened first, so the 2.5 aperture does not exceed the gross area and no
        ' warning is logged, unlike La 3 in PravidlaTests.
        okno.TxtLg.Text = "3"
        okno.TxtLa.Text = "2.5"
        Assert.Equal("2.5", okno.TxtAa.Text)
        ' TxtM follows Aa: 2.5 gives 0.05, just as the default 2 gives 0.04.
        Assert.Equal("0.05", okno.TxtM.Text)
        ' Text that is not a number raises one message and leaves TxtAa at its last valid value.
        okno.TxtLa.Text = "abc"
        Assert.Equal({"Invalid input!"}, Zpravy)
        Assert.Equal("2.5", okno.TxtAa.Text)
    End Sub

    <Fact>
    Public Sub PredvolbyAPrepinace()
        Dim okno = Spust()
        okno.CmbMaterialAbs.Text = "Steel"
        Assert.Equal("60", okno.TxtLambdaAbs.Text)
        okno.CmbMatIzolace.Text = "Mineral wool"
        Assert.Equal("0.045", okno.TxtLambdaIz.Text)
        ' With mineral wool at 0.045 and the 50 mm insulation that the default report prints, 0.05
        ' / 0.045 ≈ 1.11.
        Assert.Equal("1.11", okno.TxtRizol.Text)
        okno.CmbLatkaX.Text = "Propyleneglycol"
        Assert.True(okno.TxtPomerX.Enabled)
        okno.TxtPomerX.Text = "30"
        ' TxtPomerY makes up the rest to 100, so 30 gives 70; Water then disables the ratio and
        ' sets it back to 100.
        Assert.Equal("70", okno.TxtPomerY.Text)
        okno.CmbLatkaX.Text = "Water"
        Assert.False(okno.TxtPomerX.Enabled)
        Assert.Equal("100", okno.TxtPomerY.Text)
        ' A control on a tab that is not shown reports Visible as False, so each tab is selected
        ' before its controls are checked.
        okno.TabControl1.SelectedTab = okno.TabPage2
        okno.CmbTypSpoje.Text = "Lower"
        Assert.True(okno.PctDolni.Visible)
        Assert.False(okno.PctHorni.Visible)
        ' Choosing Watmuff for CmbHpp1a also sets CmbHpz1a and updates the range label.
        okno.CmbHpp1a.Text = "Watmuff"
        Assert.Equal("for 0 < w < 7 m/s", okno.Label5.Text)
        Assert.Equal("Watmuff", okno.CmbHpz1a.Text)
        okno.CmbHpp2abs.Text = "Randall"
        Assert.Equal("for slope 45 - 90°", okno.Label6.Text)
        ' Label6 follows the chosen correlation, so switching to another one changes the text
        ' again.
        okno.CmbHpp2abs.Text = "Correlation A1"
        Assert.Equal("for any slope", okno.Label6.Text)
        okno.TabControl1.SelectedTab = okno.TabPage1
        ' Option2 shows TxtLf1 and relabels Label9_0, and Option4 then hides TxtLambda1 and
        ' relabels Label53.
        okno.Option2.Checked = True
        Assert.True(okno.TxtLf1.Visible)
        Assert.Equal("Envelope thermal resistance", okno.Label9_0.Text)
        okno.TabControl1.SelectedTab = okno.TabPage3
        okno.Option4.Checked = True
        Assert.False(okno.TxtLambda1.Visible)
        Assert.Equal("Thermal resistance", okno.Label53.Text)
        okno.RdbVypocet1.Checked = True
        ' Under RdbVypocet1 no curve is made, so Export stays disabled.
        Assert.False(okno.MnuExportItem.Enabled)
    End Sub

    <Fact>
    Public Sub VypocetProDanouTeplotu()
        Dim okno = Spust()
        okno.TabControl1.SelectedTab = okno.TabPage4
        okno.RdbVypocet1.Checked = True
        okno.btnVypocet.PerformClick()
        Assert.Empty(Zpravy)
        Assert.Equal("50", okno.LblTin.Text)
        ' eta is read from the program itself, not from a text box, and must lie between 0.01 and
        ' 0.99.
        Assert.InRange(eta, 0.01, 0.99)
        Dim tout = CSng(okno.LblTout.Text)
        ' TxtTm must lie between the inlet 50 and LblTout, with TxtTabs above it, TxtFR no higher
        ' than TxtFscarou, and TxtTp1 between 20 and TxtTp2.
        Assert.InRange(CSng(okno.TxtTm.Text), 50, tout)
        Assert.True(CSng(okno.TxtTabs.Text) > CSng(okno.TxtTm.Text))
        Assert.InRange(CSng(okno.TxtFR.Text), 0.01, CSng(okno.TxtFscarou.Text))
        Assert.InRange(CSng(okno.TxtFscarou.Text), 0.01, 1)
        Assert.InRange(CSng(okno.TxtTp1.Text), 20, CSng(okno.TxtTp2.Text))
        Assert.True(CSng(okno.Txthi.Text) > 0)
        Assert.Equal("(Laminar)", okno.LblProudeniTrubkou.Text)

        ' Emptying TxtG and running from the menu gives the calculation's own message, with two
        ' exclamation marks, distinct from the single one of the text-box check.
        okno.TxtG.Text = ""
        okno.MnuVypocetItem.PerformClick()
        Assert.Equal({"Invalid input!!"}, Zpravy)
    End Sub

    <Fact>
    Public Sub KrivkaUcinnosti()
        Dim okno = Spust()
        okno.TabControl1.SelectedTab = okno.TabPage4
        okno.RdbVypocet2.Checked = True
        okno.btnVypocet.PerformClick()
        Assert.Empty(Zpravy)
        ' LblTin shows the last point: index 400, with Tin = index + 9, gives 409.
        Assert.Equal("409", okno.LblTin.Text)
        ' Every tenth point, as the export writes them; the regime switch near 300 °C makes a
        ' step between single points.
        For bod = 11 To 400 Step 10
            Assert.True(CSng(PoleEta(bod)) < CSng(PoleEta(bod - 10)))
            Assert.True(CSng(PoleTmred(bod)) > CSng(PoleTmred(bod - 10)))
        Next
        ' Point 1 is Tin 10, so (10 - 20) / 800 = -0.0125, compared as the string CSng gives.
        Assert.Equal(CStr(CSng((10 - 20) / 800)), PoleTinred(1))
        ' Tstag is read from the program and must match its label and fall between 100 and the
        ' last inlet, 409.
        Assert.Equal(Tstag, okno.LblTstag.Text)
        Assert.InRange(CSng(Tstag), 100, 409)
        Assert.True(okno.MnuExportItem.Enabled)
        ' The progress bar is back at 0 once the curve is done.
        Assert.Equal(0, okno.ProgressBar1.Value)
    End Sub

    <Fact>
    Public Sub Konec_ZavreOkno()
        Dim okno = Spust()
        ' Exit must dispose the window, not merely hide it.
        okno.MnuExitItem.PerformClick()
        Assert.True(okno.IsDisposed)
        ' Application.Exit leaves a quit message that would end the next test's dialogs.
        Application.DoEvents()
    End Sub
End Class
