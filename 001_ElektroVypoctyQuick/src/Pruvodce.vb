''' <summary>
''' Guides the user through sizing a motor connection in seven steps: power, cos φ, a protective
''' device picked in a modal dialog, the cable with its parallel count and length, the source
''' impedance Zs0, the disconnection time, and a concrete device read from a data file. Each KrokN
''' routine first hides all later steps through the zhasni routines, then validates its own input
''' and reveals the next step through a rozni routine. Values pass between steps as label texts and
''' as shared pubJK variables, which the kontrola routines parse again to raise warning icons. When
''' every check passes, a plain-text report is copied to the clipboard.
''' </summary>
Public Class Pruvodce
    ''' <summary>
    ''' Number of the step the wizard stands at. Every KrokN sets it on entry, and Krok1, 2, 3, 5
    ''' and 6 raise it to the next number once their input is accepted.
    ''' </summary>
    Public pubKROK As Integer
    ''' <summary>
    ''' One-shot timer: it disables itself on the first tick, then restores the form to its normal
    ''' window state and focuses it.
    ''' </summary>
    Private Sub TimStart_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimStart.Tick
        TimStart.Enabled = False
        Me.WindowState = Windows.Forms.FormWindowState.Normal
        Me.Focus()
    End Sub
    ''' <summary>
    ''' Clears the shared device variables and opens frmJK2 modally, which is expected to fill them.
    ''' A result counts only when pubJKin is longer than four characters. Otherwise the cable and
    ''' device labels and the cable icon are cleared, and Krok3 stops on the empty lblKabel.
    ''' Exceptions are swallowed, leaving whatever was set up to that point.
    ''' </summary>
    Private Sub vypoctiJK()
        Try
            pubJKkabel = ""
            pubJKin = ""
            pubJKprvek = ""
            pubJKkabelSmall = ""
            lblKabel.Text = ""
            frmJK2.ShowDialog()
            If Len(pubJKin) > 4 Then
                lblKabel.Text = pubJKkabelSmall
                lblPrvekObec.Text = pubJKprvek & "   " & pubJKin
                picKabel.Visible = True
            Else
                lblKabel.Text = ""
                lblPrvekObec.Text = ""
                picKabel.Visible = False
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Shows the full cable description kept in pubJKkabel, while lblKabel shows only the short
    ''' form.
    ''' </summary>
    Private Sub picKabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picKabel.Click
        MsgBox(pubJKkabel, vbInformation, "Vedení")
    End Sub
    ''' <summary>
    ''' Focus or selection in any step 4 field reruns Krok4, so Zs, the voltage drop and the cable
    ''' warning follow every change.
    ''' </summary>
    Private Sub cmbKabel_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKabel.GotFocus
        Krok4()
    End Sub
    ''' <summary>
    ''' Any key typed into the cable box resets it to the first catalogue entry. Only picks from the
    ''' list reach the name lookup in vypocetUbytku.
    ''' </summary>
    Private Sub cmbKabel_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbKabel.KeyUp
        cmbKabel.Text = "CYKY 4 x 1,5"
    End Sub
    Private Sub cmbKabel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKabel.SelectedIndexChanged
        Krok4()
    End Sub
    Private Sub cmbParal_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbParal.GotFocus
        Krok4()
    End Sub
    ''' <summary>
    ''' Typing resets the count to 1, keeping it within the 1 to 8 that vypocetUbytku accepts.
    ''' </summary>
    Private Sub cmbParal_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbParal.KeyUp
        cmbParal.Text = "1"
    End Sub
    Private Sub cmbParal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbParal.SelectedIndexChanged
        Krok4()
    End Sub
    Private Sub txtM_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtM.GotFocus
        Krok4()
    End Sub
    Private Sub picPozorIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPozor1.Click
        MsgBox("Jmenovitá hodnota proudu jisticího prvku je menší než proud, který se musí po vedení přenášet!", vbExclamation, "Pozor - slabý jisticí prvek")
    End Sub
    Private Sub picPozorKabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPozor2.Click
        MsgBox("Zvolili jste kabel s menším průřezem, nebo z jiného materiálu než při přiřazování jisticího prvku!", vbExclamation, "POZOR - nevhodně zvolený kabel")
    End Sub
    Private Sub PicPozorZs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPozor5.Click
        MsgBox("Vypočtená Zs je větší, než maximální Zs pro zvolený prvek a čas!", vbExclamation, "POZOR - velká Zs")
    End Sub
    Private Sub PicPozorPrvekA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPozor4.Click
        MsgBox("Jmenovitá hodnota proudu zvoleného jisticího prvku je menší než proud, který se musí po vedení přenášet!", vbExclamation, "Pozor - slabý jisticí prvek")
    End Sub
    Private Sub PicPozorPrvekA2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPozor3.Click
        MsgBox("Jmenovitá hodnota proudu zvoleného jisticího prvku je větší než proud jisticího prvku zvoleného k jištění kabelu proti přetížení!", vbExclamation, "Pozor - nevhodný jisticí prvek")
    End Sub
    Private Sub picPozor6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPozor6.Click
        MsgBox("Nastavený proud (Ir) zvoleného jisticího prvku je menší než proud, který se musí po vedení přenášet!", vbExclamation, "Pozor - slabý jisticí prvek")
    End Sub
    ''' <summary>
    ''' Lists the four trip currents and actual times that Krok7 loaded from the device file, with
    ''' Chr(13) separating the message lines.
    ''' </summary>
    Private Sub imgHodnoty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgHodnoty.Click
        MsgBox("Pro 0,2 s" & Chr(13) & "Vypínací proud: " & lblProud02.Text & " A" & Chr(13) & "Skutečný vypínací čas: " & lblCas02.Text & " s" & Chr(13) & Chr(13) & "Pro 0,4 s" & Chr(13) & "Vypínací proud: " & lblProud04.Text & " A" & Chr(13) & "Skutečný vypínací čas: " & lblCas04.Text & " s" & Chr(13) & Chr(13) & "Pro 0,8 s" & Chr(13) & "Vypínací proud: " & lblProud08.Text & " A" & Chr(13) & "Skutečný vypínací čas: " & lblCas08.Text & " s" & Chr(13) & Chr(13) & "Pro 5 s" & Chr(13) & "Vypínací proud: " & lblProud5.Text & " A" & Chr(13) & "Skutečný vypínací čas: " & lblCas5.Text & " s", vbInformation, "Vypínací charakteristika jisticího prvku")

    End Sub

    ''' <summary>
    ''' Each rozniN/zhasniN pair shows or hides the controls of step N. Several zhasni routines also
    ''' hide warning icons, so stale warnings disappear together with their step.
    ''' </summary>
    Private Sub rozni1()
        picKrok1.Visible = True
    End Sub
    Private Sub zhasni1()
        picKrok1.Visible = False
    End Sub
    Private Sub rozni2()
        txtCosFi.Enabled = True
        picKrok2.Visible = True
        lblI.Visible = True
    End Sub
    Private Sub zhasni2()
        txtCosFi.Enabled = False
        picKrok2.Visible = False
        lblI.Visible = False
    End Sub
    Private Sub rozni3()
        btnJK.Enabled = True
        picKrok3.Visible = True
    End Sub
    ''' <summary>
    ''' Besides disabling the device button, hides all six warning icons, since each of them depends
    ''' on the device chosen in step 3.
    ''' </summary>
    Private Sub zhasni3()
        btnJK.Enabled = False
        picKrok3.Visible = False
        picPozor5.Visible = False
        picPozor4.Visible = False
        picPozor6.Visible = False
        picPozor3.Visible = False
        picPozor2.Visible = False
        picPozor1.Visible = False
    End Sub
    Private Sub rozni4()
        picKrok4.Visible = True
        lblKonk.Visible = True
        cmbParal.Visible = True
        lblX.Visible = True
        cmbKabel.Visible = True
        lblDelka.Visible = True
        txtM.Visible = True
        lblm.Visible = True
        lblKabel.Visible = True
        lblPrvekObec.Visible = True
        picKabel.Visible = True
    End Sub
    ''' <summary>
    ''' Leaves picPozor1 as it is; Krok3 resets that icon itself before checking again.
    ''' </summary>
    Private Sub zhasni4()
        picKrok4.Visible = False
        lblKonk.Visible = False
        cmbParal.Visible = False
        lblX.Visible = False
        cmbKabel.Visible = False
        lblDelka.Visible = False
        txtM.Visible = False
        lblm.Visible = False
        lblKabel.Visible = False
        lblPrvekObec.Visible = False
        picPozor5.Visible = False
        picPozor4.Visible = False
        picPozor3.Visible = False
        picPozor6.Visible = False
        picPozor2.Visible = False
        picKabel.Visible = False
    End Sub
    ''' <summary>
    ''' Also hides the step 4 marker, because Krok4 reveals step 5 without hiding its own marker.
    ''' </summary>
    Private Sub rozni5()
        picKrok4.Visible = False
        picKrok5.Visible = True
        lblzs0.Visible = True
        txtZs0.Visible = True
        lblohzs.Visible = True
    End Sub
    Private Sub zhasni5()
        picKrok5.Visible = False
        lblzs0.Visible = False
        txtZs0.Visible = False
        lblohzs.Visible = False
        picPozor5.Visible = False
        picPozor4.Visible = False
        picPozor6.Visible = False
        picPozor3.Visible = False
    End Sub
    Private Sub rozni6()
        picKrok6.Visible = True
        lblcas.Visible = True
        cmbCas.Visible = True
        lblcass.Visible = True
    End Sub
    Private Sub zhasni6()
        picKrok6.Visible = False
        lblcas.Visible = False
        cmbCas.Visible = False
        lblcass.Visible = False
        picPozor5.Visible = False
        picPozor4.Visible = False
        picPozor6.Visible = False
        picPozor3.Visible = False
    End Sub
    Private Sub rozni7()
        picKrok7.Visible = True
        picVyber.Visible = True
        lblPrvek.Visible = True
        lblprvek2.Visible = True
        ' lblIr is filled as "Ir = … A" only for adjustable devices, and the shortest such text
        ' has seven characters. So it is shown only when an Ir was entered.
        If Len(lblIr.Text) > 6 Then lblIr.Visible = True
        lblZs1.Visible = True
        lblzs2.Visible = True
        lblzs3.Visible = True
        lblzs4.Visible = True
        imgHodnoty.Visible = True
    End Sub
    Private Sub zhasni7()
        picKrok7.Visible = False
        picVyber.Visible = False
        lblPrvek.Visible = False
        lblprvek2.Visible = False
        lblIr.Visible = False
        lblZs1.Visible = False
        lblzs2.Visible = False
        lblzs3.Visible = False
        lblzs4.Visible = False
        imgHodnoty.Visible = False
        picPozor5.Visible = False
        picPozor6.Visible = False
        picPozor4.Visible = False
        picPozor3.Visible = False
    End Sub
    Private Sub rozni8()
        lblZs.Visible = True
    End Sub
    Private Sub zhasni8()
        lblZs.Visible = False
    End Sub
    Private Sub rozni9()
        lblUbytek.Visible = True
    End Sub
    Private Sub zhasni9()
        lblUbytek.Visible = False
    End Sub
    Private Sub rozni10()
        picHOTOVO.Visible = True
        lblHotovo.Visible = True
        PanelOK.Visible = True
    End Sub
    Private Sub zhasni10()
        picHOTOVO.Visible = False
        lblHotovo.Visible = False
        PanelOK.Visible = False
    End Sub


    ''' <summary>
    ''' Step 1 hides steps 2 to 10 on every call, so editing the power restarts the wizard. A
    ''' numeric power unlocks the cos φ field.
    ''' </summary>
    Private Sub Krok1()
        'vstup výkonu
        pubKROK = 1
        zhasni2()
        zhasni3()
        zhasni4()
        zhasni5()
        zhasni6()
        zhasni7()
        zhasni8()
        zhasni9()
        zhasni10()
        Try
            If Not IsNumeric(txtP.Text) Then Exit Sub
            picKrok1.Visible = False
            rozni2()
            pubKROK = 2
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Step 2 derives the line current from the power and cos φ, then unlocks the device button of
    ''' step 3.
    ''' </summary>
    Private Sub Krok2()
        'vstup cosfi
        pubKROK = 2
        zhasni3()
        zhasni4()
        zhasni5()
        zhasni6()
        zhasni7()
        zhasni8()
        zhasni9()
        zhasni10()
        Try
            If Not IsNumeric(txtCosFi.Text) Then Exit Sub


            ' Current = P·1000 / (cosφ · 692.82). Example: P = 5.5 kW and cosφ = 0.85 give 5500 /
            ' 588.897 = 9.34 A. Only cos φ is tested with IsNumeric; a non-numeric power throws in
            ' the conversion, and the catch keeps step 3 hidden.
            lblI.Text = Format(CSng(txtP.Text * 1000) / (CSng(txtCosFi.Text) * 692.82), "0.00")
            lblI.Visible = True
            picKrok2.Visible = False
            rozni3()
            pubKROK = 3
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Step 3 runs the device dialog, then compares the device rating with the current (kontrola1)
    ''' and the dialog's cable with the chosen one (kontrola2). Only a low rating (picPozor1) blocks
    ''' step 4. A cable mismatch is shown, but the cable fields still appear so that it can be
    ''' corrected there.
    ''' </summary>
    Private Sub Krok3()
        'jistici prvek
        pubKROK = 3

        zhasni4()
        zhasni5()
        zhasni6()
        zhasni7()
        zhasni8()
        zhasni9()
        zhasni10()
        ' None of zhasni4 to zhasni10 touch picPozor1, so it is cleared here before kontrola1
        ' decides anew.
        picPozor1.Visible = False

        Try
            vypoctiJK()
            If lblKabel.Text = "" Then Exit Sub
            kontrola1()
            kontrola2()
            If picPozor1.Visible = True Then Exit Sub
            picKrok3.Visible = False
            rozni4()
            pubKROK = 4
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Takes pubJKin from its fifth character, dropping the last two, as the device rating; a
    ''' nine-character value, for example, yields characters 5 to 7. The warning shows when that
    ''' rating is positive but below lblI. If a conversion fails, the catch leaves the icon as it
    ''' was.
    ''' </summary>
    Private Sub kontrola1()
        Try
            Dim jkin As Single = Mid(pubJKin, 5, Len(pubJKin) - 6)
            If jkin < CSng(lblI.Text) And jkin > 0 Then
                picPozor1.Visible = True
            Else
                picPozor1.Visible = False
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Step 4 recomputes Zs and the voltage drop and rechecks the cable before validating anything.
    ''' Step 5 and the Zs and drop labels appear only with a numeric length and with neither
    ''' picPozor1 nor picPozor2 showing.
    ''' </summary>
    Private Sub Krok4()
        pubKROK = 4
        zhasni5()
        zhasni6()
        zhasni7()
        zhasni8()
        zhasni9()
        zhasni10()
        vypocetUbytku()
        kontrola2()
        If Not IsNumeric(txtM.Text) Then Exit Sub
        If picPozor1.Visible = True Then Exit Sub
        If picPozor2.Visible = True Then Exit Sub
        rozni5()
        rozni8()
        rozni9()

    End Sub
    ''' <summary>
    ''' Compares the dialog's cable in lblKabel with the combo choice. The material is the first
    ''' character of each. The dialog's cross-section is lblKabel from its fourth character on, and
    ''' the chosen one is the three characters of cmbKabel from position 10: "CYKY 4 x 16" gives
    ''' "16", and "CYKY 3 x 35 + 16" gives "35 ", the phase conductor.
    ''' </summary>
    Private Sub kontrola2()
        Try
            Dim prurezJK As String = Mid(lblKabel.Text, 4, Len(lblKabel.Text) - 3)
            Dim prurezKabel As String = Mid(cmbKabel.Text, 10, 3)
            Dim materialJK As String = Mid(lblKabel.Text, 1, 1)
            Dim materialKabel As String = Mid(cmbKabel.Text, 1, 1)
            ' The chosen section times the parallel count must reach the dialog's section, and the
            ' material letters must match. Example: 2 x "CYKY 4 x 10" gives 20, which covers 16,
            ' while an "A…" cable against a "C…" label fails whatever its size.
            If CSng(prurezKabel) * CSng(cmbParal.Text) < CSng(prurezJK) Or materialJK <> materialKabel Then
                picPozor2.Visible = True
            Else
                picPozor2.Visible = False
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Step 5 recomputes the results with the current Zs0. It unlocks the disconnection time once
    ''' Zs0 is numeric and no rating or cable warning is showing.
    ''' </summary>
    Private Sub Krok5()
        'Zs0
        Try
            pubKROK = 5
            zhasni6()
            zhasni7()
            zhasni10()
            vypocetUbytku()
            ' CSng of an empty drop label throws, and vypocetUbytku leaves that label empty until
            ' Zs0 converts, so the catch ends the step here until then. Drops above 90 are shown
            ' as "moc".
            If CSng(lblUbytek.Text) > 90 Then lblUbytek.Text = "moc"
            If Not IsNumeric(txtZs0.Text) Then Exit Sub
            picKrok4.Visible = False
            rozni5()
            pubKROK = 5
            If Not IsNumeric(txtZs0.Text) Then Exit Sub
            If picPozor1.Visible = True Then Exit Sub
            If picPozor2.Visible = True Then Exit Sub

            picKrok5.Visible = False
            rozni6()
            pubKROK = 6
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Computes the loop impedance at the motor end (lblZs) and the voltage drop in percent
    ''' (lblUbytek) from the catalogue values pok and vod, the length, the parallel count, Zs0 and
    ''' the current. Both labels are emptied first, so any failure leaves them blank.
    ''' </summary>
    Private Sub vypocetUbytku()

        ' Until a device has been accepted in step 3, nothing is computed and both labels keep
        ' their old text.
        If Len(pubJKin) < 4 Then Exit Sub

        Try
            Dim platnyParal As Integer
            lblZs.Text = ""
            lblUbytek.Text = ""
            'kontrola hodnot
            platnyParal = 0
            ' Only the counts 1 to 8 are accepted. Anything else is reset to 1, which also keeps
            ' the divisor of both formulas from being zero.
            If cmbParal.Text = "1" Then platnyParal = 1
            If cmbParal.Text = "2" Then platnyParal = 1
            If cmbParal.Text = "3" Then platnyParal = 1
            If cmbParal.Text = "4" Then platnyParal = 1
            If cmbParal.Text = "5" Then platnyParal = 1
            If cmbParal.Text = "6" Then platnyParal = 1
            If cmbParal.Text = "7" Then platnyParal = 1
            If cmbParal.Text = "8" Then platnyParal = 1
            If platnyParal = 0 Then cmbParal.Text = "1"

            Dim pok As Double, vod As Double
            'pok = odpor kabelu z katalogu a vod = vodivost
            Select Case cmbKabel.Text

                ' Maps each catalogue cable to pok and vod. Since pok is multiplied by
                ' length/1000, it acts as a per-kilometre resistance; vod divides the drop.
                ' Variants with a smaller last conductor share vod with their phase size but have
                ' a larger pok. Names must match the combo entries exactly, including spaces and
                ' the decimal comma.
                Case "CYKY 4 x 1,5"
                    pok = 29.75
                    vod = 84.0795
                Case "CYKY 4 x 2,5"
                    pok = 17.87
                    vod = 140.1325
                Case "CYKY 4 x 4"
                    pok = 11.09
                    vod = 224.212
                Case "CYKY 4 x 6"
                    pok = 7.38
                    vod = 336.318
                Case "CYKY 4 x 10"
                    pok = 4.34
                    vod = 560.53
                Case "CYKY 4 x 16"
                    pok = 2.71
                    vod = 896.848
                Case "CYKY 4 x 25"
                    pok = 1.73
                    vod = 1401.325
                Case "CYKY 4 x 35"
                    pok = 1.23
                    vod = 1961.855

                Case "CYKY 3 x 35 + 16"
                    pok = 1.97
                    vod = 1961.855
                Case "CYKY 3 x 35 + 25"
                    pok = 1.48
                    vod = 1961.855

                Case "CYKY 4 x 50"
                    pok = 0.87
                    vod = 2802.65
                Case "CYKY 3 x 50 + 25"
                    pok = 1.3
                    vod = 2802.65
                Case "CYKY 3 x 50 + 35"
                    pok = 1.05
                    vod = 2802.65

                Case "CYKY 4 x 70"
                    pok = 0.62
                    vod = 3923.71
                Case "CYKY 3 x 70 + 35"
                    pok = 0.925
                    vod = 3923.71
                Case "CYKY 3 x 70 + 50"
                    pok = 0.74
                    vod = 3923.71

                Case "CYKY 3 x 95 + 50"
                    pok = 0.665
                    vod = 5325.035


                Case "CYKY 3 x 120 + 50"
                    pok = 0.625
                    vod = 6726.36
                Case "CYKY 3 x 120 + 70"
                    pok = 0.5
                    vod = 6726.36

                Case "CYKY 3 x 150 + 70"
                    pok = 0.46
                    vod = 8407.95

                Case "CYKY 3 x 185 + 95"
                    pok = 0.36
                    vod = 10369.805
                Case "CYKY 3 x 240 + 120"
                    pok = 0.28
                    vod = 13452.72


                Case "AYKY 4 x 2,5"
                    pok = 28.79
                    vod = 86.98675
                Case "AYKY 4 x 4"
                    pok = 17.59
                    vod = 139.1798
                Case "AYKY 4 x 6"
                    pok = 11.99
                    vod = 208.7682
                Case "AYKY 4 x 10"
                    pok = 7.18
                    vod = 347.947
                Case "AYKY 4 x 16"
                    pok = 4.48
                    vod = 556.7152
                Case "AYKY 4 x 25"
                    pok = 2.86
                    vod = 869.8675
                Case "AYKY 4 x 35"
                    pok = 2.04
                    vod = 1217.8145

                Case "AYKY 3 x 35 + 16"
                    pok = 3.26
                    vod = 1217.8145
                Case "AYKY 3 x 35 + 25"
                    pok = 2.45
                    vod = 1217.8145

                Case "AYKY 4 x 50"
                    pok = 1.44
                    vod = 1739.735
                Case "AYKY 3 x 50 + 25"
                    pok = 2.15
                    vod = 1739.735
                Case "AYKY 3 x 50 + 35"
                    pok = 1.74
                    vod = 1739.735

                Case "AYKY 4 x 70"
                    pok = 1.02
                    vod = 2435.629
                Case "AYKY 3 x 70 + 35"
                    pok = 1.53
                    vod = 2435.629
                Case "AYKY 3 x 70 + 50"
                    pok = 1.23
                    vod = 2435.629

                Case "AYKY 4 x 95"
                    pok = 0.76
                    vod = 3305.4965
                Case "AYKY 3 x 95 + 50"
                    pok = 1.1
                    vod = 3305.4965
                Case "AYKY 3 x 95 + 70"
                    pok = 0.89
                    vod = 3305.4965

                Case "AYKY 3 x 120 + 50"
                    pok = 1.03
                    vod = 4175.364
                Case "AYKY 3 x 120 + 70"
                    pok = 0.82
                    vod = 4175.364

                Case "AYKY 3 x 150 + 70"
                    pok = 0.76
                    vod = 5219.205

                Case "AYKY 3 x 185 + 95"
                    pok = 0.59
                    vod = 6437.0195
                Case "AYKY 3 x 240 + 120"
                    pok = 0.47
                    vod = 8350.728

                Case Else
                    ' An unknown name assigns text to a Double, which throws, so the catch leaves
                    ' both result labels empty.
                    pok = "xxx"
                    vod = "xxx"

            End Select

            'Zs z rozvadece
            lblZs.Text = Format(((pok) * (txtM.Text / 1000)) / (cmbParal.Text) + CSng(txtZs0.Text), "0.000")

            ' Reached only if the Zs line converted the length, count and Zs0. Example: pok 17.87,
            ' 100 m, one cable and Zs0 0.3 give 17.87·0.1/1 + 0.3 = 2.087 Ω.
            Dim proud As Double = lblI.Text
            ' Drop = 1.732·m·I / vod / count, multiplied by 1.14 and divided by 4 for display.
            ' Example: CYKY 4 x 2,5 (vod 140.1325), 50 m, 9.34 A, one cable: 808.84 / 140.1325 =
            ' 5.772, ×1.14 = 6.580, /4 shown as 1.6 %.
            Dim ubytek As Double = 1.732 * txtM.Text * proud / vod / cmbParal.Text
            ubytek = ubytek * 1.14
            'ubytek v %
            lblUbytek.Text = Format(ubytek / 4, "0.0")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Step 6 accepts a numeric disconnection time and opens the concrete device selection,
    ''' provided no rating or cable warning is showing.
    ''' </summary>
    Private Sub Krok6()
        'volba casu vypinani
        pubKROK = 6
        zhasni7()
        zhasni10()
        Try
            If Not IsNumeric(cmbCas.Text) Then Exit Sub
            If picPozor1.Visible = True Then Exit Sub
            If picPozor2.Visible = True Then Exit Sub
            picKrok6.Visible = False
            rozni7()
            pubKROK = 7
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Step 7 loads a concrete device file. Its trip currents for 0.2, 0.4, 0.8 and 5 s fill the
    ''' value labels, and the current for the chosen time yields lblZs1. kontrola7 then compares
    ''' everything and, if all checks pass, copies the report.
    ''' </summary>
    Private Sub Krok7()
        'jistici prvek
        pubKROK = 7

        zhasni10()
        ' Runs the checks on the labels that still hold the previous selection, before they are
        ' cleared below.
        kontrola7()
        Try
            Try
                lblPrvek.Text = ""
                lblProud02.Text = ""
                lblCas02.Text = ""
                lblProud04.Text = ""
                lblCas04.Text = ""
                lblProud08.Text = ""
                lblCas08.Text = ""
                lblProud5.Text = ""
                lblCas5.Text = ""
                lblIr.Visible = False
                lblIr.Text = ""
                picPozor3.Visible = False
                picPozor4.Visible = False
                picPozor5.Visible = False
                picPozor6.Visible = False
                ' Device files are looked for under Data\Prvky beside the executable. The filter
                ' carries an empty pattern.
                Dim slozka As String = Application.StartupPath & "\Data\Prvky\"
                OpenFileDialog.DefaultExt = ""
                OpenFileDialog.AddExtension = True
                OpenFileDialog.Filter = "Jisticí prvky|"
                OpenFileDialog.InitialDirectory = slozka
                OpenFileDialog.Multiselect = False
                OpenFileDialog.Title = "Vyberte jisticí prvek"
                OpenFileDialog.ValidateNames = True
                OpenFileDialog.ShowDialog()
                ' A cancelled choice or a path shorter than five characters ends the step with the
                ' value labels already cleared.
                If Len(OpenFileDialog.FileName) < 5 Then Exit Sub

                Dim lenFn As Integer = Len(OpenFileDialog.FileName)
                ' Names whose fourth-last character is a dot, meaning a three-letter extension,
                ' are refused, so only extension-less device files are read.
                If Mid(OpenFileDialog.FileName, lenFn - 3, 1) = "." Then Exit Sub
                ' The chosen path must start with slozka, since exactly Len(slozka) characters are
                ' cut off. Subfolder separators become "_" in the label, and kontrola7 later
                ' parses the rating from the label's end.
                Dim nazevPrvku As String = OpenFileDialog.FileName.Remove(0, Len(slozka))
                lblPrvek.Text = nazevPrvku.Replace("\", "_")
                zhasni10()

                'otevření
                FileOpen(79, OpenFileDialog.FileName, OpenMode.Input)
                ' File number 79 is fixed, and every exit after the open closes it. The layout is
                ' line-based: a description, then a current and a time for each of 0.2, 0.4, 0.8
                ' and 5 s, with one skipped line between groups, then a mode line.
                Dim Token As String 'Declare variable.
                Token = LineInput(79)      'popis prvku
                Token = LineInput(79)      'Proud na 0,2
                lblProud02.Text = Token
                Token = LineInput(79)      'CAS na 0,2
                lblCas02.Text = Token
                Token = LineInput(79)
                Token = LineInput(79)      'Proud na 0,4
                lblProud04.Text = Token
                Token = LineInput(79)      'cas na 0,4
                lblCas04.Text = Token
                Token = LineInput(79)
                Token = LineInput(79)      'proud na 0,8
                lblProud08.Text = Token
                Token = LineInput(79)      'cas na 0,8
                lblCas08.Text = Token
                Token = LineInput(79)
                Token = LineInput(79)       'proud na 5
                lblProud5.Text = Token
                Token = LineInput(79)       'cas na 5
                lblCas5.Text = Token
                'moznost nastaveni spoustě
                Token = LineInput(79)       'moznost nastaveni spoustě (zda nastavitelná nebo nenastavitelná)

                ' "max" only informs the user; the fixed currents just read stay in use.
                If Token = "max" Then
                    MsgBox("Všechny spouště jsou nastaveny na maximum.", vbInformation, "Informace")
                End If

                ' For "trim" devices the next two lines give the lower and upper Ir limits,
                ' followed by four multipliers that replace the fixed currents. For example,
                ' multiplier 8 with Ir 32 gives 256 A, and "xxx" keeps the value read earlier.
                If Token = "trim" Then
                    lblIr.Visible = False
                    'nastavitelný (trim) prvek
                    Dim spod As Object
                    Dim horn As Object
                    Dim zadano As Object
                    spod = LineInput(79)
                    horn = LineInput(79)
                    ' The upper limit is offered as the default. An empty answer, which Cancel
                    ' also returns, aborts, as do non-numeric or out-of-range values; each abort
                    ' clears lblPrvek and closes the file.
                    zadano = InputBox("Zadejte nastavený Ir prvku." & Chr(13) & Chr(10) & "Mezi " & spod & " a " & horn & " A.", "Ir", horn)

                    If Len(zadano) < 1 Then
                        lblPrvek.Text = ""
                        FileClose(79)
                        Exit Sub
                    End If
                    If Not IsNumeric(zadano) Then
                        MsgBox("Zadaná hodnota nebyla číslo.", vbCritical, "Chyba")
                        lblPrvek.Text = ""
                        FileClose(79)
                        Exit Sub
                    End If
                    If CSng(zadano) < CSng(spod) Then
                        MsgBox("Zadaná hodnota byla menší než je spodní hranice prvku.", vbCritical, "Chyba")
                        lblPrvek.Text = ""
                        FileClose(79)
                        Exit Sub
                    End If
                    If CSng(zadano) > CSng(horn) Then
                        MsgBox("Zadaná hodnota byla větší než je horní hranice prvku.", vbCritical, "Chyba")
                        lblPrvek.Text = ""
                        FileClose(79)
                        Exit Sub
                    End If

                    ' This "Ir = … A" layout is parsed back by kontrola7 and tested for length by
                    ' rozni7.
                    lblIr.Text = "Ir = " & zadano & " A"
                    lblIr.Visible = True
                    Token = LineInput(79)      'Proud na 0,2
                    If Not Token = "xxx" Then
                        lblProud02.Text = Token * zadano
                    End If

                    Token = LineInput(79)      'Proud na 0,4
                    If Not Token = "xxx" Then
                        lblProud04.Text = Token * zadano
                    End If

                    Token = LineInput(79)      'proud na 0,8
                    If Not Token = "xxx" Then
                        lblProud08.Text = Token * zadano
                    End If

                    Token = LineInput(79)       'proud na 5
                    If Not Token = "xxx" Then
                        lblProud5.Text = Token * zadano
                    End If

                End If

                FileClose(79)
                'zjištění vypínací charakteristiky prvku
                If cmbCas.Text = "0,2" Then lblZs1.Text = Format(230 / CSng(lblProud02.Text) * 0.8, "0.000")
                ' lblZs1 = 230 / trip current for the chosen time × 0.8; for example, 160 A at 0,4
                ' s gives 1.150. Only these four time texts set it; any other time leaves lblZs1
                ' unchanged.
                If cmbCas.Text = "0,4" Then lblZs1.Text = Format(230 / CSng(lblProud04.Text) * 0.8, "0.000")
                If cmbCas.Text = "0,8" Then lblZs1.Text = Format(230 / CSng(lblProud08.Text) * 0.8, "0.000")
                If cmbCas.Text = "5" Then lblZs1.Text = Format(230 / CSng(lblProud5.Text) * 0.8, "0.000")
                If lblPrvek.Text = "" Then Exit Sub


            Catch
                ' A read or conversion error, such as LineInput hitting the end of a short file,
                ' still tries to derive lblZs1 from whatever currents were read. If that also
                ' fails, lblZs1 is cleared.
                FileClose(79)
                Try
                    If cmbCas.Text = "0,2" Then lblZs1.Text = Format(230 / CSng(lblProud02.Text) * 0.8, "0.000")
                    If cmbCas.Text = "0,4" Then lblZs1.Text = Format(230 / CSng(lblProud04.Text) * 0.8, "0.000")
                    If cmbCas.Text = "0,8" Then lblZs1.Text = Format(230 / CSng(lblProud08.Text) * 0.8, "0.000")
                    If cmbCas.Text = "5" Then lblZs1.Text = Format(230 / CSng(lblProud5.Text) * 0.8, "0.000")
                Catch ex As Exception
                    lblZs1.Text = ""
                End Try
            End Try
            ' Reruns the checks on the freshly loaded labels. The step marker is hidden even when
            ' a warning appears.
            zhasni10()
            kontrola7()
            picKrok7.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reads the device rating from the end of lblPrvek. The space nearest the end, between the
    ''' second and the ninth character from it, marks the start, and the last two characters are
    ''' dropped, so "ABCDEF 16 A" yields "16". The label needs at least ten characters, or Mid
    ''' raises and the catch skips every check.
    ''' </summary>
    Private Sub kontrola7()
        Try
            Dim jkin As Single = Mid(pubJKin, 5, Len(pubJKin) - 6)
            Dim prvekIn As String = ""
            Dim lenjk As Integer = 0
            If Mid(lblPrvek.Text, Len(lblPrvek.Text) - 9, 1) = " " Then lenjk = 10
            If Mid(lblPrvek.Text, Len(lblPrvek.Text) - 8, 1) = " " Then lenjk = 9
            If Mid(lblPrvek.Text, Len(lblPrvek.Text) - 7, 1) = " " Then lenjk = 8
            If Mid(lblPrvek.Text, Len(lblPrvek.Text) - 6, 1) = " " Then lenjk = 7
            If Mid(lblPrvek.Text, Len(lblPrvek.Text) - 5, 1) = " " Then lenjk = 6
            If Mid(lblPrvek.Text, Len(lblPrvek.Text) - 4, 1) = " " Then lenjk = 5
            If Mid(lblPrvek.Text, Len(lblPrvek.Text) - 3, 1) = " " Then lenjk = 4
            If Mid(lblPrvek.Text, Len(lblPrvek.Text) - 2, 1) = " " Then lenjk = 3
            prvekIn = Mid(lblPrvek.Text, Len(lblPrvek.Text) - lenjk + 2, lenjk - 3)
            ' picPozor3 means the rating is above the step 3 device, picPozor4 that it is below
            ' the current, and picPozor5 that the permitted Zs1 is below the computed Zs. A
            ' non-numeric value in these labels throws and skips the remaining checks.
            If CSng(prvekIn) > jkin Then picPozor3.Visible = True Else picPozor3.Visible = False
            If CSng(prvekIn) < CSng(lblI.Text) Then picPozor4.Visible = True Else picPozor4.Visible = False
            If CSng(lblZs1.Text) < CSng(lblZs.Text) Then picPozor5.Visible = True Else picPozor5.Visible = False
            If Len(lblIr.Text) > 6 And lblIr.Visible = True Then
                ' Cuts "Ir = " and " A" off, so "Ir = 32 A" gives "32". For fixed devices
                ' picPozor6 keeps its previous state.
                Dim ir As String = Mid(lblIr.Text, 6, Len(lblIr.Text) - 7)
                If CSng(ir) < CSng(lblI.Text) Then picPozor6.Visible = True Else picPozor6.Visible = False
            End If
            If picPozor3.Visible = True Then Exit Sub
            If picPozor4.Visible = True Then Exit Sub
            If picPozor5.Visible = True Then Exit Sub
            If picPozor6.Visible = True Then Exit Sub
            ' Reached only with no warning showing: reveals the finished panel, shows the
            ' clipboard icon until TimSchr's first tick, and copies the report.
            rozni10()
            TimSchr.Enabled = True
            imgSCHR.Visible = True
            doSchranky()
        Catch
        End Try
    End Sub
    Private Sub txtM_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtM.KeyUp
        Krok4()
    End Sub
    ''' <summary>
    ''' Focus or a keystroke in the power field reruns step 1 and then step 2, so an already valid
    ''' cos φ carries straight on to step 3.
    ''' </summary>
    Private Sub txtP_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtP.GotFocus
        Krok1()
        Krok2()

    End Sub
    Private Sub txtP_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtP.KeyUp
        Krok1()
        Krok2()
    End Sub
    Private Sub txtCosFi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCosFi.GotFocus
        Krok2()
    End Sub
    Private Sub txtCosFi_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCosFi.KeyUp
        Krok2()
    End Sub
    Private Sub btnJK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJK.Click
        Krok3()
    End Sub
    Private Sub txtZs0_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtZs0.GotFocus
        Krok5()
    End Sub
    Private Sub txtZs0_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtZs0.KeyUp
        Krok5()
    End Sub
    Private Sub cmbCas_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbCas.GotFocus
        Krok6()
    End Sub
    Private Sub picVyber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picVyber.Click
        Krok7()
    End Sub
    ''' <summary>
    ''' Focusing the selection icon rechecks the loaded device without reading the file again.
    ''' </summary>
    Private Sub picVyber_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles picVyber.GotFocus
        kontrola7()
    End Sub
    ''' <summary>
    ''' Typing resets the time to 0,4 without rerunning Krok6.
    ''' </summary>
    Private Sub cmbCas_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbCas.KeyUp
        cmbCas.Text = "0,4"
    End Sub
    ''' <summary>
    ''' A new time invalidates the chosen device. Its name and Zs1 are cleared, so the device has to
    ''' be picked again.
    ''' </summary>
    Private Sub cmbCas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCas.SelectedIndexChanged
        Krok6()
        lblPrvek.Text = ""
        lblZs1.Text = ""
    End Sub
    ''' <summary>
    ''' Hides the clipboard icon that kontrola7 showed, after one timer interval.
    ''' </summary>
    Private Sub TimSchr_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimSchr.Tick
        TimSchr.Enabled = False
        imgSCHR.Visible = False
    End Sub
    ''' <summary>
    ''' Builds a plain-text summary from the inputs, device, cable and end-of-line results, with
    ''' CRLF line breaks, and puts it on the clipboard. On any error the clipboard is left empty.
    ''' </summary>
    Private Sub doSchranky()
        Try
            Clipboard.Clear()
            Dim st As String = ""
            st = "Připojení motoru 3 x 400 V" & Chr(13) & Chr(10) & "Výkon: " & txtP.Text & " kW" & Chr(13) & Chr(10) & "cosφ: " & txtCosFi.Text & Chr(13) & Chr(10) & "Proud: " & lblI.Text & " A" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "ROZVÁDĚČ" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Jisticí prvek (obecně): " & lblPrvekObec.Text & Chr(13) & Chr(10) & "Jisticí prvek konkrétně: " & lblPrvek.Text & "     " & lblIr.Text & "     vypíná v čase " & cmbCas.Text & " s" & Chr(13) & Chr(10) & "Zs0 (v rozváděči): " & txtZs0.Text & " Ω" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "KABEL" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & pubJKkabel & Chr(13) & Chr(10) & "Konkrétně: " & cmbParal.Text & " x " & cmbKabel.Text & "     délka: " & txtM.Text & " m" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Na konci vedení (u motoru): " & Chr(13) & Chr(10) & "Zs: " & lblZs.Text & " Ω" & Chr(13) & Chr(10) & "Úbytek napětí: " & lblUbytek.Text & " %"
            Clipboard.SetText(st)
        Catch
            Clipboard.Clear()
        End Try
    End Sub
End Class
