''' <summary>
''' Tests the UzemneniTS form's two earthing estimates: a kiosk station on a rectangular base with a
''' perimeter earth, and a pole station with up to three rings. Both can add rays. Values are typed
''' through Pis, so each KeyUp recomputes the result label. The whole summary on the clipboard is
''' rewritten after each entry, from the soil resistivity down to the estimated total.
''' </summary>
Public Class UzemneniTSTests

    <Fact>
    Sub Kiosek_bez_paprsku_a_s_nimi_se_souhrnem()
        Dim f As New UzemneniTS()
        f.Show()
        Pis(f.txtPuda, "100")
        Pis(f.txtA, "4")
        Pis(f.txtB, "2,5")
        Pis(f.txtC, "5")
        Pis(f.txtD, "3")
        Assert.Equal("10,3", f.lblVysledek1.Text)
        Assert.Equal("Uzemnění TS - kiosek:" & vbCrLf & "Rezistivita půdy: 100 Ωm" & vbCrLf & "Základ - rozměr A: 4 m" & vbCrLf &
                     "Základ - rozměr B: 2,5 m" & vbCrLf & "Obvodový zemnič - rozměr C: 5 m" & vbCrLf &
                     "Obvodový zemnič - rozměr D: 3 m" & vbCrLf & "CELKOVÝ ODPORU UZEMNĚNÍ - odhad: 10,3 Ω", Clipboard.GetText())
        ' Adding rays lowers the kiosk estimate from 10,3 to 6,0, and the summary gains the ray
        ' count and length just before the total.
        Pis(f.txtDelka, "10")
        ' The ray-count combo box is typed into like a text box, so its KeyUp recomputes as well.
        Pis(f.cmbPocetPaprsku, "2")
        Assert.Equal("6,0", f.lblVysledek1.Text)
        Assert.Contains("Počet paprsků: 2 ks" & vbCrLf & "Délka jednoho paprsku: 10 m" & vbCrLf & "CELKOVÝ ODPORU UZEMNĚNÍ - odhad: 6,0 Ω", Clipboard.GetText())
        f.Close()
    End Sub

    <Fact>
    Sub Sloupova_dva_a_tri_kruhy_s_paprsky_se_souhrnem()
        Dim f As New UzemneniTS()
        f.Show()
        Pis(f.txtPuda2, "100")
        Pis(f.txtA2, "5")
        Pis(f.txtB2, "8")
        ' Two rings alone already give a result; the summary has no third-ring or ray lines.
        Assert.Equal("8,8", f.lblVysledek2.Text)
        Assert.Equal("Uzemnění TS - sloupová:" & vbCrLf & "Rezistivita půdy: 100 Ωm" & vbCrLf & "První kruh - průměr A: 5 m" & vbCrLf &
                     "Druhý kruh - průměr B: 8 m" & vbCrLf & "CELKOVÝ ODPORU UZEMNĚNÍ - odhad: 8,8 Ω", Clipboard.GetText())
        Pis(f.txtC2, "10")
        ' A third ring of 10 m lowers 8,8 to 6,1.
        Assert.Equal("6,1", f.lblVysledek2.Text)
        Pis(f.txtDelka2, "10")
        Pis(f.cmbPocetPaprsku2, "1")
        ' One 10 m ray on top of the three rings lowers 6,1 to 5,4.
        Assert.Equal("5,4", f.lblVysledek2.Text)
        ' The summary lists the rings in order, then the rays, then the total.
        Assert.Equal("Uzemnění TS - sloupová:" & vbCrLf & "Rezistivita půdy: 100 Ωm" & vbCrLf & "První kruh - průměr A: 5 m" & vbCrLf &
                     "Druhý kruh - průměr B: 8 m" & vbCrLf & "Třetí kruh - průměr C: 10 m" & vbCrLf & "Počet paprsků: 1 ks" & vbCrLf &
                     "Délka jednoho paprsku: 10 m" & vbCrLf & "CELKOVÝ ODPORU UZEMNĚNÍ - odhad: 5,4 Ω", Clipboard.GetText())
        f.Close()
    End Sub

End Class
