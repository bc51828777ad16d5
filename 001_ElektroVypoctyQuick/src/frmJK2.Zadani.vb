' Handles the input side of a cable-sizing form. Each combo box (laying method, conductor
' material, insulation, number of loaded conductors, cross-section, ambient temperature, soil
' resistivity, arrangement and circuit count) either writes a numeric code into a paired text box
' or keeps only its text, and then calls Vypocti. Vypocti first runs kontrola, which forces
' incompatible choices back to allowed ones. It then hides the previous result, decides whether
' the warning image appears and starts TimVyp. TimVyp_Tick stops itself and hands off to the
' calculation routine for the chosen laying method, while TimBar steps a progress bar and reveals
' the result labels when it finishes.
Partial Public Class frmJK2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the A and B options for a back-up fuse ahead of a protective relay, with the allowed
    ''' fuse-to-relay current ratio for each fuse characteristic; imgAB_Click shows the identical
    ''' text, so edits must be made in both.
    ''' </summary>
    Private Sub mnuAB_Click(sender As System.Object, e As System.EventArgs)
        MsgBox("Volba A:" & vbNewLine & vbNewLine & "Před jisticí relé je předřazena pojistka s charakteristikou aM" &
               " s jmenovitým proudem (In) rovným nebo nejblíže vyšším, než je nastavený proud jisticího relé (Ir)," &
               " nebo s předřazenou pojistkou s charakteristikou gG do 100 A nebo gF1 do 100 A, jejíž jmenovitý proud" &
               " (In) je menší než 1,8 násobek Ir, nebo s charakteristikou gF do 100 A, jejíž In je menší než 2,5 Ir," &
               " nebo s předřazenou pojistkou E27, E33 do 100 A s normální charakteristikou, jejíž jmenovitý proud (In)" &
               " je menší než 3 Ir. (Ir = nastavený proud relé)." & vbNewLine & vbNewLine & vbNewLine & "Volba B:" & _
               vbNewLine & vbNewLine & "S předřazenou pojistkou s charakteristikou aM o jeden stupeň vyšší než dle A," &
               " nebo s předřazenou pojistkou s charakteristikou gG do 100 A, jejíž In je menší než 2,3 Ir, nebo " &
               "s charakteristikou gF do 100 A, jejíž In je menší než 3,2 Ir, nebo s předřazenou pojistkou E27, E33" &
               " do 100 A s normální charakteristikou, jejíž In je menší než 3,75 Ir.", MsgBoxStyle.Information,
               "Volba A, B")
    End Sub
    Private Sub mnuCSN_Click(sender As System.Object, e As System.EventArgs)
        Dim cesta As String
        ' The base folder comes from a value stored through GetSetting rather than from the
        ' executable's location; Process.Start then opens the PDF with whatever viewer is
        ' associated with the file type.
        cesta = GetSetting("Obrotia", "Apl", "EVnet", "") & "\Data\infoZcsn52.pdf"
        Process.Start(cesta)
    End Sub
    Private Sub mnuZavri_Click(sender As System.Object, e As System.EventArgs)
        Close()
    End Sub


    ''' <summary>
    ''' Any key released in this combo snaps it back to A2 with code 2, so the laying method can
    ''' only be changed by picking from the list; the other KeyUp handlers below follow the same
    ''' pattern with their own defaults.
    ''' </summary>
    Private Sub cmbUloz_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbUloz.KeyUp
        cmbUloz.Text = "A2"
        txtUloz.Text = "2"
    End Sub
    Private Sub cmbUloz_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) _
        Handles cmbUloz.SelectedIndexChanged
        ' The code is the 1-based list position, converted to text implicitly; kontrola writes 7
        ' together with E, so the list order and these codes must stay aligned.
        txtUloz.Text = cmbUloz.SelectedIndex + 1
        Vypocti()
        ' cmbModpor is enabled only for laying method D; the toggle runs after Vypocti, but the
        ' calculation itself waits for TimVyp, so it sees the new state.
        If cmbUloz.Text = "D" Then
            cmbModpor.Enabled = True
        Else
            cmbModpor.Enabled = False
        End If
    End Sub
    Private Sub cmbMat_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbMat.KeyUp
        cmbMat.Text = "měď"
        ' Resetting to copper with code 1 implies copper is the first entry in the material list.
        txtMat.Text = "1"
    End Sub
    Private Sub cmbMat_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) _
        Handles cmbMat.SelectedIndexChanged
        txtMat.Text = cmbMat.SelectedIndex + 1
        Vypocti()
    End Sub
    Private Sub cmbIz_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbIz.KeyUp
        cmbIz.Text = "PVC"
        txtIz.Text = "1"
    End Sub
    Private Sub cmbIz_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbIz.SelectedIndexChanged
        ' Codes come from the text, not the index: XLPE and EPR share code 2 and G is 3. Any other
        ' text leaves the previous code in txtIz.
        If cmbIz.Text = "PVC" Then
            txtIz.Text = "1"
        ElseIf cmbIz.Text = "XLPE" Then
            txtIz.Text = "2"
        ElseIf cmbIz.Text = "EPR" Then
            txtIz.Text = "2"
        ElseIf cmbIz.Text = "G" Then
            txtIz.Text = "3"
        End If
        Vypocti()
    End Sub
    ''' <summary>
    ''' Resetting to 2 with code 1 makes 2 loaded conductors the first list entry; Vypocti and
    ''' imgNamitka_Click test the text "2", not this code.
    ''' </summary>
    Private Sub cmbPZV_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs)
        cmbPZV.Text = "2"
        txtPZV.Text = "1"
    End Sub
    Private Sub cmbPZV_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        txtPZV.Text = cmbPZV.SelectedIndex + 1
        Vypocti()
    End Sub
    Private Sub cmbPR_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbPR.KeyUp
        ' The first cross-section entry is written with a decimal comma, matching the other list
        ' texts.
        cmbPR.Text = "1,5"
        txtPR.Text = "1"
    End Sub
    Private Sub cmbPR_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) _
        Handles cmbPR.SelectedIndexChanged
        txtPR.Text = cmbPR.SelectedIndex + 1
        Vypocti()
    End Sub
    Private Sub cmbTO_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbTO.KeyUp
        cmbTO.Text = "30"
        ' Resetting to 30 with code 5 makes 30 the fifth temperature entry; the warning checks
        ' compare the combo text itself, not this code.
        txtTO.Text = "5"
    End Sub
    Private Sub cmbTO_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) _
        Handles cmbTO.SelectedIndexChanged
        txtTO.Text = cmbTO.SelectedIndex + 1
        Vypocti()
    End Sub
    Private Sub cmbModpor_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) _
        Handles cmbModpor.KeyUp
        ' No paired code box is kept for soil resistivity, so only the text is reset.
        cmbModpor.Text = "0,7"
    End Sub
    Private Sub cmbModpor_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) _
        Handles cmbModpor.SelectedIndexChanged
        Vypocti()
    End Sub
    Private Sub cmbUSP_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbUSP.KeyUp
        cmbUSP.Text = "1"
    End Sub
    Private Sub cmbUSP_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) _
        Handles cmbUSP.SelectedIndexChanged
        Vypocti()
    End Sub
    ''' <summary>
    ''' Circuit count has no paired code; kontrola caps it at 6 when laying method D is selected.
    ''' </summary>
    Private Sub cmbPoč_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbPoč.KeyUp
        cmbPoč.Text = "1"
    End Sub
    Private Sub cmbPoč_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) _
        Handles cmbPoč.SelectedIndexChanged
        Vypocti()
    End Sub
    Private Sub Vypocti()
        ' kontrola runs first so the warning checks and the queued calculation see corrected
        ' selections.
        Call kontrola()
        Try
            ' Hides the previous current result; TimBar_Tick shows these labels again once the
            ' progress bar completes.
            lblIn.Visible = False
            lblIn.Text = ""
            lblPIn.Visible = False
            imgNamitka.Visible = False
            ' 1* forces numeric conversion of the cross-section code, which is a list position,
            ' not an area. For example, the sixth entry gives 6 > 5.5, so copper with two loaded
            ' conductors shows the warning; these six conditions must match imgNamitka_Click.
            If 1*txtPR.Text > 5.5 And cmbPZV.Text = "2" And cmbMat.Text = "měď" Then
                imgNamitka.Visible = True
            End If
            If 1*txtPR.Text > 6.5 And cmbPZV.Text = "2" And cmbMat.Text = "hliník" Then
                imgNamitka.Visible = True
            End If
            If 1*txtPR.Text < 1.8 And cmbMat.Text = "hliník" Then
                imgNamitka.Visible = True
            End If
            ' Here cmbTO.Text is the temperature value itself. Laying code 6 uses 20 as its base,
            ' so any value other than 20 flags a warning, while the other codes flag only values
            ' below 30.
            If 1*cmbTO.Text < 30 And txtUloz.Text <> 6 Then
                imgNamitka.Visible = True
            End If
            If 1*cmbTO.Text < 20 And txtUloz.Text = 6 Then
                imgNamitka.Visible = True
            End If
            If 1*cmbTO.Text > 20 And txtUloz.Text = 6 Then
                imgNamitka.Visible = True
            End If
            ' Reached only if every conversion above succeeded; a failure jumps to the empty
            ' Catch, leaving TimVyp off so no calculation starts.
            TimVyp.Enabled = True
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Checks run in a fixed order and each correction exits, so one call fixes at most one of the
    ''' conflicts below; a corrected selection can raise that combo's SelectedIndexChanged, which
    ''' re-runs Vypocti and so the later checks.
    ''' </summary>
    Private Sub kontrola()
        On Error Resume Next
        ' With rubber insulation the laying method is forced to E first; the copper rule below is
        ' only reached on a later pass, because this branch exits.
        If cmbIz.Text = "G" And cmbUloz.Text <> "E" Then
            MsgBox("Pokud zvolíte izolaci pláště G (gumu), pak lze zvolit jen uložení E" & " a materiál jádra měď.",
                   MsgBoxStyle.Exclamation, "Porzor")
            cmbUloz.Text = "E"
            txtUloz.Text = "7"
            Exit Sub
        End If
        If cmbIz.Text = "G" And cmbMat.Text <> "měď" Then
            MsgBox("Pokud zvolíte izolaci pláště G (gumu), pak lze zvolit jen uložení E" & " a materiál jádra měď.",
                   MsgBoxStyle.Exclamation, "Porzor")
            cmbMat.Text = "měď"
            txtMat.Text = "1"
            Exit Sub
        End If
        If cmbUloz.Text = "D" And CInt(cmbPoč.Text) > 6 Then
            cmbPoč.Text = "6"
            Exit Sub
        End If
        ' A1 and A2 allow only arrangement 1; unlike the other rules, they reset quietly, without
        ' a message.
        If (cmbUloz.Text = "A1" Or cmbUloz.Text = "A2") And cmbUSP.Text <> "1" Then
            cmbUSP.Text = "1"
            Exit Sub
        End If
        If (cmbUloz.Text = "B1" Or cmbUloz.Text = "B2") And cmbUSP.Text <> "1" Then
            MsgBox("Pokud zvolíte uložení B, pak lze zadat jen uspořádání 1.", MsgBoxStyle.Exclamation, "Porzor")
            cmbUSP.Text = "1"
            Exit Sub
        End If
        ' Entries ending in "- V" are the loosely grouped variants of arrangements 2 to 5, as
        ' explained in imgUSP_Click's help text.
        If cmbUloz.Text = "C" And Not (cmbUSP.Text = "1" Or cmbUSP.Text = "2" Or cmbUSP.Text = "2 - V" _
                                       Or cmbUSP.Text = "3" Or cmbUSP.Text = "3 - V") Then
            MsgBox("Pokud zvolíte uložení C, pak lze zadat jen uspořádání 1 nebo 2 nebo 3.",
                   MsgBoxStyle.Exclamation, "Porzor")
            cmbUSP.Text = "1"
            Exit Sub
        End If
        If cmbUloz.Text = "E" And Not (cmbUSP.Text = "1" Or cmbUSP.Text = "4" Or cmbUSP.Text = "4 - V" _
                                       Or cmbUSP.Text = "5" Or cmbUSP.Text = "5 - V") Then
            MsgBox("Pokud zvolíte uložení E, pak lze zadat jen uspořádání 1 nebo 4 nebo 5.", MsgBoxStyle.Exclamation,
                   "Porzor")
            cmbUSP.Text = "1"
            Exit Sub
        End If
        If cmbUloz.Text = "D" And cmbUSP.Text <> "1" Then
            MsgBox("Pokud zvolíte uložení D, pak lze zadat jen uspořádání 1.", MsgBoxStyle.Exclamation, "Porzor")
            cmbUSP.Text = "1"
            Exit Sub
        End If

        ' Reached only when none of the rules above fired. XLPE and EPR disable all fuse-type
        ' buttons, and any other insulation re-enables them.
        If cmbIz.Text = "XLPE" Or cmbIz.Text = "EPR" Then
            cmdgG.Enabled = False
            cmdgF1.Enabled = False
            cmdgF.Enabled = False
            cmdE2733.Enabled = False
            cmdIJIT.Enabled = False
            cmdIJITM.Enabled = False
            cmdJ21U.Enabled = False
        Else
            cmdgG.Enabled = True
            cmdgF1.Enabled = True
            cmdgF.Enabled = True
            cmdE2733.Enabled = True
            cmdIJIT.Enabled = True
            cmdIJITM.Enabled = True
            cmdJ21U.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Opens the laying-method PDF from the program's Data folder in the default viewer.
    ''' </summary>
    Private Sub imgUloz_Click(sender As System.Object, e As System.EventArgs) Handles imgUloz.Click
        Dim cesta As String
        ' This path is relative to the executable's folder, unlike mnuCSN_Click, which takes its
        ' base folder from stored settings.
        cesta = Application.StartupPath & "\Data\JK\ulozeni.pdf"
        Process.Start(cesta)
    End Sub
    Private Sub imgIz_Click(sender As System.Object, e As System.EventArgs) Handles imgIz.Click
        ' Shows typical cable types and temperature limits for the selected insulation; XLPE and
        ' EPR share one message, and any other text shows nothing.
        If cmbIz.Text = "PVC" Then
            MsgBox("Kabely s izolací PVC:" & vbNewLine & vbNewLine & "CYKY, 1-CYKY, AYKY, 1-AYKY" & vbNewLine & vbNewLine &
                   "Šnůry s izolací PVC:" & vbNewLine & vbNewLine & "CYSY" & vbNewLine & vbNewLine &
                   "Základní teplota okolního vzduchu: 30 °C" & vbNewLine &
                   "Nejvyšší dovolená provozní teplota: 70 °C" & vbNewLine &
                   "Nejvyšší dovolená teplota při přetížení: 120 °C", MsgBoxStyle.Information, "PVC")

        End If
        If cmbIz.Text = "XLPE" Or cmbIz.Text = "EPR" Then
            MsgBox("Kabely s izolací XLPE (zesíťovaný polyetylén)" & vbNewLine & vbNewLine &
                   "Kabely s izolací EPR (etylenpropylenová pryž)" & vbNewLine & vbNewLine &
                   "Základní teplota okolního vzduchu: 30 °C" & vbNewLine & "Nejvyšší dovolená provozní teplota: 90 °C" _
                   & vbNewLine & "Nejvyšší dovolená teplota při přetížení: 120 (130) °C", MsgBoxStyle.Information,
                   "XLPE, EPR")

        End If
        If cmbIz.Text = "G" Then
            MsgBox("Kabely s izolací G (guma, pryž, kaučuk):" & vbNewLine & vbNewLine _
                   & "CGGU, CGAZ, CGEU, CGBG, CGNU, CGDU" &
                   vbNewLine & vbNewLine & "Šňůry s izolací G (guma, pryž, kaučuk):" & vbNewLine & vbNewLine _
                   & "CGLG, CGSG, CGSU, CGTG, CGTU" & vbNewLine & vbNewLine & "Základní teplota okolního vzduchu: 30 °C" _
                   & vbNewLine & "Nejvyšší dovolená provozní teplota: 60 °C" & vbNewLine &
                   "Nejvyšší dovolená teplota při přetížení: 120 °C", MsgBoxStyle.Information, "G")
        End If
    End Sub
    Private Sub imgZem_Click(sender As System.Object, e As System.EventArgs) Handles imgZem.Click
        ' Help for the soil thermal resistivity values offered in cmbModpor, the only field that
        ' depends on laying method D.
        MsgBox("0,7 - vlhká půda, běžná půda v ČR" & vbNewLine &
               "1 - mírně zvlhlá půda" & vbNewLine &
               "2 - suchá půda, řídké deště" & vbNewLine &
               "2,5 - suchá půda, velmi řídké deště", MsgBoxStyle.Information, "Měrný tepelný odpor")
    End Sub

    Private Sub imgUSP_Click(sender As System.Object, e As System.EventArgs) Handles imgUSP.Click
        ' Describes the arrangement numbers and "- V" variants that kontrola restricts per laying
        ' method.
        MsgBox("1 - Svazek ve vzduchu, na povrchu, zapuštěný nebo uzavřený (uložení A, B, C, D, E)" & vbNewLine & vbNewLine &
               "2 - Jednoduchá vrstva na stěně, podlaze nebo na neperforované lávce (uložení C)" & vbNewLine & vbNewLine &
               "3 - Jednoduchá vrstva upevněná přímo pod dřevěným stropem (uložení C)" & vbNewLine & vbNewLine &
               "4 - Jednoduchá vrstva na perforované vodorovné nebo svislé lávce (uložení E)" & vbNewLine & vbNewLine &
               "5 - Jednoduchá vrstva na kabelových žebřících nebo distančních příchytkách (uložení E)" & vbNewLine &
               vbNewLine & "Písmeno V za číslem znamená kabely seskupené VOLNĚ - mezera mezi kabely je alespoň jako průměr kabelu." _
               &
               vbNewLine & vbNewLine & "Je-li vodorovný odstup mezi kabely větší než 2krát jejich vnější průměr, lze považovat kabely za nesekupené. Do počtu obvodů zadejte 1." _
               & vbNewLine & vbNewLine & "ČSN 33 2000-5-523 (z r. 2003) čl. 523.4:" & vbNewLine &
               "Jestliže se v důsledku známých provozních podmínek předpokládá, že kabel nepovede větší proud než 30 %" _
               &
               " proudu, který by odpovídal jeho maximálnímu zatížení v seskupení, není nutné s tímto kabelem pro účel určení redukčního součinitele seskupení počítat.",
               MsgBoxStyle.Information, "Uspořádání seskupených kabelů")
    End Sub
    ''' <summary>
    ''' Same text as mnuAB_Click.
    ''' </summary>
    Private Sub imgAB_Click(sender As System.Object, e As System.EventArgs)
        MsgBox("Volba A:" & vbNewLine & vbNewLine & "Před jisticí relé je předřazena pojistka s charakteristikou aM" &
               " s jmenovitým proudem (In) rovným nebo nejblíže vyšším, než je nastavený proud jisticího relé (Ir)," &
               " nebo s předřazenou pojistkou s charakteristikou gG do 100 A nebo gF1 do 100 A, jejíž jmenovitý proud" &
               " (In) je menší než 1,8 násobek Ir, nebo s charakteristikou gF do 100 A, jejíž In je menší než 2,5 Ir," &
               " nebo s předřazenou pojistkou E27, E33 do 100 A s normální charakteristikou, jejíž jmenovitý proud (In)" &
               " je menší než 3 Ir. (Ir = nastavený proud relé)." & vbNewLine & vbNewLine & vbNewLine & "Volba B:" & _
               vbNewLine & vbNewLine & "S předřazenou pojistkou s charakteristikou aM o jeden stupeň vyšší než dle A," &
               " nebo s předřazenou pojistkou s charakteristikou gG do 100 A, jejíž In je menší než 2,3 Ir, nebo " &
               "s charakteristikou gF do 100 A, jejíž In je menší než 3,2 Ir, nebo s předřazenou pojistkou E27, E33" &
               " do 100 A s normální charakteristikou, jejíž In je menší než 3,75 Ir.", MsgBoxStyle.Information,
               "Volba A, B")
    End Sub
    Private Sub imgNamitka_Click(sender As System.Object, e As System.EventArgs) Handles imgNamitka.Click
        ' Repeats Vypocti's six warning conditions and shows one box for each condition that
        ' holds, so several may appear in turn; a threshold changed here must also be changed in
        ' Vypocti.
        If 1*txtPR.Text > 5.5 And cmbPZV.Text = "2" And cmbMat.Text = "měď" Then
            MsgBox("Průřez nad 10 mm2 mědi a jen dva zatížené vodiče." & vbNewLine &
                   "Výpočet nebude přesný.", MsgBoxStyle.Exclamation, "POZOR!")
        End If
        If 1*txtPR.Text > 6.5 And cmbPZV.Text = "2" And cmbMat.Text = "hliník" Then
            MsgBox("Průřez nad 16 mm2 hliníku a jen dva zatížené vodiče." & vbNewLine &
                   "Výpočet nebude přesný.", MsgBoxStyle.Exclamation, "POZOR!")
        End If
        If 1*txtPR.Text < 1.8 And cmbMat.Text = "hliník" Then
            MsgBox("Hliník menší než 2,5 mm2.", MsgBoxStyle.Exclamation, "POZOR!")
        End If
        If 1*cmbTO.Text < 30 And txtUloz.Text <> 6 Then
            MsgBox("Teplota okolí je pod základní hodnotou.", MsgBoxStyle.Exclamation, "POZOR!")
        End If
        If 1*cmbTO.Text < 20 And txtUloz.Text = 6 Then
            MsgBox("Teplota země je pod základní hodnotou.", MsgBoxStyle.Exclamation, "POZOR!")
        End If
        If 1*cmbTO.Text > 20 And txtUloz.Text = 6 Then
            MsgBox("Teplota země je nad základní hodnotou.", MsgBoxStyle.Exclamation, "POZOR!")
        End If
    End Sub

    Private Sub TimVyp_Tick(sender As System.Object, e As System.EventArgs) Handles TimVyp.Tick
        ' Switches itself off first, so one Vypocti call yields exactly one calculation. A1/A2
        ' share VypoctiA and B1/B2 share VypoctiB, and any other text runs nothing.
        TimVyp.Enabled = False
        If cmbUloz.Text = "A1" Then VypoctiA()
        If cmbUloz.Text = "A2" Then VypoctiA()
        If cmbUloz.Text = "B1" Then VypoctiB()
        If cmbUloz.Text = "B2" Then VypoctiB()
        If cmbUloz.Text = "C" Then VypoctiC()
        If cmbUloz.Text = "D" Then VypoctiD()
        If cmbUloz.Text = "E" Then VypoctiE()
    End Sub

    Private Sub imgPoj_Click(sender As System.Object, e As System.EventArgs)
        Dim Message As String
        ' Shows whatever text lblPPoj currently holds as the maximum back-up fuse values.
        Message = lblPPoj.Text
        MsgBox(Message, MsgBoxStyle.Information, "Maximální hodnoty předřazených pojistek")

    End Sub

    Private Sub TimBar_Tick(sender As System.Object, e As System.EventArgs) Handles TimBar.Tick
        ' Steps by 2, so a bar starting from 0 lands exactly on 100 after 50 ticks; the equality
        ' test relies on that.
        Bar.Value = Bar.Value + 2
        If Bar.Value = 100 Then
            ' At the end, the bar is cleared for the next run, the timer stops and the result
            ' labels hidden by Vypocti become visible.
            Bar.Value = 0
            TimBar.Enabled = False
            lblIn.Visible = True
            lblPIn.Visible = True
        End If
    End Sub
End Class
