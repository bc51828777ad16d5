''' <summary>
''' Tests Form1, which sums forces given per row as an angle in degrees and a magnitude in kN. It
''' shows the resultant's angle and magnitude and puts a text summary on the clipboard. Clicking the
''' picture copies it as an image, and the window's position is kept in the settings under
''' ScitaniVektoru/Edit.
''' </summary>
Public Class ScitaniVektoruTests

    Private Function Okno() As Form1
        Dim f As New Form1()
        f.Show()
        Return f
    End Function

    <Fact>
    Sub Soucet_dava_uhel_velikost_a_souhrn_ve_schrance()
        Dim f = Okno()
        f.Text1.Text = "A" : f.Uhel1.Text = "30" : f.kN1.Text = "10"
        f.Text2.Text = "B" : f.Uhel2.Text = "120" : f.kN2.Text = "5,5"
        f.cmdVyp.PerformClick()
        ' 30° and 120° are perpendicular, so the magnitude is √(10² + 5,5²) = 11,41 and the angle
        ' is 30° + atan(5,5/10) = 58,8°, shown as 59°.
        Assert.Equal("59°", f.lblUhel.Text)
        Assert.Equal("11,41 kN", f.lblKN.Text.Trim())
        ' The total line reuses the label text untrimmed, so it holds whatever padding lblKN
        ' carries.
        Assert.Equal("A: úhel 30° / 10 kN" & vbCrLf & "B: úhel 120° / 5,5 kN" & vbCrLf & "C E L K E M: 59° / " & f.lblKN.Text,
                     Clipboard.GetText())
        f.Close()
    End Sub

    <Fact>
    Sub Radek_s_prazdnym_nebo_necislem_do_souctu_nevstupuje()
        Dim f = Okno()
        f.Uhel1.Text = "90" : f.kN1.Text = "10"
        f.Uhel2.Text = "" : f.kN2.Text = "7"
        f.Uhel3.Text = "abc" : f.kN3.Text = "5"
        f.cmdVyp.PerformClick()
        ' Row 2 has an empty angle and row 3 has "abc", so both drop out and only 90° / 10 kN
        ' remains.
        Assert.Equal("90°", f.lblUhel.Text)
        Assert.Equal("10 kN", f.lblKN.Text.Trim())
        f.Close()
    End Sub

    <Fact>
    Sub Obrazek_jde_do_schranky()
        Dim f = Okno()
        Clipboard.Clear()
        Vyvolej(f.PicBox, "OnClick", EventArgs.Empty)
        Assert.True(Clipboard.ContainsImage())
        Assert.True(f.lblCOPY.Visible)
        f.Close()
    End Sub

    <Fact>
    Sub Poloha_okna_se_ulozi_a_obnovi()
        Dim f = Okno()
        f.Left = 123 : f.Top = 77
        f.Close()
        ' Closing stores Left, and a new window opened afterwards reads Left and Top back.
        Assert.Equal("123", GetSetting("ScitaniVektoru", "Edit", "Left", ""))
        Dim g = Okno()
        Assert.Equal(123, g.Left)
        Assert.Equal(77, g.Top)
        g.Close()
    End Sub

End Class
