' Computes an integer result for the form from a table value and two factors, and shows it in
' lblIz. VypoctiE first enables or disables a group of buttons according to the cmbIz and cmbTO
' choices. It then forces the size and material back to allowed values when cmbIz is "G", and
' builds a lookup key from four text-box codes. Usporadani and TeploVzduch are used through shared
' fields: inputs go into pubAA/pubBB or pubaaa/pubbbb, and each result is read from pubccc. Every
' error is caught and reported with its error number.
Partial Public Class frmJK2
    Inherits System.Windows.Forms.Form

    Private Sub VypoctiE()
        '------------------------------------------------------------------------------------------------
        'V této oblasti nic neměňte, pokud nevíte, co děláte. Rozhodně neměňte názvy proměnných,
        'pokud nechcete předělávat celý program.
        'Veškerý kód je pokud možno ošetřen proti chybám a z pravidla nelze program "shodit",
        'Pokud tento kód přesto najdete, budu vám vděčen, když mi napíšete.
        '------------------------------------------------------------------------------------------------
        Try 'Ošetření před chybou (E1)
            Dim x As Integer 'Konečná hodnota Iz
            Dim aaVstup As String
            Dim cSloupec, dSloupec, eSloupec As Single
            Dim aaHodnota As Single

            ' Cleared first so that the label stays empty, rather than showing an old result, if
            ' the key is not found or an exception occurs later.
            lblIz.Text = ""

            ' VB's And and Or do not short-circuit, so CDbl(cmbTO.Text) is evaluated even when
            ' XLPE or EPR is chosen. A non-numeric cmbTO therefore jumps to Catch before any
            ' button changes.
            If (cmbIz.Text = "G" And CDbl(cmbTO.Text) < 30) Or (cmbIz.Text = "XLPE" Or cmbIz.Text = "EPR") Then

                cmdgG.Enabled = False
                cmdgF1.Enabled = False
                cmdgF.Enabled = False
                cmdE2733.Enabled = False
                cmdIJIT.Enabled = False
                cmdIJITM.Enabled = False
                cmdJ21U.Enabled = False
            Else
                ' The Else branch re-enables all seven buttons, so their state always follows the
                ' current selection rather than an earlier one.
                cmdgG.Enabled = True
                cmdgF1.Enabled = True
                cmdgF.Enabled = True
                cmdE2733.Enabled = True
                cmdIJIT.Enabled = True
                cmdIJITM.Enabled = True
                cmdJ21U.Enabled = True
            End If


            ' txtPR holds a size code, and codes 12 to 16 exceed the limit. Both txtPR (used in
            ' the key) and cmbPR (shown to the user) are reset together so they stay in step.
            ' CDbl(txtPR.Text) is evaluated even when cmbIz is not "G".
            If cmbIz.Text = "G" And CDbl(txtPR.Text) > 11.5 Then
                MsgBox("Pro izolaci G lze zvolit průřez jen do 95 mm2.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Informace")
                txtPR.Text = "11"
                cmbPR.Text = "95"
            End If
            ' txtMat is set to "1" together with cmbMat so that the key below uses the corrected
            ' material.
            If cmbIz.Text = "G" And cmbMat.Text = "hliník" Then
                MsgBox("Pro izolaci G lze zvolit jen měď jako materiál jader.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Informace")
                cmbMat.Text = "měď"
                txtMat.Text = "1"
            End If


            'Toto je největší If na světě. Níže je výpočet celého sloupce A až F
            aaVstup = txtMat.Text & txtIz.Text & txtPZV.Text & txtPR.Text
            ' The key is the four codes concatenated as text. Only txtPR can have two digits, so
            ' keys stay distinct. For example, txtMat "2", txtIz "1", txtPZV "2", txtPR "10" gives
            ' "21210", which selects 150. Rows with txtIz code 3 exist only for txtMat "1" and
            ' txtPR codes 1 to 11.
            Select Case aaVstup
                Case "1111" : aaHodnota = 22
                Case "1112" : aaHodnota = 30
                Case "1113" : aaHodnota = 40
                Case "1114" : aaHodnota = 51
                Case "1115" : aaHodnota = 70
                Case "1116" : aaHodnota = 94
                Case "1117" : aaHodnota = 119
                Case "1118" : aaHodnota = 148
                Case "1119" : aaHodnota = 180
                Case "11110" : aaHodnota = 232
                Case "11111" : aaHodnota = 282
                Case "11112" : aaHodnota = 328
                Case "11113" : aaHodnota = 379
                Case "11114" : aaHodnota = 434
                Case "11115" : aaHodnota = 514
                Case "11116" : aaHodnota = 593
                Case "1121" : aaHodnota = 18
                Case "1122" : aaHodnota = 25
                Case "1123" : aaHodnota = 34
                Case "1124" : aaHodnota = 43
                Case "1125" : aaHodnota = 60
                Case "1126" : aaHodnota = 80
                Case "1127" : aaHodnota = 101
                Case "1128" : aaHodnota = 126
                Case "1129" : aaHodnota = 153
                Case "11210" : aaHodnota = 196
                Case "11211" : aaHodnota = 238
                Case "11212" : aaHodnota = 276
                Case "11213" : aaHodnota = 319
                Case "11214" : aaHodnota = 364
                Case "11215" : aaHodnota = 430
                Case "11216" : aaHodnota = 497
                Case "2111" : aaHodnota = 16.5
                Case "2112" : aaHodnota = 23
                Case "2113" : aaHodnota = 31
                Case "2114" : aaHodnota = 39
                Case "2115" : aaHodnota = 54
                Case "2116" : aaHodnota = 73
                Case "2117" : aaHodnota = 89
                Case "2118" : aaHodnota = 111
                Case "2119" : aaHodnota = 135
                Case "21110" : aaHodnota = 173
                Case "21111" : aaHodnota = 210
                Case "21112" : aaHodnota = 244
                Case "21113" : aaHodnota = 282
                Case "21114" : aaHodnota = 322
                Case "21115" : aaHodnota = 380
                Case "21116" : aaHodnota = 439
                Case "2121" : aaHodnota = 14
                Case "2122" : aaHodnota = 19
                Case "2123" : aaHodnota = 26
                Case "2124" : aaHodnota = 33
                Case "2125" : aaHodnota = 46
                Case "2126" : aaHodnota = 61
                Case "2127" : aaHodnota = 78
                Case "2128" : aaHodnota = 96
                Case "2129" : aaHodnota = 117
                Case "21210" : aaHodnota = 150
                Case "21211" : aaHodnota = 183
                Case "21212" : aaHodnota = 212
                Case "21213" : aaHodnota = 245
                Case "21214" : aaHodnota = 280
                Case "21215" : aaHodnota = 330
                Case "21216" : aaHodnota = 381
                Case "1211" : aaHodnota = 26
                Case "1212" : aaHodnota = 36
                Case "1213" : aaHodnota = 49
                Case "1214" : aaHodnota = 63
                Case "1215" : aaHodnota = 86
                Case "1216" : aaHodnota = 115
                Case "1217" : aaHodnota = 149
                Case "1218" : aaHodnota = 185
                Case "1219" : aaHodnota = 225
                Case "12110" : aaHodnota = 289
                Case "12111" : aaHodnota = 352
                Case "12112" : aaHodnota = 410
                Case "12113" : aaHodnota = 473
                Case "12114" : aaHodnota = 542
                Case "12115" : aaHodnota = 641
                Case "12116" : aaHodnota = 741
                Case "1221" : aaHodnota = 23
                Case "1222" : aaHodnota = 32
                Case "1223" : aaHodnota = 42
                Case "1224" : aaHodnota = 54
                Case "1225" : aaHodnota = 75
                Case "1226" : aaHodnota = 100
                Case "1227" : aaHodnota = 127
                Case "1228" : aaHodnota = 158
                Case "1229" : aaHodnota = 192
                Case "12210" : aaHodnota = 246
                Case "12211" : aaHodnota = 298
                Case "12212" : aaHodnota = 346
                Case "12213" : aaHodnota = 399
                Case "12214" : aaHodnota = 456
                Case "12215" : aaHodnota = 538
                Case "12216" : aaHodnota = 621
                Case "2211" : aaHodnota = 21
                Case "2212" : aaHodnota = 28
                Case "2213" : aaHodnota = 38
                Case "2214" : aaHodnota = 49
                Case "2215" : aaHodnota = 67
                Case "2216" : aaHodnota = 91
                Case "2217" : aaHodnota = 108
                Case "2218" : aaHodnota = 135
                Case "2219" : aaHodnota = 164
                Case "22110" : aaHodnota = 211
                Case "22111" : aaHodnota = 257
                Case "22112" : aaHodnota = 300
                Case "22113" : aaHodnota = 346
                Case "22114" : aaHodnota = 397
                Case "22115" : aaHodnota = 470
                Case "22116" : aaHodnota = 543
                Case "2221" : aaHodnota = 17.5
                Case "2222" : aaHodnota = 24
                Case "2223" : aaHodnota = 32
                Case "2224" : aaHodnota = 42
                Case "2225" : aaHodnota = 58
                Case "2226" : aaHodnota = 77
                Case "2227" : aaHodnota = 97
                Case "2228" : aaHodnota = 120
                Case "2229" : aaHodnota = 146
                Case "22210" : aaHodnota = 187
                Case "22211" : aaHodnota = 227
                Case "22212" : aaHodnota = 263
                Case "22213" : aaHodnota = 304
                Case "22214" : aaHodnota = 347
                Case "22215" : aaHodnota = 409
                Case "22216" : aaHodnota = 471
                Case "1311" : aaHodnota = 18.5
                Case "1312" : aaHodnota = 25
                Case "1313" : aaHodnota = 34
                Case "1314" : aaHodnota = 44
                Case "1315" : aaHodnota = 59
                Case "1316" : aaHodnota = 81
                Case "1317" : aaHodnota = 106
                Case "1318" : aaHodnota = 131
                Case "1319" : aaHodnota = 161
                Case "13110" : aaHodnota = 201
                Case "13111" : aaHodnota = 246
                Case "1321" : aaHodnota = 15.5
                Case "1322" : aaHodnota = 21
                Case "1323" : aaHodnota = 28
                Case "1324" : aaHodnota = 37
                Case "1325" : aaHodnota = 50
                Case "1326" : aaHodnota = 68
                Case "1327" : aaHodnota = 87
                Case "1328" : aaHodnota = 110
                Case "1329" : aaHodnota = 140
                Case "13210" : aaHodnota = 171
                Case "13211" : aaHodnota = 207
                ' Any key not listed, including one built from an empty text box, shows an error
                ' and leaves the method with lblIz still empty.
                Case Else : MsgBox("Došlo k neočekávané chybě.", MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Chyba") : Exit Sub
            End Select
            ' Usporadani's inputs are passed through these shared fields instead of parameters, so
            ' they must be set immediately before the call.
            pubAA = cmbUSP.Text
            pubBB = cmbPoč.Text
            Usporadani()
            ' pubccc is reused by TeploVzduch below, so its current value must be copied into
            ' eSloupec before that call overwrites it.
            eSloupec = pubccc
            ' txtIz and txtTO are passed as text to TeploVzduch through the shared fields, and its
            ' result is again read from pubccc.
            pubaaa = txtIz.Text
            pubbbb = txtTO.Text
            TeploVzduch()
            dSloupec = pubccc
            ' The combined factor is the product of the two looked-up factors. For example, 0.87
            ' and 0.8 give 0.696.
            cSloupec = dSloupec * eSloupec
            ' Assigning the Single product to the Integer x rounds half to even. For example,
            ' 30 × 0.696 = 20.88 gives 21, and 22.5 would give 22.
            x = aaHodnota * cSloupec
            ' The Integer is converted implicitly to text, so the label shows a whole number
            ' without decimals.
            lblIz.Text = x
            '------------------------------------------------------------------------------------------------
        Catch 'Ošetření před chybou (E2)

            ' The untyped Catch takes every exception, such as a failed CDbl or a failure inside
            ' Usporadani or TeploVzduch. Err.Number holds the error number that VB assigns to the
            ' caught exception, and lblIz stays empty because it was cleared at the start.
            MsgBox("Došlo k neočekávané chybě č. " & Err.Number, MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Chyba")

        End Try
    End Sub
End Class
