' Connects the form's input controls to a collector heat-balance model whose formulas are in
' C_Geometrie, D_Bilance and F_Prestupy_vnejsi. Each step copies text-box values into shared
' fields, calls a routine that works on those fields, and copies the results back into text boxes.
' The order is geometry, then flow, then heat balance, because later steps read fields set by
' earlier ones; for example, diz feeds the insulation resistance. TepelnaBilance either evaluates
' one inlet temperature or sweeps 400 of them, iterating a fixed number of times per point and
' storing per-point results in arrays. Opening a .kol file refills every input in a fixed line
' order and reruns the whole chain.
Imports System.Math

Partial Public Class Kolektor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The main form stays hidden while Form1 is shown modally, so these calculations start only
    ''' after that dialog closes. The joint conductance is computed here, but the heat balance is
    ''' not run until the user asks for it.
    ''' </summary>
    Private Sub Kolektor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Visible = False
        Dim dialog As New Form1
        dialog.ShowDialog()

        VypocetGeometrie()
        VypocetPrutoku()
        VypocetCspoje()
        StatusBarPanel3.Text = Date.Now()

    End Sub

    ''' <summary>
    ''' Export is enabled only in the second calculation mode, because only that mode fills the Pole
    ''' result arrays.
    ''' </summary>
    Private Sub MnuVypocetItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuVypocetItem.Click

        VypocetGeometrie()
        VypocetPrutoku()
        TepelnaBilance()

        If RdbVypocet1.Checked = True Then
            MnuExportItem.Enabled = False
        Else
            MnuExportItem.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Runs the same sequence as the Vypocet menu item.
    ''' </summary>
    Private Sub BtnVypocet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVypocet.Click

        VypocetGeometrie()
        VypocetPrutoku()
        TepelnaBilance()

        If RdbVypocet1.Checked = True Then
            MnuExportItem.Enabled = False
        Else
            MnuExportItem.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Text is converted to numbers implicitly, so non-numeric input raises an exception. Of the
    ''' routines here, only TepelnaBilance catches it.
    ''' </summary>
    Sub VypocetGeometrie()

        '****************************************************VYPOCET GEOMETRIE*****************************************************
        'Prepocet vstupnich rozmeru z mil. do m.
        'Nacteni vstupnich geometrickych parametru

        La = TxtLa.Text
        Ha = TxtHa.Text
        Lg = TxtLg.Text
        Hg = TxtHg.Text

        Lf1 = TxtLf1.Text
        Lf2 = TxtLf2.Text

        ' Thicknesses are entered in millimetres and stored in metres: 0.5 typed gives 0.0005. The
        ' area dimensions above are taken exactly as typed.
        dp2abs = Txtdp2abs.Text / 1000
        dz2abs = Txtdz2abs.Text / 1000

        dabs = Txtdabs.Text / 1000
        diz = Txtdiz.Text / 1000
        dskla = Txtdskla.Text / 1000

        nt = Txtnt.Text

        'Volani funkce Geometrie
        C_Geometrie.Geometrie()

        ' Must follow the Geometrie call, because it displays the values that call sets.
        ZapisGeometrie()

    End Sub

    ''' <summary>
    ''' Roztec stays in metres for the fin calculation and is scaled only for display, so 0.1 shows
    ''' as 100.
    ''' </summary>
    Sub ZapisGeometrie()

        TxtAa.Text = Aaprint
        TxtAg.Text = Agprint
        TxtAb.Text = Abprint
        TxtRoztec.Text = Roztec * 1000
        TxtBc.Text = Bcprint
        TxtLtrubek.Text = Ltrubek

    End Sub

    Sub VypocetPrutoku()

        '****************************************************VYPOCET PRUTOKU*****************************************************

        malem = Txtmalem.Text
        taun = TxtTaun.Text
        alfaAbs = Txtalfaabs.Text

        ' Uses the three values just read. TepelnaBilance reads taun again before the balance.
        C_Geometrie.Prutok()

        ZapisPrutoku()

    End Sub

    Sub ZapisPrutoku()
        TxtM.Text = m
        TxtM1.Text = M1
        TxtTauAlfa.Text = taualfa

    End Sub

    ''' <summary>
    ''' Re-reads the joint inputs on every call. It runs at load and on every inner iteration of
    ''' TepelnaBilance.
    ''' </summary>
    Private Sub VypocetCspoje()

        Sspoje = TxtSirkaspoje.Text
        Tspoje = TxtTloustkaspoje.Text
        Lambdaspoje = TxtLambdaspoje.Text

        C_Geometrie.Cspoje()

        TxtCspoj.Text = cspoj

    End Sub

    ''' <summary>
    ''' The resistance is thickness over conductivity, with diz in metres, so geometry must run
    ''' first. For example, 50 mm and 0.04 give 0.05 / 0.04 = 1.25.
    ''' </summary>
    Private Sub VypocetRizol()

        Rizol = diz / lambdaiz
        Rizolprint = Round(Rizol, 2)
        TxtRizol.Text = Round(Rizol, 2)


    End Sub


    ''' <summary>
    ''' Reads all inputs, sets constants, then runs an outer loop over inlet temperatures with a
    ''' fixed-count inner loop. Any exception anywhere ends the whole run with one message.
    ''' </summary>
    Public Sub TepelnaBilance()
        Try
            InstalKol1 = Option1.Checked
            InstalKol2 = Option2.Checked

            MaterialAbs = CmbMaterialAbs.Text
            MaterialIzol = CmbMatIzolace.Text
            TypSpoje = CmbTypSpoje.Text

            Vypocet1 = RdbVypocet1.Checked
            Vypocet2 = RdbVypocet2.Checked

            TeplotaIN = TxtTin.Text

            PrestupHpp1a = CmbHpp1a.Text
            SalaniHsp1a = CmbHsp1a.Text

            PrestupHpp2abs = CmbHpp2abs.Text
            PrestupHpz2abs = CmbHpz2abs.Text

            Latkax = CmbLatkaX.Text
            Latkay = TxtLatkaY.Text
            Pomerx = TxtPomerX.Text
            Pomery = TxtPomerY.Text
            ' Gives X's share of the X plus Y total: 30 and 70 give 0.3.
            Koncentrace = Pomerx / (Pomery + Pomerx)

            VolbaZad1 = Option3.Checked
            VolbaZad2 = Option4.Checked

            SBconst = 0.000000056692362
            k = 273.15
            grav = 9.81
            PI = 3.1415927

            n = TxtPocetIteraci.Text
            Ltrubek = TxtLtrubek.Text
            Ta = TxtTa.Text

            fi = Txtfi.Text
            W = Txtw.Text
            BetaSt = TxtBeta.Text
            ' Degrees to radians: 45 gives about 0.785. BetaSt keeps the value in degrees.
            Beta = TxtBeta.Text * PI / 180

            ezp1 = TxtEzp1.Text
            ezp2 = TxtEzp2.Text
            ez1 = TxtEramue.Text
            eabsp = TxtEabsp.Text
            eabsz = TxtEabsz.Text
            eizol = TxtEizol.Text

            Rizol = TxtRizol.Text
            estr = TxtEstrechy.Text
            Rk = TxtEstrechy.Text

            taun = TxtTaun.Text
            ron = TxtRon.Text
            ' With ron = 0.08, this is 1 − 0.92 × (1 − 0.577) ≈ 0.611, displayed as 0.61.
            Odrazivost = 1 - (1 - ron) * (1 - Tan(PI * 30 / 180))

            lambda0 = TxtLambda0.Text
            lambda1 = TxtLambda1.Text
            lambda2 = TxtLambda2.Text
            lambdaiz = TxtLambdaIz.Text

            Lamproudeni = CmbLam.Text
            Turbproudeni = CmbTurb.Text

            p = Txtp.Text
            TxtOdrazivost.Text = Round(Odrazivost, 2)

            ' Runs after lambdaiz is read above. It replaces the Rizol value just taken from
            ' TxtRizol.
            VypocetRizol()

            '****************************************************VLASTNI TEPELNA BILANCE KOLEKTORU*****************************************************
            If RdbVypocet1.Checked = True Then
                ' If neither mode button is checked, PocetHodnot keeps its previous value.
                PocetHodnot = 1
            End If

            If RdbVypocet2.Checked = True Then
                PocetHodnot = 400
            End If

            ProgressBar1.Minimum = 0
            ProgressBar1.Maximum = PocetHodnot
            ProgressBar1.Value = 0


            ' Stays as the displayed result when no point in the run gets near zero efficiency.
            Tstag = "??"


            For o = 1 To PocetHodnot

                ProgressBar1.Value = o

                '****************************************************Rozsah vypoctenych teplot*****************************************************
                If Vypocet1 = True Then
                    Tin = TeplotaIN
                Else
                    ' The sweep uses inlet temperatures 10, 11, up to 409 for o = 400.
                    Tin = 9 + o
                End If

                LblTin.Text = Tin

                LblTa1.Text = Ta
                LblTa2.Text = Ta

                '****************************************************Pocatecni odhady teplot absorberu a okoli*****************************************************

                Tabs = Tin + 10
                ' Each outer point restarts from estimates 10 degrees above its inlet temperature.
                Tm = Tin + 10

                '****************************************************Smycka vypoctu tepelneho zisku kolektoru *****************************************************

                For l = 1 To n

                    '****************************************************Vlastni oblast vypoctu tepelneho toku z absorberu do okoli an vedeni tepla *****************************************************
                    Dt = Tabs - Ta
                    ' The inner loop runs exactly n times with no convergence test. Cover and rear
                    ' temperatures are placed one and two thirds of the way from ambient to
                    ' absorber: Ta 20 and Tabs 50 give 30 and 40.
                    Tp1 = Ta + Dt / 3
                    Tp2 = Ta + 2 * Dt / 3
                    Tz1 = Ta + Dt / 3
                    Tz2 = Ta + 2 * Dt / 3

                    ' Works on the temperatures just set. The coefficients shown below are read
                    ' after this call.
                    D_Bilance.ProstupTeplaKolektoru()

                    TxtTp1.Text = Tp1
                    TxtTp2.Text = Tp2
                    TxtTz1.Text = Tz1
                    TxtTz2.Text = Tz2

                    Txthpp1a.Text = F_Prestupy_vnejsi.hpp1a
                    Txthsp1a.Text = F_Prestupy_vnejsi.hsp1a
                    Txthpp2abs.Text = F_Prestupy_vnejsi.hpp2abs
                    Txthsp2abs.Text = F_Prestupy_vnejsi.hsp2abs
                    Txthpz2abs.Text = F_Prestupy_vnejsi.hpz2abs
                    Txthsz2abs.Text = F_Prestupy_vnejsi.hsz2abs
                    Txthpz1a.Text = hpz1a
                    Txthsz1a.Text = F_Prestupy_vnejsi.hsz1a()

                    '********************************************* NACITANI DALSICH PARAMETRU  ***************************************

                    lambdaAbs = TxtLambdaAbs.Text

                    ' Tube diameters are converted from millimetres to metres. Roztec − de below
                    ' is the free width between tubes.
                    de = TxtDe.Text / 1000
                    di = TxtDi.Text / 1000

                    G = TxtG.Text

                    '********************************************* VOLANI FUNKCE  *******************************************
                    VypocetCspoje()

                    '********************************************* VLASTNI TEPELNA BILANCE TRUBICKY KOLEKTORU MODELU *******************************************

                    em = Sqrt(U / (dabs * lambdaAbs))

                    ' Builds tanh of half that free width times em from exponentials. Here em is
                    ' sqrt(U / (dabs · lambdaAbs)), using the current U.
                    enax = Exp(em * (Roztec - de) / 2)
                    enaminusx = Exp(-(em * (Roztec - de) / 2))
                    Tanh = (enax - enaminusx) / (enax + enaminusx)

                    ' Fin factor tanh(x)/x: x = 1 gives 0.762, and smaller x brings F toward 1.
                    F = Tanh / (em * (Roztec - de) / 2)

                    '********************************************* VOLANI FUNKCE  *******************************************
                    D_Bilance.UcinnostKolektoru()

                    ' These boxes are rewritten on every inner iteration, so they finally show the
                    ' last iteration of the last point.
                    TxtTm.Text = Tm
                    TxtTabs.Text = Tabs
                    TxtTtuh.Text = Tf

                    TxtFscarou.Text = Fscarou
                    TxtFR.Text = FR

                    LblTout.Text = Round(Tout, 1)
                    Txthi.Text = Round(hi, 0)

                    LblProudeniTrubkou.Text = ProudeniTrubkou

                Next

                'ETA-0  *******************************************

                If eta < 0.005 And eta > -0.005 Then
                    ' A point counts as zero efficiency when eta lies strictly between −0.005 and
                    ' 0.005, and later matching points overwrite earlier ones. For example, Tmred
                    ' 0.1 gives 30 + 100 = 130.
                    Tmredeta0 = Tmred
                    Tstag = Round(30 + 1000 * Tmredeta0, 0)
                End If

                LblTstag.Text = Tstag


                If RdbVypocet2.Checked = True Then

                    ' Arrays are indexed 1 to 400 by point, matching the sweep's temperatures.
                    PoleTmred(o) = Tmred
                    PoleTinred(o) = Tinred
                    PoleTabsred(o) = Tabsred
                    PoleEta(o) = eta
                    PoleOsax(o) = Osax

                    PoleOsay(o) = Osay
                End If

            Next

            ' Reached only on success. After an exception the bar stays at the point that failed.
            ProgressBar1.Value = 0

        Catch
            ' Style 48 shows the exclamation icon. Non-numeric text and failures inside the called
            ' routines both end here.
            MsgBox("Invalid input!!", 48)

        End Try

    End Sub


    '****************************************************Otevreni souboru*****************************************************
    Private Sub MnuOpenItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuOpenItem.Click
        OpenFileDialog1.Filter = "Soubory programu Kolektor (*.kol)|*.kol"

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' File number 1 is used throughout. Each LineInput takes the next line, so the order
            ' of these reads is the file layout, and inserting a field shifts every later one.
            FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)
            Try
                StatusBarPanel1.Text = OpenFileDialog1.FileName

                TxtTin.Text = LineInput(1)
                Txtmalem.Text = LineInput(1)
                TxtG.Text = LineInput(1)
                TxtTa.Text = LineInput(1)
                Txtfi.Text = LineInput(1)
                Txtw.Text = LineInput(1)
                TxtBeta.Text = LineInput(1)
                TxtEstrechy.Text = LineInput(1)

                TxtLa.Text = LineInput(1)
                TxtHa.Text = LineInput(1)
                TxtLg.Text = LineInput(1)
                TxtHg.Text = LineInput(1)

                TxtLf1.Text = LineInput(1)
                TxtLf2.Text = LineInput(1)
                Txtdp2abs.Text = LineInput(1)
                Txtdz2abs.Text = LineInput(1)

                ' The stored text, such as True or False, is converted to Boolean for the radio
                ' buttons.
                Option1.Checked = LineInput(1)
                Option2.Checked = LineInput(1)

                CmbMaterialAbs.Text = LineInput(1)
                TxtLambdaAbs.Text = LineInput(1)
                Txtdabs.Text = LineInput(1)
                Txtalfaabs.Text = LineInput(1)
                TxtEabsp.Text = LineInput(1)
                TxtEabsz.Text = LineInput(1)

                TxtLtrubek.Text = LineInput(1)
                Txtnt.Text = LineInput(1)
                TxtDe.Text = LineInput(1)
                TxtDi.Text = LineInput(1)

                CmbTypSpoje.Text = LineInput(1)

                TxtSirkaspoje.Text = LineInput(1)
                TxtTloustkaspoje.Text = LineInput(1)
                TxtLambdaspoje.Text = LineInput(1)

                CmbLatkaX.Text = LineInput(1)
                TxtLatkaY.Text = LineInput(1)
                TxtPomerX.Text = LineInput(1)
                TxtPomerY.Text = LineInput(1)
                CmbMatSklo.Text = LineInput(1)
                Txtdskla.Text = LineInput(1)
                TxtTaun.Text = LineInput(1)
                TxtRon.Text = LineInput(1)

                TxtEzp1.Text = LineInput(1)
                TxtEzp2.Text = LineInput(1)

                TxtLambda0.Text = LineInput(1)
                TxtLambda1.Text = LineInput(1)
                TxtLambda2.Text = LineInput(1)
                Option3.Checked = LineInput(1)
                Option4.Checked = LineInput(1)

                CmbMatIzolace.Text = LineInput(1)
                Txtdiz.Text = LineInput(1)
                TxtLambdaIz.Text = LineInput(1)
                TxtEramue.Text = LineInput(1)
                TxtEizol.Text = LineInput(1)

                CmbVypln.Text = LineInput(1)
                Txtp.Text = LineInput(1)

                CmbHsp1a.Text = LineInput(1)
                CmbHpp1a.Text = LineInput(1)

                CmbHpp2abs.Text = LineInput(1)
                CmbHpz2abs.Text = LineInput(1)

                CmbLam.Text = LineInput(1)
                CmbTurb.Text = LineInput(1)
                TxtPocetIteraci.Text = LineInput(1)

            Finally
                ' Closes the file even when a read fails. The exception is not caught here, so the
                ' recalculation below is then skipped.
                FileClose(1)
            End Try

        End If

        ' Also runs when the dialog is cancelled, recalculating from the current inputs. Print,
        ' Preview and Save are enabled either way.
        VypocetGeometrie()
        VypocetPrutoku()
        TepelnaBilance()

        MnuPrintItem.Enabled = True
        MnuPreviewItem.Enabled = True
        MnuSaveItem.Enabled = True


    End Sub

End Class
