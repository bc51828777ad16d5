''' <summary>
''' Tests the frmJK2 cable-and-protection form and the module routines it works through. The form
''' tests pick combo items and tick TimVyp directly, then read Iz and the In or Ir labels, and after
''' closing they read the pubJK globals. The routine tests set shared pub globals, call a routine
''' and read its output global. Because this state is shared, the tests must not run in parallel.
''' </summary>
Public Class frmJK2Tests

    Private Function Okno() As frmJK2
        Dim f As New frmJK2()
        f.Show()
        Return f
    End Function

    ' Vypocti leaves the calculation to TimVyp's next tick.
    Private Sub Vyber(f As frmJK2, combo As ComboBox, index As Integer)
        combo.SelectedIndex = index
        Vyvolej(f.TimVyp, "OnTick", EventArgs.Empty)
    End Sub

    <Fact>
    Sub Vychozi_volba_dava_Iz_13_a_tlacitka_prvku_In_nebo_Ir()
        Dim f = Okno()
        Vyber(f, f.cmbUloz, 0)
        ' Picking 0 first makes index 1 a real change, so SelectedIndexChanged fires for it.
        Vyber(f, f.cmbUloz, 1) 'A2, měď, PVC, 3, 1,5 mm2, 30 °C, 1, 1
        Assert.Equal("13", f.lblIz.Text)
        f.cmdgG.PerformClick()
        Assert.Equal("In = 10 A", f.lblIn.Text) '13 × 0,906 × 0,93 = 11,0 → 10
        ' The bracketed label keeps the unrounded current before the series value is chosen.
        Assert.Equal("(11,0 A)", f.lblPIn.Text)
        f.cmdIJIT.PerformClick()
        Assert.Equal("In = 13 A", f.lblIn.Text)
        f.cmdIJITM.PerformClick()
        ' Ir is shown with one decimal.
        Assert.Equal("Ir = 13,0 A", f.lblIn.Text) '15,7 capped at Iz
        f.Close()
    End Sub

    <Theory>
    <InlineData(0, 4, -1, -1, -1, "42")> 'A1, 10 mm2: 10,4 × 10^0,605
    <InlineData(2, 0, -1, -1, -1, "15")> 'B1: 11,84 × 1,5^0,628
    <InlineData(4, 0, 1, 2, -1, "14")> 'C, arrangement 2, 3 circuits: 17,39 × 0,79
    <InlineData(5, 0, -1, -1, 3, "20")> 'D, 25 °C in ground, soil 1 K.m/W: 18,25 × 0,95 × 1,18
    <InlineData(6, 0, -1, -1, -1, "18")> 'E: table value
    Sub Kazda_metoda_ulozeni(uloz As Integer, prurez As Integer, usp As Integer, pocet As Integer, teplota As Integer, iz As String)
        Dim f = Okno()
        Vyber(f, f.cmbUloz, uloz)
        Vyber(f, f.cmbPR, prurez)
        ' A negative value in the InlineData skips that combo, leaving its default choice.
        If usp >= 0 Then Vyber(f, f.cmbUSP, usp)
        If pocet >= 0 Then Vyber(f, f.cmbPoč, pocet)
        If teplota >= 0 Then
            Vyber(f, f.cmbTO, teplota)
            ' A ground temperature is always paired with cmbModpor set to its second item.
            Vyber(f, f.cmbModpor, 1)
        End If
        Assert.Equal(iz, f.lblIz.Text)
        f.Close()
    End Sub

    <Fact>
    Sub Zavreni_po_volbe_prvku_preda_kabel_a_prvek()
        Dim f = Okno()
        f.cmdIJIT.PerformClick()
        ' Ticking TimBar until it disables itself finishes the bar without waiting on its
        ' interval.
        While f.TimBar.Enabled
            Vyvolej(f.TimBar, "OnTick", EventArgs.Empty)
        End While
        f.Button1.PerformClick()
        ' Button1 leaves its results in the pubJK globals, so they can be read after the form is
        ' gone.
        Assert.Equal("In = 13 A", pubJKin)
        Assert.Equal("Cu 1,5", pubJKkabelSmall)
        Assert.Equal("Instalační jistič", pubJKprvek)
        Assert.StartsWith("Uložení: A2" & vbCrLf & "Materiál jader: měď", pubJKkabel)
        ' The cable summary ends with the permitted current, a blank line and the protective
        ' device with its In.
        Assert.Contains("Dovolený proud: 13 A" & vbCrLf & vbCrLf & "Instalační jistič          In = 13 A", pubJKkabel)
    End Sub

    <Fact>
    Sub Usporadani_podle_tabulky_jinak_1()
        pubAA = "2 - V" : pubBB = "3"
        Usporadani()
        ' The combination "2 - V" with 3 circuits is in the table and gives 0,9; 1 with 20 gives
        ' 0,38.
        Assert.Equal(0.9!, pubccc)
        pubAA = "1" : pubBB = "20"
        Usporadani()
        Assert.Equal(0.38!, pubccc)
        pubAA = "1" : pubBB = "5"
        Usporadani()
        ' 1 with 5 is not in the table, so the factor falls back to 1.
        Assert.Equal(1.0!, pubccc)
    End Sub

    <Fact>
    Sub Teplotni_soucinitele_vzduch_a_zem()
        pubaaa = 3 : pubbbb = 10 'G, 55 °C
        TeploVzduch()
        Assert.Equal(0.41!, pubccc)
        pubaaa = 2 : pubbbb = 1 'XLPE, 10 °C in ground
        TeploZem()
        Assert.Equal(1.07!, pubccc)
        pubbbb = 3
        PJPTeplo2()
        ' The precision of 5 absorbs Single rounding; with pubbbb = 0 the result is exactly 0.
        Assert.Equal(-0.05!, pubPJPTeplo, 5)
        PJPTeploG2()
        Assert.Equal(-0.2! / 3, pubPJPTeplo, 5)
        pubbbb = 0
        PJPTeplo2()
        Assert.Equal(0!, pubPJPTeplo)
    End Sub

    <Fact>
    Sub Rady_na_hodnote_a_pod_prvni()
        pubaaa = 16 : RadaPojV() : Assert.Equal(16!, pubPJPInPoRade)
        ' Each Rada routine gives the series value at or below pubaaa, so 34,9 → 32.
        pubaaa = 34.9 : RadaPojV() : Assert.Equal(32!, pubPJPInPoRade)
        ' Below the first series value the result is 0.
        pubaaa = 1.9 : RadaPojV() : Assert.Equal(0!, pubPJPInPoRade)
        ' 35 is itself a value of RadaPojM, so it comes back unchanged.
        pubaaa = 35 : RadaPojM() : Assert.Equal(35!, pubPJPInPoRade)
        pubaaa = 1.6 : RadaIJIT() : Assert.Equal(1.6!, pubPJPInPoRade)
        pubaaa = 0.4 : RadaIJIT() : Assert.Equal(0!, pubPJPInPoRade)
    End Sub

End Class
