''' <summary>
''' Tests the NavrhJimace form's two pages. On the first, the protective angle, radius and point
''' distances are computed for a rod height. On the second, a slope comes from a and b, and a
''' distance L comes from a height and a slope. Each test opens a fresh shown form, fills its boxes
''' and starts the calculation by ticking TimVyp or clicking a button. It then compares label text
''' written with decimal commas.
''' </summary>
Public Class NavrhJimaceTests

    Private Function Okno() As NavrhJimace
        Dim f As New NavrhJimace()
        f.Show()
        Return f
    End Function

    <Fact>
    Sub Ochranny_uhel_polomer_a_body_x_y_z()
        Dim f = Okno()
        f.txtH12.Text = "10"
        f.txtX21.Text = "2"
        f.txtY22.Text = "2"
        f.txtZ23.Text = "7"
        ' Invoking OnTick by reflection runs the timer's handler at once, so the labels are
        ' already filled when the asserts read them.
        Vyvolej(f.TimVyp, "OnTick", EventArgs.Empty)
        Assert.Equal("46", f.lblAlfa2.Text) 'class I, 10 m
        Assert.Equal("10,36", f.lblR2.Text)
        ' Each triple holds the labels for the point given by txtX21 (its y, z and w), then for
        ' txtY22 and for txtZ23; all show two decimals.
        Assert.Equal({"1,93", "8,07", "8,36"}, {f.lblY21.Text, f.lblZ21.Text, f.lblW21.Text})
        Assert.Equal({"2,07", "8,00", "8,29"}, {f.lblX22.Text, f.lblZ22.Text, f.lblW22.Text})
        Assert.Equal({"3,00", "3,11", "7,25"}, {f.lblY23.Text, f.lblX23.Text, f.lblW23.Text})
        f.Close()
    End Sub

    <Fact>
    Sub Vyska_nad_mez_tridy_nechava_vysledky_prazdne()
        Dim f = Okno()
        f.cmbTrida2.Text = "Třída LPS II"
        f.txtH12.Text = "31"
        Vyvolej(f.TimVyp, "OnTick", EventArgs.Empty)
        ' With class II and a height of 31, both the angle and the radius stay empty rather than
        ' showing a value.
        Assert.Equal("", f.lblAlfa2.Text)
        Assert.Equal("", f.lblR2.Text)
        f.Close()
    End Sub

    <Fact>
    Sub Sklon_z_a_a_b()
        Dim f = Okno()
        f.TabControl1.SelectedTab = f.TabPage2
        f.txtA.Text = "3"
        f.txtB.Text = "4"
        f.cmdVypoctiSklon.PerformClick()
        ' 3 and 4 give 37, which agrees with the arctangent of 3/4 (36,87°) rounded to whole
        ' degrees.
        Assert.Equal("37", f.lblSklon.Text)
        f.Close()
    End Sub

    <Fact>
    Sub Vzdalenost_valiva_koule()
        Dim f = Okno()
        f.TabControl1.SelectedTab = f.TabPage2
        f.txtH.Text = "5"
        f.txtSklon.Text = "30"
        f.cmdVypoctiTecnu.PerformClick()
        Assert.Equal("9,9", f.lblL.Text) 'class I: x = 6,2 × 2 for L = 4,33, less rp = 2,5
        ' The same window is reused, so the second click must overwrite the first result.
        f.txtH.Text = "14,2"
        f.txtSklon.Text = "0"
        f.cmdVypoctiTecnu.PerformClick()
        Assert.Equal("18,8", f.lblL.Text) 'L = 14,2 is below 7,2 × 2, so x = 9,4 × 2
        f.Close()
    End Sub

End Class
