' Event handlers for a form that gathers inputs for a thermal calculation, prints a text report,
' and keeps the screen and shared calculation values in step. Typed numbers are parsed into
' module-level values, which then feed recalculations: C_Geometrie.Geometrie is followed by
' ZapisGeometrie, and C_Geometrie.Prutok by ZapisPrutoku, with geometry always run before flow
' when both are needed. Radio buttons and combo boxes switch which controls and units are visible
' and fill in default material values. Printing builds a fresh PrintDocument on each menu click,
' using the shared page settings and G_Tisk.PrintText to draw the pages.
Partial Public Class Kolektor
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Shown only while Option2 is the chosen envelope mode; Option1 hides it again.
    ''' </summary>
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents Label56 As System.Windows.Forms.Label
    ''' <summary>
    ''' Shown only in the Option4 resistance mode and hidden by Option3, the opposite of the
    ''' conductivity labels.
    ''' </summary>
    Public WithEvents Label63 As System.Windows.Forms.Label

#End Region


    ''' <summary>
    ''' Each preview builds a new document, so a handler attached on an earlier click is never
    ''' attached twice.
    ''' </summary>
    Private Sub MnuPreviewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuPreviewItem.Click
        Try
            Dim PrintDocument1 As New Printing.PrintDocument
            ' Reuses the form's shared page settings, so margins and paper chosen elsewhere apply
            ' to the preview as well.
            PrintDocument1.DefaultPageSettings = PrintPageSettings
            AddHandler PrintDocument1.PrintPage, AddressOf G_Tisk.PrintText
            PrintPreviewDialog1.Document = PrintDocument1
            PrintPreviewDialog1.ShowDialog()
        Catch ex As Exception
            ' The exception text is passed as the caption argument, so the full details show in
            ' the title bar and the fixed sentence shows in the body.
            System.Windows.Forms.MessageBox.Show("Lituji, ale náhled se nezdařil!", ex.ToString())
        End Try
    End Sub
    
    ''' <summary>
    ''' Same setup as the preview, but the page is drawn only after the user accepts the print
    ''' dialog. Cancelling leaves the document unused.
    ''' </summary>
    Private Sub MnuPrintItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuPrintItem.Click
        Try
            Dim PrintDocument1 As New Printing.PrintDocument
            PrintDocument1.DefaultPageSettings = PrintPageSettings
            AddHandler PrintDocument1.PrintPage, AddressOf G_Tisk.PrintText
            PrintDialog1.Document = PrintDocument1
            ' Any other dialog result, such as Cancel, skips Print without raising an error.
            If PrintDialog1.ShowDialog = DialogResult.OK Then
                PrintDocument1.Print()
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show("Nebyla vybrána žádná položka!", ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Paginates StringToPrint one page at a time. It measures how many characters fit, draws them,
    ''' and keeps the rest for the next PrintPage call. This runs for the form's own PrintDocument1
    ''' field, not for the local documents built in the menu handlers, which draw through
    ''' G_Tisk.PrintText.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim Chars1, Lines1 As Integer
        Dim Rect1 As RectangleF
        Dim Size1 As SizeF
        Dim Format1 As New StringFormat
        Dim StringToPrint1 As String
        Rect1 = New RectangleF(e.MarginBounds.Left, e.MarginBounds.Top, e.MarginBounds.Width, e.MarginBounds.Height)
        ' The layout height is reduced by one line of PrintFont so the measured text stays clear
        ' of the bottom margin.
        Size1 = New SizeF(e.MarginBounds.Width, e.MarginBounds.Height - PrintFont.GetHeight(e.Graphics))
        ' Word trimming makes MeasureString stop at a whole word, so the page split never cuts a
        ' word in half.
        Format1.Trimming = StringTrimming.Word
        ' Chars1 receives the number of characters that fit in Size1. Lines1 is filled but not
        ' used afterwards.
        e.Graphics.MeasureString(StringToPrint, PrintFont, Size1, Format1, Chars1, Lines1)
        StringToPrint1 = StringToPrint.Substring(0, Chars1)
        e.Graphics.DrawString(StringToPrint1, PrintFont, Brushes.Black, Rect1, Format1)
        ' Example: a 5000-character text with 3200 fitting prints those 3200 and leaves 1800 for a
        ' second page. If all 1800 fit there, HasMorePages becomes False. An empty text gives
        ' Chars1 = 0, prints nothing and ends at once.
        If Chars1 < StringToPrint.Length Then
            ' StringToPrint is consumed as pages print, so it must be reloaded before the text can
            ' be printed again.
            StringToPrint = StringToPrint.Substring(Chars1)
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

    Private Sub MnuExitItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuExitItem.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Switches the envelope section to the emissivity layout and shows the convection inputs and
    ''' their frames.
    ''' </summary>
    Private Sub Option1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option1.CheckedChanged
        ' The single-line If applies only to Picture1. Every following line runs on each
        ' CheckedChanged, including when Option1 becomes unchecked.
        If Option1.Checked Then Picture1.Visible = True
        Picture2.Visible = False
        Label9_0.Text = "Adjacent envelope surface emissivity"
        Label25.Text = "-" 
        Label8.Visible = True
        Label13.Visible = True
        Label3_82.Visible = False
        Label54.Visible = False
        Label56.Visible = False
        Label55.Visible = False
        TxtLf1.Visible = False
        TxtLf2.Visible = False

        Txthsz1a.Visible = True
        Txthpz1a.Visible = True
        Frame20.Visible = True
        Frame17.Visible = True
        Label3_73.Visible = True
        Label3_77.Visible = True
        Label2_48.Visible = True
        Label2_52.Visible = True
        CmbHpz1a.Visible = True
    End Sub

    ''' <summary>
    ''' The reverse of Option1: shows the thermal-resistance inputs with the m2K/W unit and hides
    ''' the convection inputs.
    ''' </summary>
    Private Sub Option2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option2.CheckedChanged
        ' As in Option1, only Picture1 depends on Checked. The rest runs on both checking and
        ' unchecking.
        If Option2.Checked Then Picture1.Visible = False
        Picture2.Visible = True
        Label9_0.Text = "Envelope thermal resistance" 
        Label25.Text = "m2K/W" 
        Label8.Visible = False
        Label3_82.Visible = True
        Label13.Visible = False
        Label54.Visible = True
        Label56.Visible = True
        Label55.Visible = True
        TxtLf1.Visible = True
        TxtLf2.Visible = True


        Txthsz1a.Visible = False
        Txthpz1a.Visible = False
        Frame20.Visible = False
        Frame17.Visible = False
        Label3_73.Visible = False
        Label3_77.Visible = False
        Label2_48.Visible = False
        Label2_52.Visible = False
        CmbHpz1a.Visible = False
    End Sub

    ''' <summary>
    ''' Conductivity mode: shows both lambda text boxes and their labels, and sets the unit to W/mK.
    ''' </summary>
    Private Sub Option3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option3.CheckedChanged
        Label53.Text = "Thermal conductivity" 
        TxtLambda1.Visible = True
        TxtLambda2.Visible = True
        Label2_39.Text = "W/mK"
        Label10.Visible = True
        Label11.Visible = True
        Label12.Visible = True
        Label2_40.Visible = True
        Label2_41.Visible = True
        Label3_39.Visible = True
        Label3_40.Visible = True
        Label3_41.Visible = True
        Label45.Visible = True
        Label46.Visible = True
        Label47.Visible = True
        Label48.Visible = True
        Label49.Visible = True
        Label50.Visible = True
        Label51.Visible = True
        Label52.Visible = True
        Label63.Visible = False
    End Sub

    ''' <summary>
    ''' Resistance mode: hides the lambda inputs and their labels, shows Label63 and sets the unit
    ''' to m2K/W.
    ''' </summary>
    Private Sub Option4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option4.CheckedChanged
        Label53.Text = "Thermal resistance"
        TxtLambda1.Visible = False
        TxtLambda2.Visible = False
        Label2_39.Text = "m2K/W"
        Label10.Visible = False
        Label11.Visible = False
        Label12.Visible = False
        Label2_40.Visible = False
        Label2_41.Visible = False
        Label3_39.Visible = False
        Label3_40.Visible = False
        Label3_41.Visible = False
        Label45.Visible = False
        Label46.Visible = False
        Label47.Visible = False
        Label48.Visible = False
        Label49.Visible = False
        Label50.Visible = False
        Label51.Visible = False
        Label52.Visible = False
        Label63.Visible = True
    End Sub

    ''' <summary>
    ''' Shows the one picture that matches the chosen joint position and records that position in
    ''' B_Deklarace_objektu.TypSpoje. Text that matches none of the three names leaves both
    ''' unchanged.
    ''' </summary>
    Private Sub CmbTypSpoje_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbTypSpoje.SelectedIndexChanged
        If CmbTypSpoje.Text = "Upper" Then
            PctDolni.Visible = False
            PctStredni.Visible = False
            PctHorni.Visible = True
            B_Deklarace_objektu.TypSpoje = "Upper"
        ElseIf CmbTypSpoje.Text = "Middle" Then
            PctDolni.Visible = False
            PctStredni.Visible = True
            PctHorni.Visible = False
            B_Deklarace_objektu.TypSpoje = "Middle"
        ElseIf CmbTypSpoje.Text = "Lower" Then
            PctDolni.Visible = True
            PctStredni.Visible = False
            PctHorni.Visible = False
            B_Deklarace_objektu.TypSpoje = "Lower"
        End If
    End Sub

    ''' <summary>
    ''' Fills a default conductivity for the chosen absorber material. The number becomes text
    ''' through VB's implicit conversion. Another material name leaves the box as it was.
    ''' </summary>
    Private Sub CmbMaterialAbs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbMaterialAbs.SelectedIndexChanged
        If CmbMaterialAbs.Text = "Copper" Then
            TxtLambdaAbs.Text = 390 
        ElseIf CmbMaterialAbs.Text = "Steel" Then
            TxtLambdaAbs.Text = 60 
        ElseIf CmbMaterialAbs.Text = "Aluminium" Then
            TxtLambdaAbs.Text = 240 
        End If
    End Sub

    ''' <summary>
    ''' Setting TxtLambdaIz.Text here raises TxtLambdaIz_TextChanged, which parses the value into
    ''' lambdaiz and reruns VypocetRizol. Choosing a material therefore updates the insulation
    ''' result straight away.
    ''' </summary>
    Private Sub CmbMatIzolace_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbMatIzolace.SelectedIndexChanged
        If CmbMatIzolace.Text = "Polyurethane" Then
            TxtLambdaIz.Text = 0.035 
        ElseIf CmbMatIzolace.Text = "Mineral wool" Then
            TxtLambdaIz.Text = 0.045 
        End If
    End Sub

    ''' <summary>
    ''' Each geometry text box follows the same pattern: parse the value, rebuild the geometry and
    ''' show it, then recompute the flow and show it. This runs on every keystroke. Text that does
    ''' not parse, including an empty box while typing, goes to the Catch, so the value keeps its
    ''' last good setting.
    ''' </summary>
    Private Sub TxtLa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtLa.TextChanged
        Try
            La = CType(TxtLa.Text, Single)
            ' Geometrie runs before Prutok because the flow step follows the geometry update in
            ' every handler here.
            C_Geometrie.Geometrie()
            ZapisGeometrie()
            C_Geometrie.Prutok()
            ZapisPrutoku()
        Catch
            MsgBox("Invalid input!", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub TxtLg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtLg.TextChanged
        Try
            Lg = CType(TxtLg.Text, Single)
            C_Geometrie.Geometrie()
            ZapisGeometrie()
            C_Geometrie.Prutok()
            ZapisPrutoku()
        Catch
            MsgBox("Invalid input!", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub TxtHa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtHa.TextChanged
        Try
            Ha = CType(TxtHa.Text, Single)
            C_Geometrie.Geometrie()
            ZapisGeometrie()
            C_Geometrie.Prutok()
            ZapisPrutoku()
        Catch
            MsgBox("Invalid input!", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub TxtHg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtHg.TextChanged
        Try
            Hg = CType(TxtHg.Text, Single)
            C_Geometrie.Geometrie()
            ZapisGeometrie()
            C_Geometrie.Prutok()
            ZapisPrutoku()
        Catch
            MsgBox("Invalid input!", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub Txtdp2abs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtdp2abs.TextChanged
        Try
            ' The value is divided by 1000 before it is stored. For example, typing 40 stores
            ' 0.04.
            dp2abs = CType(Txtdp2abs.Text, Double) / 1000
            C_Geometrie.Geometrie()
            ZapisGeometrie()
            C_Geometrie.Prutok()
            ZapisPrutoku()
        Catch
            MsgBox("Invalid input!", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub Txtdz2abs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtdz2abs.TextChanged
        Try
            dz2abs = CType(Txtdz2abs.Text, Double) / 1000
            C_Geometrie.Geometrie()
            ZapisGeometrie()
            C_Geometrie.Prutok()
            ZapisPrutoku()
        Catch
            MsgBox("Invalid input!", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub Txtdabs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtdabs.TextChanged
        Try
            dabs = CType(Txtdabs.Text, Double) / 1000
            C_Geometrie.Geometrie()
            ZapisGeometrie()
            C_Geometrie.Prutok()
            ZapisPrutoku()
        Catch
            MsgBox("Invalid input!", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub Txtdiz_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtdiz.TextChanged
        Try
            ' Unlike the other dimension boxes, this one also reruns VypocetRizol, because the
            ' insulation result depends on diz as well.
            diz = CType(Txtdiz.Text, Double) / 1000
            C_Geometrie.Geometrie()
            ZapisGeometrie()
            C_Geometrie.Prutok()
            ZapisPrutoku()
            VypocetRizol()
        Catch
            MsgBox("Invalid input!", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub Txtdskla_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtdskla.TextChanged
        Try
            dskla = CType(Txtdskla.Text, Double) / 1000
            C_Geometrie.Geometrie()
            ZapisGeometrie()
            C_Geometrie.Prutok()
            ZapisPrutoku()
        Catch
            MsgBox("Invalid input!", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub Txtnt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtnt.TextChanged
        Try
            nt = CType(Txtnt.Text, Single)
            C_Geometrie.Geometrie()
            ZapisGeometrie()
            C_Geometrie.Prutok()
            ZapisPrutoku()
        Catch
            MsgBox("Invalid input!", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Only the flow step is rerun, because malem does not feed the geometry calculation.
    ''' </summary>
    Private Sub Txtmalem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtmalem.TextChanged
        Try
            malem = CType(Txtmalem.Text, Single)
            C_Geometrie.Prutok()
            ZapisPrutoku()
        Catch
            MsgBox("Invalid input!", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub TxtLambdaIz_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtLambdaIz.TextChanged
        Try
            lambdaiz = CType(TxtLambdaIz.Text, Single)
            VypocetRizol()
        Catch
            MsgBox("Invalid input!", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Each of the three joint inputs reruns C_Geometrie.Cspoje and then copies the shared cspoj
    ''' result into TxtCspoj.
    ''' </summary>
    Private Sub TxtSirkaspoje_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSirkaspoje.TextChanged
        Try
            Sspoje = CType(TxtSirkaspoje.Text, Single)
            C_Geometrie.Cspoje()
            TxtCspoj.Text = cspoj
        Catch
            MsgBox("Invalid input!", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub TxtTloustkaspoje_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtTloustkaspoje.TextChanged
        Try
            Tspoje = CType(TxtTloustkaspoje.Text, Single)
            C_Geometrie.Cspoje()
            TxtCspoj.Text = cspoj
        Catch
            MsgBox("Invalid input!", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub TxtLambdaspoje_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtLambdaspoje.TextChanged
        Try
            Lambdaspoje = CType(TxtLambdaspoje.Text, Single)
            C_Geometrie.Cspoje()
            TxtCspoj.Text = cspoj
        Catch
            MsgBox("Invalid input!", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Only the flow step is rerun here; the geometry calculation is not called.
    ''' </summary>
    Private Sub Txtalfaabs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtalfaabs.TextChanged
        Try
            alfaAbs = CType(Txtalfaabs.Text, Single)
            C_Geometrie.Prutok()
            ZapisPrutoku()
        Catch
            MsgBox("Invalid input!", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the stated wind-speed range of the chosen correlation and copies the same choice into
    ''' CmbHpz1a, so both comboboxes name the same method.
    ''' </summary>
    Private Sub CmbHpp1a_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbHpp1a.SelectedIndexChanged
        If CmbHpp1a.Text = "McAdams" Then
            Label5.Text = "for all w" 
        ElseIf CmbHpp1a.Text = "Watmuff" Then
            Label5.Text = "for 0 < w < 7 m/s" 
        ElseIf CmbHpp1a.Text = "Test" Then
            Label5.Text = "for 0 < w < 5 m/s" 
        ElseIf CmbHpp1a.Text = "Kumar" Then
            Label5.Text = "for 0 < w < 4 m/s" 
        ElseIf CmbHpp1a.Text = "Sharples" Then
            Label5.Text = "for 0,8 < w < 6,5 m/s" 
        End If
        ' This runs even when the name matched none of the branches, so any text is copied across.
        CmbHpz1a.Text = CmbHpp1a.Text
    End Sub

    ''' <summary>
    ''' Only updates the range note. Unlisted names leave the previous note in place.
    ''' </summary>
    Private Sub CmbHpp2abs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbHpp2abs.SelectedIndexChanged
        If CmbHpp2abs.Text = "Hollands" Then
            Label6.Text = "for slope 0 - 60°" 
        ElseIf CmbHpp2abs.Text = "Buchberg" Then
            Label6.Text = "for slope 0 - 60°" 
        ElseIf CmbHpp2abs.Text = "Randall" Then
            Label6.Text = "for slope 45 - 90°" 
        ElseIf CmbHpp2abs.Text = "Schinkel" Then
            Label6.Text = "for slope 0 - 90°" 
        ElseIf CmbHpp2abs.Text = "Niemann" Then
            Label6.Text = "for slope 45°" 
        ElseIf CmbHpp2abs.Text = "Correlation A1" Then
            Label6.Text = "for any slope" 
        End If
    End Sub

    Private Sub BtnZobrazGraf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Records the chosen calculation mode in B_Deklarace_objektu.Vypocet1. Export is allowed only
    ''' when RdbVypocet1 is not checked.
    ''' </summary>
    Private Sub RdbVypocet1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdbVypocet1.CheckedChanged
        If RdbVypocet1.Checked = True Then
            MnuExportItem.Enabled = False
            B_Deklarace_objektu.Vypocet1 = True
        Else
            MnuExportItem.Enabled = True
            B_Deklarace_objektu.Vypocet1 = False
        End If

    End Sub

    ''' <summary>
    ''' Keeps the two shares adding up to 100. For example, typing 30 sets TxtPomerY to 70. If
    ''' parsing fails, Pomerx and TxtPomerY keep their previous values.
    ''' </summary>
    Private Sub TxtPomerX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtPomerX.TextChanged
        Try
            B_Deklarace_objektu.Pomerx = CType(TxtPomerX.Text, Single)

            TxtPomerY.Text = 100 - B_Deklarace_objektu.Pomerx
        Catch
            MsgBox("Invalid input!", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub CmbLatkaX_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbLatkaX.SelectedIndexChanged
        If CmbLatkaX.Text = "Water" Then
            TxtPomerX.Enabled = False
            TxtPomerX.Text = 0
            TxtPomerY.Text = 100
        Else
            ' Choosing any other substance only re-enables the box and leaves the current shares
            ' as they are.
            TxtPomerX.Enabled = True
        End If
    End Sub

End Class
