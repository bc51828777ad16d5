' When the form closes, it copies the user's cable and protective-device choices into the shared
' pub-prefixed variables that the rest of the program reads. The close button and any other way of
' closing the form trigger this. Input to the conductor-count combo is controlled so that typed
' keys reset it to fixed values, while a list selection calls Vypocti.
Partial Public Class frmJK2
    Inherits System.Windows.Forms.Form

    Private Sub frmJK2_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Only the exact text "měď" gives the "Cu " prefix, and any other material gives "Al ".
        ' For example, "měď" with cross-section "2,5" gives "Cu 2,5".
        If cmbMat.Text = "měď" Then pubJKkabelSmall = "Cu " & cmbPR.Text Else pubJKkabelSmall = "Al " & cmbPR.Text
        ' A hidden current label counts as no result, so pubJKin is cleared rather than holding
        ' stale text.
        If lblIn.Visible = True Then pubJKin = lblIn.Text Else pubJKin = ""

        Dim m As String = ""
        ' The selected device button is the one coloured yellow. The checks run in order, so if
        ' several are yellow the last match wins, and if none is yellow m stays empty.
        If cmdIJIT.BackColor = Color.Yellow Then m = "Instalační jistič"
        If cmdIJITM.BackColor = Color.Yellow Then m = "Motorový spouštěč"
        If cmdJ21U.BackColor = Color.Yellow Then m = "Výkonový jistič"
        If cmdgG.BackColor = Color.Yellow Then m = "Pojistka gG"
        If cmdgF.BackColor = Color.Yellow Then m = "Pojistka gF"
        If cmdgF1.BackColor = Color.Yellow Then m = "Pojistka gF1"
        If cmdE2733.BackColor = Color.Yellow Then m = "Pojistka E27, E33"
        pubJKprvek = m

        Dim Ch As String = ""
        Dim t As String = ""

        ' If the arrangement text matches none of these codes, t stays empty and the arrangement
        ' line shows the bare code.
        If cmbUSP.Text = "1" Then t = " (svazek ve vzduchu, na povrchu, zapuštěný nebo uzavřený)"
        If cmbUSP.Text = "2" Then t = " (jednoduchá vrstva na stěně, podlaze nebo na neperforované lávce - kabely seskupené těsně u sebe)"
        If cmbUSP.Text = "3" Then t = " (jednoduchá vrstva upevněná přímo pod dřevěným stropem - kabely seskupené těsně u sebe)"
        If cmbUSP.Text = "4" Then t = " (jednoduchá vrstva na perforované vodorovné nebo svislé lávce - kabely seskupené těsně u sebe)"
        If cmbUSP.Text = "5" Then t = " (jednoduchá vrstva na kabelových žebřících nebo distančních příchytkách - kabely seskupené těsně u sebe)"
        If cmbUSP.Text = "2 - V" Then t = " (jednoduchá vrstva na stěně, podlaze nebo na neperforované lávce - kabely seskupené volně)"
        If cmbUSP.Text = "3 - V" Then t = " (jednoduchá vrstva upevněná přímo pod dřevěným stropem - kabely seskupené volně)"
        If cmbUSP.Text = "4 - V" Then t = " (jednoduchá vrstva na perforované vodorovné nebo svislé lávce - kabely seskupené volně)"
        If cmbUSP.Text = "5 - V" Then t = " (jednoduchá vrstva na kabelových žebřících nebo distančních příchytkách - kabely seskupené volně)"
        Dim Kab As String

        Ch = m & "          " & lblIn.Text & "         " & lblPIn.Text
        ' This is blanked for the same hidden-label case as pubJKin, so the device line disappears
        ' from the summary.
        If lblIn.Visible = False Then Ch = ""

        Dim ModPor As String

        ' The soil thermal-resistivity line is added only while its combo is enabled.
        If cmbModpor.Enabled = True Then
            ModPor = vbCrLf & "Měrný tepelný odpor půdy: " & cmbModpor.Text & " K.m/W"
        Else
            ModPor = ""
        End If

        Kab = "Uložení: " & cmbUloz.Text & ModPor & vbCrLf & "Materiál jader: " & cmbMat.Text & vbCrLf & _
    "Izolace pláště: " & cmbIz.Text & vbCrLf & "Počet zatížených vodičů: " & cmbPZV.Text & vbCrLf & _
    "Průřez vodičů: " & cmbPR.Text & " mm2" & vbCrLf & "Teplota okolí: " & cmbTO.Text & " °C" & vbCrLf & "Uspořádání: " & _
    cmbUSP.Text & t & vbCrLf & "Počet seskupených kabelů: " & cmbPoč.Text & vbCrLf & vbCrLf & _
    "Dovolený proud: " & lblIz.Text & " A" & vbCrLf & vbCrLf & Ch & vbCrLf & Kab

        pubJKkabel = Kab

    End Sub

    Private Sub Button1_Click(sender As Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any key released in the combo overwrites what was typed, so the only free choice is through
    ''' list selection.
    ''' </summary>
    Private Sub cmbPZV_KeyUp1(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cmbPZV.KeyUp
        cmbPZV.Text = "3"
        txtPZV.Text = "2"

    End Sub

    Private Sub cmbPZV_SelectedIndexChanged_1(sender As System.Object, e As System.EventArgs) Handles cmbPZV.SelectedIndexChanged
        ' The integer 2 is converted implicitly to the text "2" before Vypocti is called.
        txtPZV.Text = 2
        Call Vypocti()
    End Sub

End Class
