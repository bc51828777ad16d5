''' <summary>
''' Recalculates earthing resistance values as the user types, in five independent sections: a mesh,
''' horizontal strips, vertical rods, a parallel combination of up to four electrodes, and a ring or
''' area electrode. Each input's KeyUp, SelectedIndexChanged or CheckedChanged handler calls its
''' section's vypocti routine. That routine clears its own result label, reads the text boxes and
''' writes the value formatted to one decimal. Shape radio buttons toggle which input boxes are
''' visible, and the calculation checks the same buttons to choose its formula. The sections share
''' no state other than the form's controls, and no call order is required.
''' </summary>
Public Class Uzemneni

    Private Sub TimStart_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimStart.Tick
        ' The timer disables itself first, so the window is restored and focused once per time it
        ' is enabled, not on every later tick.
        TimStart.Enabled = False
        Me.WindowState = FormWindowState.Normal
        Me.Focus()
    End Sub

    '-------------------------Základy-----------------------------------------------------------------------
#Region "Základy"

    Private Sub txtMrizA_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMrizA.KeyUp
        vypoctiMriz()
    End Sub

    Private Sub txtMrizB_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMrizB.KeyUp
        vypoctiMriz()
    End Sub

    Private Sub txtPlocha2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPlocha2.KeyUp
        vypoctiMriz()
    End Sub

    Private Sub txtPuda_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPuda.KeyUp
        vypoctiMriz()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the button being checked and for the one being cleared, so the
    ''' visibility swap is guarded by Checked while the recalculation runs in either case.
    ''' </summary>
    Private Sub RBobvod_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBobvod.CheckedChanged
        If (RBobvod.Checked = True) Then
            lblMrizA.Visible = True
            lblMrizA2.Visible = True
            txtMrizA.Visible = True
            lblMrizB.Visible = True
            lblMrizB2.Visible = True
            txtMrizB.Visible = True

            lblPlocha2.Visible = False
            lblPlocha22.Visible = False
            txtPlocha2.Visible = False
        End If
        vypoctiMriz()
    End Sub

    Private Sub RBplocha_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBplocha.CheckedChanged
        If (RBplocha.Checked = True) Then

            lblMrizA.Visible = False
            lblMrizA2.Visible = False
            txtMrizA.Visible = False
            lblMrizB.Visible = False
            lblMrizB2.Visible = False
            txtMrizB.Visible = False

            lblPlocha2.Visible = True
            lblPlocha22.Visible = True
            txtPlocha2.Visible = True
        End If
        vypoctiMriz()
    End Sub

    ''' <summary>
    ''' Computes the mesh value as (rho / 4) * sqrt(pi / A), where A is either a * b or the typed
    ''' area, depending on which radio button is checked.
    ''' </summary>
    Private Sub vypoctiMriz()
        Try
            ' The label is cleared before any check, so each early Exit Sub on non-numeric input
            ' leaves the result blank rather than showing a stale value.
            lblVysledek2.Text = ""
            Dim vysledek As Single
            Dim plocha As Single = 0

            Dim puda As Integer
            If Not IsNumeric(txtPuda.Text) Then Exit Sub
            ' CInt rounds the resistivity to a whole number. Text that passes IsNumeric but lies
            ' outside the Integer range throws here, and the Catch blanks the label.
            puda = CInt(txtPuda.Text)

            If RBobvod.Checked Then
                If Not IsNumeric(txtMrizA.Text) Then Exit Sub
                If Not IsNumeric(txtMrizB.Text) Then Exit Sub

                plocha = CDbl(txtMrizA.Text) * CDbl(txtMrizB.Text)
                ' Example: rho 100 with a 10 and b 10 gives A 100, sqrt(3.1416 / 100) of about
                ' 0.1772, and 25 * 0.1772, which shows as 4.4.
                vysledek = (puda / 4) * Math.Sqrt((3.1416 / plocha))
                lblVysledek2.Text = Format(vysledek, "0.0")
            End If
            If RBplocha.Checked Then
                If Not IsNumeric(txtPlocha2.Text) Then Exit Sub

                ' The area branch feeds the same formula as the rectangle branch. Only the source
                ' of plocha differs.
                plocha = CSng(txtPlocha2.Text)
                vysledek = (puda / 4) * Math.Sqrt((3.1416 / plocha))
                lblVysledek2.Text = Format(vysledek, "0.0")
            End If
        Catch
            ' Any conversion or arithmetic exception ends with an empty result instead of an error
            ' dialog.
            lblVysledek2.Text = ""
        End Try
    End Sub

#End Region

    '------------------------------------Jednotlivý paprsek------------------------------------------------------------------
#Region "Paprsky"

    Private Sub txtPuda2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPuda2.KeyUp
        vypoctiPaprsek()
    End Sub

    Private Sub cmbPocetPaprsku_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbPocetPaprsku.KeyUp
        vypoctiPaprsek()
    End Sub
    Private Sub cmbPocetPaprsku_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPocetPaprsku.SelectedIndexChanged
        vypoctiPaprsek()
    End Sub

    Private Sub txtDelka_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDelka.KeyUp
        vypoctiPaprsek()
    End Sub

    ''' <summary>
    ''' puda takes the soil resistivity from txtPuda2 and pocet is the strip count. The
    ''' result is (rho / (pi L)) * ln(2L / 0.015) / n / k. Example: rho 100 and L 10 give 22.9 for
    ''' one strip, and 6.8 for four strips with k 0.836.
    ''' </summary>
    Private Sub vypoctiPaprsek()

        Try
            lblVysledek3.Text = ""

            Dim delka, socinitelKO, vysledek, pocet As Single
            Dim puda As Integer

            ' All three inputs must be numeric before anything is read. The clamp below is
            ' therefore applied only to a numeric count.
            If Not IsNumeric(txtPuda2.Text) Then Exit Sub
            If Not IsNumeric(txtDelka.Text) Then Exit Sub
            If Not IsNumeric(cmbPocetPaprsku.Text) Then Exit Sub

            'zajištění maximálně čtyř paprsků
            If CSng(cmbPocetPaprsku.Text) > 4 Then cmbPocetPaprsku.Text = 4

            puda = CInt(txtPuda2.Text)
            delka = CSng(txtDelka.Text)
            pocet = CSng(cmbPocetPaprsku.Text)
            socinitelKO = 1

            ' pocet is a Single compared against string cases, so each case string is converted to
            ' a number. A whole count of 1 to 4 hits its own case, while a fractional count such
            ' as 2.5, or anything under 1, falls to Case Else and uses 0.836.
            Select Case pocet
                Case "1"
                    socinitelKO = 1.0
                Case "2"
                    socinitelKO = 1.0

                Case "3"
                    socinitelKO = 0.9
                Case "4"
                    socinitelKO = 0.836
                Case Else
                    socinitelKO = 0.836
            End Select

            ' Dividing by a coefficient below 1 raises the result. With rho 100 and L 10, three
            ' strips give 22.9 / 3 / 0.9, about 8.5, against the 7.6 that an unreduced split would
            ' give.
            vysledek = ((puda / (3.1416 * delka)) * Math.Log((2 * delka) / 0.015)) / pocet * (1 / socinitelKO)
            lblVysledek3.Text = Format(vysledek, "0.0")

        Catch
            lblVysledek3.Text = ""
        End Try
    End Sub

