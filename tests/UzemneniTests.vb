''' <summary>
''' Tests the Uzemneni form: grid, radial strips, rods, combined earths and perimeter earth, each
''' with its own boxes and result label. Boxes are typed through Pis so KeyUp recomputes. Results
''' show one decimal with a comma, and non-numeric input leaves the label empty.
''' </summary>
Public Class UzemneniTests

    Private Function Okno() As Uzemneni
        Dim f As New Uzemneni()
        f.Show()
        Return f
    End Function

    <Fact>
    Sub Mriz_podle_stran_a_podle_plochy()
        Dim f = Okno()
        Pis(f.txtPuda, "100")
        Pis(f.txtMrizA, "10")
        Pis(f.txtMrizB, "10")
        ' (100 / 4) = 25 and √(π / 100) = 0,1772, so 25 × 0,1772 = 4,43, shown as 4,4.
        Assert.Equal("4,4", f.lblVysledek2.Text) '(100 / 4) × √(π / 100)
        f.RBplocha.Checked = True
        Pis(f.txtPlocha2, "400")
        ' With area mode on, 400 m² gives 25 × √(π / 400) = 2,2.
        Assert.Equal("2,2", f.lblVysledek2.Text)
        f.Close()
    End Sub

    <Fact>
    Sub Paprsky_nejvyse_ctyri()
        Dim f = Okno()
        Pis(f.txtPuda2, "100")
        Pis(f.txtDelka, "10")
        Pis(f.cmbPocetPaprsku, "1")
        Assert.Equal("22,9", f.lblVysledek3.Text) '(100 / 10π) × ln(20 / 0,015)
        Pis(f.cmbPocetPaprsku, "6")
        ' Six rays are cut to four, and the box itself is rewritten to 4.
        Assert.Equal("4", f.cmbPocetPaprsku.Text)
        ' 22,9 / 4 = 5,72, and divided by 0,836 this gives 6,85, shown as 6,8.
        Assert.Equal("6,8", f.lblVysledek3.Text) '22,9 / 4 / 0,836
        f.Close()
    End Sub

    <Fact>
    Sub Tyce()
        Dim f = Okno()
        Pis(f.txtPuda3, "100")
        Pis(f.txtDelka3, "2")
        Pis(f.txtPocet3, "2")
        ' 100 / 4π = 7,96 and ln 400 = 5,99, so 47,7 / 2 = 23,8.
        Assert.Equal("23,8", f.lblVysledekTyce.Text) '(100 / 4π) × ln(400) / 2
        f.Close()
    End Sub

    <Fact>
    Sub Spolecny_prazdne_se_preskakuji()
        Dim f = Okno()
        ' Set without Pis, so no KeyUp fires until the second box is typed.
        f.txtPrvniZemnic.Text = "10"
        Pis(f.txtDruhyZemnic, "10") '10 ∥ 10 × 1,2; boxes 3 and 4 stay empty
        ' 10 ∥ 10 = 5, and 5 × 1,2 = 6,0.
        Assert.Equal("6,0", f.lblVysledekSpolecny.Text)
        f.Close()
    End Sub

    <Fact>
    Sub Obvodovy_podle_stran_plochy_a_prumeru()
        Dim f = Okno()
        Pis(f.txtPuda4, "100")
        Pis(f.txtA4, "10")
        Pis(f.txtB4, "10")
        Assert.Equal("7,6", f.lblVysledek4.Text)
        f.RBplocha4.Checked = True
        Pis(f.txtPlocha4, "100")
        ' An area of 100 m² gives the same 7,6 as sides of 10 × 10.
        Assert.Equal("7,6", f.lblVysledek4.Text)
        f.RBkruh.Checked = True
        Pis(f.txtPrumer, "20")
        ' A 20 m diameter has a 62,83 m circumference; 197,4 is π times that and 125,66 is twice
        ' it.
        Assert.Equal("4,6", f.lblVysledek4.Text) '(100 / 197,4) × ln(125,66 / 0,015)
        f.Close()
    End Sub

    <Fact>
    Sub Necislo_nechava_vysledek_prazdny()
        Dim f = Okno()
        Pis(f.txtPuda, "100")
        Pis(f.txtMrizA, "10")
        Pis(f.txtMrizB, "x")
        Assert.Equal("", f.lblVysledek2.Text)
        f.Close()
    End Sub

End Class
