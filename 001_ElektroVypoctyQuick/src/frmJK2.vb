' Menu handlers for a cable-sizing form: one opens a bundled PDF in the system's default viewer,
' and two show fixed reference text in message boxes. The handlers share no state and can run in
' any order.
Partial Public Class frmJK2
    Inherits System.Windows.Forms.Form

    Private Sub mnuUloz_Click(sender As System.Object, e As System.EventArgs)
        ' The path is built from Application.StartupPath, so a Data\JK folder holding the PDF must
        ' sit beside the executable.
        Dim fileName As String = Application.StartupPath & "\Data\JK\ulozeni.pdf"
        ' Opening the document relies on the shell's PDF association, and any exception from a
        ' missing file or viewer is not caught here.
        Process.Start(fileName)
    End Sub

    Private Sub mnuPrumer_Click(sender As Object, e As EventArgs)
        ' Each line pairs a conductor cross-section with a diameter following d = 2·√(S/π). For
        ' example, 1.5 mm² gives 2·√0.477 ≈ 1.38 mm. The decimal commas are literal text, so no
        ' locale formatting applies.
        MsgBox("Průřez 1,5 mm2 = 1,38 mm v průměru" & vbNewLine & "Průřez 2,5 mm2 = 1,78 mm v průměru" & vbNewLine & "Průřez 4 mm2 = 2,26 mm v průměru" _
               & vbNewLine & "Průřez 6 mm2 = 2,76 mm v průměru" & vbNewLine & "Průřez 10 mm2 = 3,57 mm v průměru" & vbNewLine & "Průřez 16 mm2 = 4,5 mm v průměru" _
               & vbNewLine & "Průřez 25 mm2 = 5,64 mm v průměru" & vbNewLine & "Průřez 35 mm2 = 6,68 mm v průměru" & vbNewLine & "Průřez 50 mm2 = 7,98 mm v průměru" _
               & vbNewLine & "Průřez 70 mm2 = 9,44 mm v průměru" & vbNewLine & "Průřez 95 mm2 = 11 mm v průměru" & vbNewLine & "Průřez 120 mm2 = 12,36 mm v průměru" _
               & vbNewLine & "Průřez 150 mm2 = 13,82 mm v průměru" & vbNewLine & "Průřez 185 mm2 = 15,34 mm v průměru" & vbNewLine & "Průřez 240 mm2 = 17,48 mm v průměru" _
               & vbNewLine & "Průřez 300 mm2 = 19,54 mm v průměru", vbInformation, "Průřez - průměr")


    End Sub

    Private Sub mnuGreenoradani_Click(sender As Object, e As EventArgs)
        ' Explains grouping codes 1–5, the V suffix for loosely spaced cables, and when to enter
        ' one circuit. Double line breaks separate each entry.
        MsgBox("1 - Svazek ve vzduchu, na povrchu, zapuštěný nebo uzavřený (uložení A, B, C, D, E)" & vbNewLine & vbNewLine _
               & "2 - Jednoduchá vrstva na stěně, podlaze nebo na neperforované lávce (uložení C)" & vbNewLine & vbNewLine _
               & "3 - Jednoduchá vrstva upevněná přímo pod dřevěným stropem (uložení C)" & vbNewLine & vbNewLine _
               & "4 - Jednoduchá vrstva na perforované vodorovné nebo svislé lávce (uložení E)" & vbNewLine & vbNewLine _
               & "5 - Jednoduchá vrstva na kabelových žebřících nebo distančních příchytkách (uložení E)" & vbNewLine & vbNewLine _
               & "Písmeno V za číslem znamená kabely seskupené VOLNĚ - mezera mezi kabely je alespoň jako průměr kabelu." & vbNewLine & vbNewLine _
               & "Je-li vodorovný odstup mezi kabely větší než 2krát jejich vnější průměr, lze považovat kabely za nesekupené. Do počtu obvodů zadejte 1." & vbNewLine & vbNewLine _
               & "ČSN 33 2000-5-523 (z r. 2003) čl. 523.4:" & vbNewLine & "Jestliže se v důsledku známých provozních podmínek předpokládá, že kabel nepovede větší proud než 30 % proudu, který by odpovídal jeho maximálnímu zatížení v seskupení, není nutné s tímto kabelem pro účel určení redukčního součinitele seskupení počítat.", vbInformation, "Uspořádání seskupených kabelů")
    End Sub


End Class
