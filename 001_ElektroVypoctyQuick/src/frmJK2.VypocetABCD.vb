Option Explicit On
Partial Public Class frmJK2
    Inherits System.Windows.Forms.Form

#Region " VÝPOČET PROUDOVÉ ZATÍŽITELNOSTI"

    ''' <summary>
    ''' Method A: picks h and FI1 from the three-digit key, applies the power law, then multiplies
    ''' by the grouping and air-temperature factors. Whole amperes go to lblIz, and lblIz is left
    ''' empty on any failure.
    ''' </summary>
    Private Sub VypoctiA()

        Try

            Dim Iz As Integer '[A]
            Dim h, FI1 As Single 'parametr pro výpočet IZ - [-]

            'mazání proměnných
            lblIz.Text = ""

            'RIZIKO CHYBY PŘI DÁVÁNÍ COUNT TO FALSE !!!!

            Dim s2 As String

            ' Per the case comments, the key digits are phase count (1 = 3F, 2 = 1F), insulation
            ' (1 = PVC, 2 = XLPE/EPR) and material (1 = Cu, 2 = Al). Each box must hold exactly
            ' one character, or no case matches.
            s2 = txtMat.Text & txtIz.Text & txtPZV.Text 'spojení výstupů z jednotlivých combobox (řetězců)

            ' Only the exact text "A1" selects these coefficients. Every other value, empty
            ' included, uses the tables below, which are split on txtPR.
            If cmbUloz.Text = "A1" Then '-----------------------A1-----------------------------------------

                'doplnění IZ - přepočet na parametr h a definice velikosti parametrů pro výpočet parametru h - funkcí se vrací parametr h
                Select Case s2
                    Case "111" '3F-Cu-PVC-kovový kanál
                        h = 11.2
                        FI1 = 0.6118
                    Case "121" '3F-Cu-XLPE/EPR-kovový kanál
                        h = 14.9
                        FI1 = 0.611
                    Case "112" '3F-AL-PVC-kovový kanál
                        h = 10.4
                        FI1 = 0.605
                    Case "122" '3F-AL-XLPE/EPR-kovový kanál
                        h = 13.34
                        FI1 = 0.611
                    Case "211" '1F-Cu-PVC-kovový kanál
                        h = 8.61
                        FI1 = 0.616
                    Case "221" '1F-Cu-XLPE/EPR-kovový kanál
                        h = 11.6
                        FI1 = 0.615
                    Case "212" '1F-AL-PVC-kovový kanál
                        h = 7.94
                        FI1 = 0.612
                    Case "222" '1F-AL-XLPE/EPR-kovový kanál
                        h = 10.9
                        FI1 = 0.605
                    Case Else
                        MsgBox("Došlo k neočekávané chybě.", MsgBoxStyle.Exclamation And MsgBoxStyle.Critical, "Chyba")
                        Exit Sub
                End Select

            Else '----------------------ŽLÁB APOD. A2-D

                '-----------------pro PR do 0,95x pr, kde pr = 12.5mm------------------
                If txtPR.Text * 1 < 12.5 Then '→ 0,95*pr = 11.875

                    'doplnění IZ - přepočet na parametr h a definice velikosti parametrů pro výpočet parametru h - funkcí se vrací parametr h
                    Select Case s2
                        ' This table is used for txtPR below 12.5, and exactly 12.5 goes to the
                        ' second table. The table is chosen by txtPR while the power law reads
                        ' cmbPR, so both must describe the same conductor.
                        Case "111" '3F-Cu-PVC-kovový kanál
                            h = 10.8
                            FI1 = 0.6015
                        Case "121" '3F-Cu-XLPE/EPR-kovový kanál
                            h = 14.46 '14,84x0,975
                            FI1 = 0.598
                        Case "112" '3F-AL-PVC-kovový kanál
                            h = 10.1
                            FI1 = 0.592
                        Case "122" '3F-AL-XLPE/EPR-kovový kanál
                            h = 12.95
                            FI1 = 0.598
                        Case "211" '1F-Cu-PVC-kovový kanál
                            h = 8.361
                            FI1 = 0.6025
                        Case "221" '1F-Cu-XLPE/EPR-kovový kanál
                            h = 11.26
                            FI1 = 0.602
                        Case "212" '1F-AL-PVC-kovový kanál
                            h = 7.712
                            FI1 = 0.5984
                        Case "222" '1F-AL-XLPE/EPR-kovový kanál
                            h = 10.58
                            FI1 = 0.592
                        Case Else
                            MsgBox("Došlo k neočekávané chybě.", MsgBoxStyle.Exclamation And MsgBoxStyle.Critical, "Chyba")
                            Exit Sub
                    End Select

                Else '------------------pro PR nad 0,95x pr, kde pr = 12.5mm------------

                    'doplnění IZ - přepočet na parametr h a definice velikosti parametrů pro výpočet parametru h - funkcí se vrací parametr h
                    Select Case s2
                        ' Used for txtPR of 12.5 and above.
                        Case "111" '3F-Cu-PVC-kovový kanál
                            h = 10.19
                            FI1 = 0.6118
                        Case "121" '3F-Cu-XLPE/EPR-kovový kanál
                            h = 13.56
                            FI1 = 0.611
                        Case "112" '3F-AL-PVC-kovový kanál
                            h = 9.462
                            FI1 = 0.605
                        Case "122" '3F-AL-XLPE/EPR-kovový kanál
                            h = 12.14
                            FI1 = 0.611
                        Case "211" '1F-Cu-PVC-kovový kanál
                            h = 7.84
                            FI1 = 0.616
                        Case "221" '1F-Cu-XLPE/EPR-kovový kanál
                            h = 10.56
                            FI1 = 0.615
                        Case "212" '1F-AL-PVC-kovový kanál
                            h = 7.225
                            FI1 = 0.612
                        Case "222" '1F-AL-XLPE/EPR-kovový kanál
                            h = 9.92
                            FI1 = 0.605
                        Case Else
                            MsgBox("Došlo k neočekávané chybě.", MsgBoxStyle.Exclamation And MsgBoxStyle.Critical, "Chyba")
                            Exit Sub
                    End Select

                End If

            End If

            'přepočet na A pro poloměr vodiče
            Dim IZA As Single

            ' Power-law fit: IZA = h · PR^FI1. Example: key "111" under A1 with cmbPR = 10 gives
            ' 10^0.6118 ≈ 4.09, so IZA ≈ 11.2 · 4.09 ≈ 45.8 A. Multiplying by 1 converts the text
            ' with the current culture, and non-numeric text raises into Catch.
            IZA = h * (1 * cmbPR.Text) ^ FI1 '[A]

            'správně PR jsou v XLS buňce, ale pro výpočet k jsou v mm,tudíž výpočet je v mm...

            'globální přiřazování hodnot partu frmUkaz
            pubAA = cmbUSP.Text
            pubBB = cmbPoč.Text

            'volání sub Usporadani (úpravy) - parametr CCC
            Call Usporadani()

            'načtení výsledku upravy
            Dim cc_uprava As Single
            ' Usporadani hands back its result in pubccc, which TeploVzduch also uses, so it is
            ' copied out before the next call. pubAA and pubBB must already be set.
            cc_uprava = pubccc


            'doplnění IZ - přepočet na parametr h - funkcí se vrací parametr c
            'definice hodnot integer pro doplnění tabulky výpočet c

            pubaaa = txtIz.Text
            ' pubaaa gets the same insulation code that forms the middle key digit. Both values
            ' must be set before TeploVzduch is called.
            pubbbb = txtTO.Text
            'volání sub Teplo (výpočet C) - parametr CCC
            Call TeploVzduch()

            'načtení výsledku upravy
            Dim cc_vzduch As Single
            cc_vzduch = pubccc

            'součin parametrů c
            Dim c_soucin As Single
            c_soucin = cc_vzduch * cc_uprava

            ' Assigning a Single to an Integer rounds to the nearest ampere, with ties going to
            ' even. Example: 45.8 × a combined factor of 0.8 = 36.64, which gives 37. A result
            ' beyond the Integer range raises into Catch.
            Iz = IZA * c_soucin

            'export do textboxu
            lblIz.Text = Iz

        Catch
            ' lblIz was cleared above, so any failure after that point leaves it empty.
            MsgBox("Došlo k neočekávané chybě č. " & Err.Number, MsgBoxStyle.Exclamation And MsgBoxStyle.Critical, "Chyba")
        End Try

    End Sub

    ''' <summary>
    ''' Method B: B1 or B2 coefficients, then the same power law and factors as method A.
    ''' </summary>
    Private Sub VypoctiB()

        Try

            Dim Iz As Integer '[A]
            Dim h, FI1 As Single 'parametr pro výpočet IZ - [-]

            'mazání proměnných
            lblIz.Text = ""

            'RIZIKO CHYBY PŘI DÁVÁNÍ COUNT TO FALSE !!!!

            Dim s2 As String

            s2 = txtMat.Text & txtIz.Text & txtPZV.Text 'spojení výstupů z jednotlivých combobox (řetězců)

            ' Any cmbUloz other than "B1" gets the B2 coefficients.
            If cmbUloz.Text = "B1" Then '-------------------------------------Uloz B1

                'doplnění IZ - přepočet na parametr h a definice velikosti parametrů pro výpočet parametru h - funkcí se vrací parametr h
                Select Case s2
                    Case "111" '3F-Cu-PVC-kovový kanál
                        h = 13.5
                        FI1 = 0.625
                    Case "121" '3F-Cu-XLPE/EPR-kovový kanál
                        h = 17.76
                        FI1 = 0.625
                    Case "112" '3F-AL-PVC-kovový kanál
                        h = 11.84
                        FI1 = 0.628
                    Case "122" '3F-AL-XLPE/EPR-kovový kanál
                        h = 15.62
                        FI1 = 0.6252
                    Case "211" '1F-Cu-PVC-kovový kanál
                        h = 10.51
                        FI1 = 0.6254
                    Case "221" '1F-Cu-XLPE/EPR-kovový kanál
                        h = 13.95
                        FI1 = 0.627
                    Case "212" '1F-AL-PVC-kovový kanál
                        h = 9.265
                        FI1 = 0.627
                    Case "222" '1F-AL-XLPE/EPR-kovový kanál
                        h = 12.3
                        FI1 = 0.63
                    Case Else
                        MsgBox("Došlo k neočekávané chybě.", MsgBoxStyle.Exclamation And MsgBoxStyle.Critical, "Chyba")
                        Exit Sub
                End Select

            Else '------------------------------------------------------------Uloz B2

                'doplnění IZ - přepočet na parametr h a definice velikosti parametrů pro výpočet parametru h - funkcí se vrací parametr h
                Select Case s2
                    Case "111" '3F-Cu-PVC-kovový kanál
                        h = 13.1
                        FI1 = 0.6
                    Case "121" '3F-Cu-XLPE/EPR-kovový kanál
                        h = 17.25
                        FI1 = 0.6
                    Case "112" '3F-AL-PVC-kovový kanál
                        h = 11.65
                        FI1 = 0.6005
                    Case "122" '3F-AL-XLPE/EPR-kovový kanál
                        h = 15.17
                        FI1 = 0.6
                    Case "211" '1F-Cu-PVC-kovový kanál
                        h = 10.24
                        FI1 = 0.5994
                    Case "221" '1F-Cu-XLPE/EPR-kovový kanál
                        h = 13.5
                        FI1 = 0.603
                    Case "212" '1F-AL-PVC-kovový kanál
                        h = 9.03
                        FI1 = 0.601
                    Case "222" '1F-AL-XLPE/EPR-kovový kanál
                        h = 11.95
                        FI1 = 0.605
                    Case Else
                        MsgBox("Došlo k neočekávané chybě.", MsgBoxStyle.Exclamation And MsgBoxStyle.Critical, "Chyba")
                        Exit Sub
                End Select

            End If

            'přepočet na A pro poloměr vodiče
            Dim IZA As Single

            IZA = h * (1 * cmbPR.Text) ^ FI1 '[A]

            'správně PR jsou v XLS buňce, ale pro výpočet k jsou v mm,tudíž výpočet je v mm...

            'globální přiřazování hodnot partu frmUkaz
            pubAA = cmbUSP.Text
            pubBB = cmbPoč.Text

            'volání sub Usporadani (úpravy) - parametr CCC
            Call Usporadani()

            'načtení výsledku upravy
            Dim cc_uprava As Single
            cc_uprava = pubccc


            'doplnění IZ - přepočet na parametr h - funkcí se vrací parametr c
            'definice hodnot integer pro doplnění tabulky výpočet c

            pubaaa = txtIz.Text
            pubbbb = txtTO.Text
            'volání sub Teplo (výpočet C) - parametr CCC
            Call TeploVzduch()

            'načtení výsledku upravy
            Dim cc_vzduch As Single
            cc_vzduch = pubccc

            'součin parametrů c
            Dim c_soucin As Single
            c_soucin = cc_vzduch * cc_uprava

            Iz = IZA * c_soucin

            'export do textboxu
            lblIz.Text = Iz

        Catch
            MsgBox("Došlo k neočekávané chybě č. " & Err.Number, MsgBoxStyle.Exclamation And MsgBoxStyle.Critical, "Chyba")
        End Try

    End Sub

    ''' <summary>
    ''' Method C: cmbUloz is not consulted here. The coefficient table depends only on txtPR.
    ''' </summary>
    Private Sub VypoctiC()

        Try

            Dim Iz As Integer '[A]
            Dim h, FI1 As Single 'parametr pro výpočet IZ - [-]

            'mazání proměnných
            lblIz.Text = ""

            'RIZIKO CHYBY PŘI DÁVÁNÍ COUNT TO FALSE !!!!

            Dim s2 As String

            s2 = txtMat.Text & txtIz.Text & txtPZV.Text 'spojení výstupů z jednotlivých combobox (řetězců)


            'kontrola PR, zda je do 0,95 × PR0 = 95% z 6,5mm = 6,175mm
            If txtPR.Text * 1 < 6.5 Then

                'doplnění IZ - přepočet na parametr h a definice velikosti parametrů pro výpočet parametru h - funkcí se vrací parametr h
                Select Case s2
                    ' This table is used for txtPR below 6.5, and 6.5 itself goes to the second
                    ' table. As with A2–D, the branch reads txtPR while the power law reads cmbPR.
                    Case "111" '3F-Cu-PVC-kovový kanál
                        h = 15
                        FI1 = 0.625
                    Case "121" '3F-Cu-XLPE/EPR-kovový kanál
                        h = 18.77
                        FI1 = 0.628
                    Case "112" '3F-AL-PVC-kovový kanál
                        h = 13.5
                        FI1 = 0.625
                    Case "122" '3F-AL-XLPE/EPR-kovový kanál
                        h = 17
                        FI1 = 0.623
                    Case "211" '1F-Cu-PVC-kovový kanál
                        h = 11.6
                        FI1 = 0.625
                    Case "221" '1F-Cu-XLPE/EPR-kovový kanál
                        h = 14.8
                        FI1 = 0.625
                    Case "212" '1F-AL-PVC-kovový kanál
                        h = 10.5
                        FI1 = 0.625
                    Case "222" '1F-AL-XLPE/EPR-kovový kanál
                        h = 13.5
                        FI1 = 0.625
                    Case Else
                        MsgBox("Došlo k neočekávané chybě.", MsgBoxStyle.Exclamation And MsgBoxStyle.Critical, "Chyba")
                        Exit Sub
                End Select

            Else

                'doplnění IZ - přepočet na parametr h a definice velikosti parametrů pro výpočet parametru h - funkcí se vrací parametr h
                Select Case s2
                    Case "111" '3F-Cu-PVC-kovový kanál
                        h = 15
                        FI1 = 0.625
                    Case "121" '3F-Cu-XLPE/EPR-kovový kanál
                        h = 17
                        FI1 = 0.65
                    Case "112" '3F-AL-PVC-kovový kanál
                        h = 12.4
                        FI1 = 0.635
                    Case "122" '3F-AL-XLPE/EPR-kovový kanál
                        h = 15.4
                        FI1 = 0.635
                    Case "211" '1F-Cu-PVC-kovový kanál
                        h = 10.55
                        FI1 = 0.64
                    Case "221" '1F-Cu-XLPE/EPR-kovový kanál
                        h = 12.6
                        FI1 = 0.648
                    Case "212" '1F-AL-PVC-kovový kanál
                        h = 9.536
                        FI1 = 0.6324
                    Case "222" '1F-AL-XLPE/EPR-kovový kanál
                        h = 11.5
                        FI1 = 0.639
                    Case Else
                        MsgBox("Došlo k neočekávané chybě.", MsgBoxStyle.Exclamation And MsgBoxStyle.Critical, "Chyba")
                        Exit Sub
                End Select

            End If

            'přepočet na A pro poloměr vodiče
            Dim IZA As Single

            IZA = h * (1 * cmbPR.Text) ^ FI1 '[A]

            'správně PR jsou v XLS buňce, ale pro výpočet k jsou v mm,tudíž výpočet je v mm...

            'globální přiřazování hodnot partu frmUkaz
            pubAA = cmbUSP.Text
            pubBB = cmbPoč.Text

            'volání sub Usporadani (úpravy) - parametr CCC
            Call Usporadani()

            'načtení výsledku upravy
            Dim cc_uprava As Single
            cc_uprava = pubccc


            'doplnění IZ - přepočet na parametr h - funkcí se vrací parametr c
            'definice hodnot integer pro doplnění tabulky výpočet c

            pubaaa = txtIz.Text
            pubbbb = txtTO.Text
            'volání sub Teplo (výpočet C) - parametr CCC
            Call TeploVzduch()

            'načtení výsledku upravy
            Dim cc_vzduch As Single
            cc_vzduch = pubccc

            'součin parametrů c
            Dim c_soucin As Single
            c_soucin = cc_vzduch * cc_uprava

            Iz = IZA * c_soucin

            'export do textboxu
            lblIz.Text = Iz

        Catch
            MsgBox("Došlo k neočekávané chybě č. " & Err.Number, MsgBoxStyle.Exclamation And MsgBoxStyle.Critical, "Chyba")
        End Try

    End Sub

    ''' <summary>
    ''' Method D (in ground): one coefficient table, a count limit of six, the ground-temperature
    ''' factor from TeploZem, and the soil factor KE.
    ''' </summary>
    Private Sub VypoctiD()

        Try

            Dim Iz As Integer '[A]
            Dim h, FI1 As Single 'parametr pro výpočet IZ - [-]
            Dim KE As Single 'koeficient pro vyjádření vlivu tepelné odolnosti prostředí (Ke Ibi-BK1) - [-]
            Dim C, cc_uprava, cc_zem As Single 'parametr pro výpočet IZ - [-]

            ' This runs before lblIz is cleared, so non-numeric text here jumps to Catch and the
            ' previous result stays on screen. Seven or more cables are reset to "6" and the
            ' calculation continues with six. It must stay ahead of the point where cmbPoč is
            ' passed on as pubBB.
            If cmbPoč.Text * 1 > 6.5 Then

                MsgBox("Pro uložení D lze zvolit jen do 6-ti seskupených kabelů.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Informace")
                cmbPoč.Text = "6"

            End If

            'mazání proměnných
            lblIz.Text = ""

            'RIZIKO CHYBY PŘI DÁVÁNÍ COUNT TO FALSE !!!!

            Dim s2 As String

            s2 = txtMat.Text & txtIz.Text & txtPZV.Text 'spojení výstupů z jednotlivých combobox (řetězců)

            'doplnění IZ - přepočet na parametr h a definice velikosti parametrů pro výpočet parametru h - funkcí se vrací parametr h
            Select Case s2
                Case "111" '3F-Cu-PVC-kovový kanál
                    h = 17.6
                    FI1 = 0.551
                Case "121" '3F-Cu-XLPE/EPR-kovový kanál
                    h = 20.8
                    FI1 = 0.548
                Case "112" '3F-AL-PVC-kovový kanál
                    h = 14.6
                    FI1 = 0.55
                Case "122" '3F-AL-XLPE/EPR-kovový kanál
                    h = 17.3
                    FI1 = 0.549
                Case "211" '1F-Cu-PVC-kovový kanál
                    h = 13.5
                    FI1 = 0.551
                Case "221" '1F-Cu-XLPE/EPR-kovový kanál
                    h = 15.8
                    FI1 = 0.55
                Case "212" '1F-AL-PVC-kovový kanál
                    h = 11.3
                    FI1 = 0.55
                Case "222" '1F-AL-XLPE/EPR-kovový kanál
                    h = 13.3
                    FI1 = 0.551
                Case Else
                    MsgBox("Došlo k neočekávané chybě.", MsgBoxStyle.Exclamation And MsgBoxStyle.Critical, "Chyba")
                    Exit Sub
            End Select

            'přepočet na A pro poloměr vodiče
            Dim IZA As Single

            IZA = h * ((1 * cmbPR.Text) ^ FI1) '[A]

            'správně PR jsou v XLS buňce, ale pro výpočet k jsou v mm,tudíž výpočet je v mm...

            'globální přiřazování hodnot partu frmUkaz
            pubAA = cmbUSP.Text
            pubBB = cmbPoč.Text

            'volání sub Usporadani (úpravy) - parametr CCC
            Call Usporadani()

            'načtení výsledku upravy
            cc_uprava = pubccc


            'doplnění IZ - přepočet na parametr h - funkcí se vrací parametr c
            'definice hodnot integer pro doplnění tabulky výpočet c

            pubaaa = txtIz.Text
            ' cc_uprava has already been copied out of pubccc, so TeploZem may reuse it.
            pubbbb = txtTO.Text
            'volání sub Teplo (výpočet C) - parametr CCC
            Call TeploZem()

            'načtení výsledku upravy
            cc_zem = pubccc


            'doplnění IZ - přepočet na parametr c - funkcí se vrací parametr c
            'definice hodnot integer pro doplnění tabulky výpočet c
            If cmbModpor.Text = "0,7" Then KE = 1.56
            ' Matching is on exact text with a decimal comma, as in "0,7". Any other entry leaves
            ' KE at 0 and the result at 0. "2,5" is neutral (1.0). A lower resistivity gives a
            ' larger factor, e.g. "0,7" raises capacity by 56 %.
            If cmbModpor.Text = "1" Then KE = 1.18
            If cmbModpor.Text = "1,5" Then KE = 1.1
            If cmbModpor.Text = "2" Then KE = 1.05
            If cmbModpor.Text = "2,5" Then KE = 1.0
            If cmbModpor.Text = "3" Then KE = 0.96

            'součin parametrů c
            C = cc_zem * cc_uprava * KE

            ' Example: IZA 40 × cc_zem 1.0 × cc_uprava 0.8 × KE 1.18 = 37.76, which is rounded to
            ' 38 A.
            Iz = IZA * C

            'export do textboxu
            lblIz.Text = Iz

        Catch
            MsgBox("Došlo k neočekávané chybě č. " & Err.Number, MsgBoxStyle.Exclamation And MsgBoxStyle.Critical, "Chyba")
        End Try

    End Sub

#End Region

End Class