#End Region

    '--------------------------------------------------------------------------------------------------------------
#Region "Tyče"
    Private Sub txtPuda3_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPuda3.KeyUp
        vypoctiTyce()
    End Sub

    Private Sub txtPocet3_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPocet3.KeyUp
        vypoctiTyce()
    End Sub

    Private Sub txtDelka3_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDelka3.KeyUp
        vypoctiTyce()
    End Sub

    ''' <summary>
    ''' puda holds the soil resistivity and pocet the rod count, which CInt rounds to a whole
    ''' number. The result is (rho / (2 pi L)) * ln(4L / 0.02) / n. Example: rho 100 and one rod of
    ''' 2 m give 47.7.
    ''' </summary>
    Private Sub vypoctiTyce()
        Try
            lblVysledekTyce.Text = ""

            Dim delka, vysledek As Single
            Dim pocet, puda As Integer

            If Not IsNumeric(txtPuda3.Text) Then Exit Sub
            If Not IsNumeric(txtDelka3.Text) Then Exit Sub
            If Not IsNumeric(txtPocet3.Text) Then Exit Sub

            puda = CInt(txtPuda3.Text)
            delka = CSng(txtDelka3.Text)
            ' CInt uses banker's rounding on the count, so 2.5 rods becomes 2 and 3.5 becomes 4.
            pocet = CInt(txtPocet3.Text)

            ' The single-rod value is divided evenly by the count. With rho 100, L 2 and four
            ' rods, this gives 47.7 / 4, shown as 11.9.
            vysledek = ((puda / (2 * 3.1416 * delka)) * Math.Log((4 * delka) / 0.02)) / pocet
            lblVysledekTyce.Text = Format(vysledek, "0.0")
        Catch
            lblVysledekTyce.Text = ""
        End Try
    End Sub

#End Region

    '-------------------------------------Společný odzemní-------------------------------------------------------------------------------
#Region "Společný"

    Private Sub txtPrvniZemnic_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPrvniZemnic.KeyUp
        vypoctiSpolecny()
    End Sub

    Private Sub txtDruhyZemnic_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDruhyZemnic.KeyUp
        vypoctiSpolecny()
    End Sub

    Private Sub txtTretiZemnic_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTretiZemnic.KeyUp
        vypoctiSpolecny()
    End Sub

    Private Sub txtCtvrtyZemnic_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCtvrtyZemnic.KeyUp
        vypoctiSpolecny()
    End Sub

    ''' <summary>
    ''' Folds up to four typed resistances in field order. The first numeric non-zero value seeds
    ''' the result, and each later one is combined with it as a parallel pair, R1 * R2 / (R1 + R2),
    ''' and then multiplied by 1.2. Blank or non-numeric fields are skipped, so any subset of the
    ''' four boxes may be filled.
    ''' </summary>
    Private Sub vypoctiSpolecny()
        Try
            lblVysledekSpolecny.Text = ""
            Dim parelel2, vysledek As Single

            parelel2 = 0
            vysledek = 0

            If IsNumeric(txtPrvniZemnic.Text) Then
                vysledek = CSng(txtPrvniZemnic.Text)
            End If
            If IsNumeric(txtDruhyZemnic.Text) Then
                ' While the running result is still 0, the field seeds it instead of being
                ' paralleled. A field holding 0 therefore changes nothing.
                If vysledek = 0 Then
                    vysledek = CSng(txtDruhyZemnic.Text)
                Else
                    parelel2 = CSng(txtDruhyZemnic.Text)
                    ' Example: 10 and 10 give 5 * 1.2 = 6.0. A third 10 then gives 6 * 10 / 16 *
                    ' 1.2 = 4.5. The factor is applied after every pair, so it compounds with each
                    ' added electrode.
                    vysledek = (vysledek * parelel2) / (vysledek + parelel2) * 1.2
                End If
            End If
            If IsNumeric(txtTretiZemnic.Text) Then
                If vysledek = 0 Then
                    vysledek = CSng(txtTretiZemnic.Text)
                Else
                    parelel2 = CSng(txtTretiZemnic.Text)
                    vysledek = (vysledek * parelel2) / (vysledek + parelel2) * 1.2
                End If
            End If
            If IsNumeric(txtCtvrtyZemnic.Text) Then
                If vysledek = 0 Then
                    vysledek = CSng(txtCtvrtyZemnic.Text)
                Else
                    parelel2 = CSng(txtCtvrtyZemnic.Text)
                    vysledek = (vysledek * parelel2) / (vysledek + parelel2) * 1.2
                End If
            End If
            ' With no usable field the result stays 0, and the label is left blank instead of
            ' showing 0.0.
            If vysledek > 0 Then
                lblVysledekSpolecny.Text = Format(vysledek, "0.0")
            End If
        Catch ex As Exception
            lblVysledekSpolecny.Text = ""
        End Try
    End Sub


#End Region

    '------------------------------------------------------------------------------------------------------------------------------------------
#Region "Obvodový"
  
    ''' <summary>
    ''' The three shape buttons each show their own inputs and hide the other two groups. Each one
    ''' recalculates even when it fires for being cleared, as with the mesh buttons.
    ''' </summary>
    Private Sub RBobvod4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBobvod4.CheckedChanged
        If (RBobvod4.Checked = True) Then
            txtA4.Visible = True
            lblA.Visible = True
            lblAA.Visible = True
            txtB4.Visible = True
            lblB.Visible = True
            lblBB.Visible = True

            txtPlocha4.Visible = False
            lblP.Visible = False
            lblPP.Visible = False

            txtPrumer.Visible = False
            lblPR.Visible = False
            lblPRPR.Visible = False
        End If
        vypoctiObvod()
    End Sub

    Private Sub RBplocha4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBplocha4.CheckedChanged
        If (RBplocha4.Checked = True) Then

            txtA4.Visible = False
            lblA.Visible = False
            lblAA.Visible = False
            txtB4.Visible = False
            lblB.Visible = False
            lblBB.Visible = False

            txtPlocha4.Visible = True
            lblP.Visible = True
            lblPP.Visible = True

            txtPrumer.Visible = False
            lblPR.Visible = False
            lblPRPR.Visible = False
        End If
        vypoctiObvod()
    End Sub

    Private Sub RBkruh_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBkruh.CheckedChanged
        If (RBkruh.Checked = True) Then

            txtA4.Visible = False
            lblA.Visible = False
            lblAA.Visible = False
            txtB4.Visible = False
            lblB.Visible = False
            lblBB.Visible = False

            txtPlocha4.Visible = False
            lblP.Visible = False
            lblPP.Visible = False

            txtPrumer.Visible = True
            lblPR.Visible = True
            lblPRPR.Visible = True
        End If
        vypoctiObvod()
    End Sub

    Private Sub txtPuda4_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPuda4.KeyUp
        vypoctiObvod()
    End Sub

    Private Sub txtA4_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtA4.KeyUp
        vypoctiObvod()
    End Sub

    Private Sub txtB4_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtB4.KeyUp
        vypoctiObvod()
    End Sub

    Private Sub txtPlocha4_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPlocha4.KeyUp
        vypoctiObvod()
    End Sub

    Private Sub txtPrumer_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPrumer.KeyUp
        vypoctiObvod()
    End Sub

    ''' <summary>
    ''' All three shapes use (rho / (9.87 D)) * ln(6.283 D / 0.015). For a rectangle or an area,
    ''' prumer is 2 * sqrt(A / pi), the diameter of a circle with the same area. Example: rho 100
    ''' with a 10 and b 10 gives D of about 11.28 and shows 7.6.
    ''' </summary>
    Private Sub vypoctiObvod()
        Try
            lblVysledek4.Text = ""
            Dim vysledek As Single
            Dim plocha As Single = 0
            Dim prumer As Single
            Dim puda As Integer

            If Not IsNumeric(txtPuda4.Text) Then Exit Sub
            puda = CInt(txtPuda4.Text)

            ' The three branches are independent Ifs, but the radio buttons allow only one to be
            ' checked, so only one writes the label.
            If RBkruh.Checked Then
                If Not IsNumeric(txtPrumer.Text) Then Exit Sub
                prumer = CSng(txtPrumer.Text)

                ' Example: a ring of D 20 with rho 100 gives 100 / 197.4, about 0.507, times
                ' ln(8377), about 9.03, which shows as 4.6.
                vysledek = (puda / (9.87 * prumer)) * (Math.Log((6.283 * prumer) / 0.015))
                lblVysledek4.Text = Format(vysledek, "0.0")
            End If

            If RBobvod4.Checked Then
                If Not IsNumeric(txtA4.Text) Then Exit Sub
                If Not IsNumeric(txtB4.Text) Then Exit Sub

                plocha = CSng(txtA4.Text) * CSng(txtB4.Text)
                ' The rectangle is reduced to the diameter of a circle of equal area before the
                ' ring formula is applied. For example, 5 by 10 gives A 50 and D of about 7.98.
                prumer = 2 * Math.Sqrt((plocha / 3.1416))
                vysledek = (puda / (9.87 * prumer)) * (Math.Log((6.283 * prumer) / 0.015))
                lblVysledek4.Text = Format(vysledek, "0.0")
            End If
            If RBplocha4.Checked Then
                If Not IsNumeric(txtPlocha4.Text) Then Exit Sub

                plocha = CSng(txtPlocha4.Text)
                ' A typed area goes through the same equivalent-diameter step as the rectangle.
                ' Entering 100 here gives the same 7.6 as a 10 by 10 rectangle.
                prumer = 2 * Math.Sqrt((plocha / 3.1416))
                vysledek = (puda / (9.87 * prumer)) * (Math.Log((6.283 * prumer) / 0.015))
                lblVysledek4.Text = Format(vysledek, "0.0")
            End If

        Catch
            ' Invalid or overflowing input, caught here, leaves the result label empty.
            lblVysledek4.Text = ""
        End Try
    End Sub
#End Region

End Class
