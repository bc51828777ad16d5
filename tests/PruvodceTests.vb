Public Class PruvodceTests

    ' Steps 1 to 3 as a user takes them: 7,5 kW at cos φ 0,85, then frmJK2 with Cu 2,5 mm2 and an
    ' installation breaker (In = 16 A), closed with its own button once the bar has run.
    Private Function PoKroku3() As Pruvodce
        Dim f As New Pruvodce()
        f.Show()
        Pis(f.txtP, "7,5")
        Odpovez(Sub(d)
                    Dim jk = DirectCast(d, frmJK2)
                    jk.cmbPR.SelectedIndex = 1
                    Vyvolej(jk.TimVyp, "OnTick", EventArgs.Empty)
                    jk.cmdIJIT.PerformClick()
                    While jk.TimBar.Enabled
                        Vyvolej(jk.TimBar, "OnTick", EventArgs.Empty)
                    End While
                    jk.Button1.PerformClick()
                End Sub)
        f.btnJK.PerformClick()
        Return f
    End Function

    <Fact>
    Sub Vykon_a_cosfi_daji_proud()
        Dim f As New Pruvodce()
        f.Show()
        Pis(f.txtP, "7,5")
        Assert.Equal("12,74", f.lblI.Text)
        Assert.True(f.btnJK.Enabled)
        f.Close()
    End Sub

    <Fact>
    Sub Necislo_ve_vykonu_nechava_krok_2_zavreny()
        Dim f As New Pruvodce()
        f.Show()
        Pis(f.txtP, "abc")
        Assert.False(f.txtCosFi.Enabled)
        Assert.False(f.btnJK.Enabled)
        f.Close()
    End Sub

    <Fact>
    Sub Pruvodce_dojde_k_HOTOVO_a_souhrnu_ve_schrance()
        Dim f = PoKroku3()
        Assert.Equal("Cu 2,5", f.lblKabel.Text)
        Assert.EndsWith("In = 16 A", f.lblPrvekObec.Text)

        f.cmbKabel.SelectedIndex = 1 'CYKY 4 x 2,5
        Pis(f.txtM, "30")
        Pis(f.txtZs0, "0,2")
        Assert.Equal("0,736", f.lblZs.Text) '17,87 Ω/km × 0,03 km + 0,2 Ω
        Assert.Equal("1,3", f.lblUbytek.Text)
        Vyvolej(f.cmbCas, "OnGotFocus", EventArgs.Empty)
        Assert.True(f.picVyber.Visible)

        ' Krok7 reads the device files from Data\Prvky beside the running exe, which here is the
        ' test host: the build's copy is put there for this test.
        Dim data = IO.Path.Combine(Application.StartupPath, "Data")
        Dim novy = Not IO.Directory.Exists(data)
        If novy Then FileIO.FileSystem.CopyDirectory(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data"), data)
        Dim prvky = IO.Path.Combine(data, "Prvky")
        Dim vyber = Sub(jmeno As String)
                        Odpovez(Sub(d)
                                    Ovladace(d).OfType(Of ComboBox).First(Function(c) f.OpenFileDialog.FileName.EndsWith(c.Text)).Text = jmeno
                                    Ovladace(d).OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
                                End Sub)
                        f.picVyber.PerformClick()
                    End Sub
        Try
            Clipboard.Clear()
            vyber("Instalační jistič B 16 A")
            Assert.Equal("Instalační jistič B 16 A", f.lblPrvek.Text)
            Assert.Equal("2,300", f.lblZs1.Text) '230 V / 80 A × 0,8
            Assert.True(f.picHOTOVO.Visible)
            Dim souhrn = Clipboard.GetText()
            Assert.StartsWith("Připojení motoru 3 x 400 V", souhrn)
            Assert.Contains("Jisticí prvek konkrétně: Instalační jistič B 16 A", souhrn)
            Assert.Contains("Konkrétně: 1 x CYKY 4 x 2,5     délka: 30 m", souhrn)
            Assert.Contains("Zs: 0,736 Ω", souhrn)

            ' A file that ends before its mode line still gives Zs max with the 0,8 factor; one
            ' whose current is no number leaves Zs max empty and the cable's Zs as it was.
            Dim pojistka = IO.File.ReadAllLines(IO.Path.Combine(prvky, "Pojistka gG 20 A"))
            IO.File.WriteAllLines(IO.Path.Combine(prvky, "Bez rezimu 20 A"), pojistka.Take(12))
            vyber("Bez rezimu 20 A")
            Assert.Equal("1,533", f.lblZs1.Text) '230 V / 120 A × 0,8
            IO.File.WriteAllLines(IO.Path.Combine(prvky, "Chybny 20 A"), pojistka.Take(4).Concat({"neuvedeno"}))
            vyber("Chybny 20 A")
            Assert.Equal("", f.lblZs1.Text)
            Assert.Equal("0,736", f.lblZs.Text)
        Finally
            If novy Then IO.Directory.Delete(data, True) Else Array.ForEach({"Bez rezimu 20 A", "Chybny 20 A"}, Sub(n) IO.File.Delete(IO.Path.Combine(prvky, n)))
        End Try
        f.Close()
    End Sub

    <Fact>
    Sub Mensi_kabel_nez_pro_prvek_ukaze_picPozor2()
        Dim f = PoKroku3()
        f.cmbKabel.SelectedIndex = 0 'CYKY 4 x 1,5 against Cu 2,5
        Pis(f.txtM, "30")
        Assert.True(f.picPozor2.Visible)
        Assert.False(f.txtZs0.Visible)
        f.Close()
    End Sub

End Class
