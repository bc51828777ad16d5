' Estimates the total grounding resistance of a transformer station in two independent variants: a
' kiosk station (foundation plus perimeter electrode) and a pole station (two or three rings).
' Either variant can add up to four rods. Each key release or selection change in a variant's
' inputs reruns its calculation. The calculation exits at the first non-numeric required field and
' leaves the result blank. A successful run shows the value to one decimal, copies a text summary
' of the inputs and result to the clipboard, and shows an indicator picture that a one-shot timer
' hides again.
Imports System.Math
Public Class UzemneniTS
    Private Sub TimStart_Tick(sender As System.Object, e As System.EventArgs) Handles TimStart.Tick
        ' Disabling the timer first makes this tick run only once, so the window is restored and
        ' focused a single time after startup.
        TimStart.Enabled = False
        Me.WindowState = FormWindowState.Normal
        Me.Focus()
    End Sub
    '///////////////////////////////////////////////////////
    'KIOSKY - nástroje
    '///////////////////////////////////////////////////////
    Private Sub txtPuda_KeyUp(sender As System.Object, e As KeyEventArgs) Handles txtPuda.KeyUp
        vypoctiKiosek()
    End Sub
    Private Sub txtA_KeyUp(sender As System.Object, e As KeyEventArgs) Handles txtA.KeyUp
        vypoctiKiosek()
    End Sub
    Private Sub txtB_KeyUp(sender As System.Object, e As KeyEventArgs) Handles txtB.KeyUp
        vypoctiKiosek()
    End Sub
    Private Sub txtC_KeyUp(sender As System.Object, e As KeyEventArgs) Handles txtC.KeyUp
        vypoctiKiosek()
    End Sub
    Private Sub txtD_KeyUp(sender As System.Object, e As KeyEventArgs) Handles txtD.KeyUp
        vypoctiKiosek()
    End Sub
    Private Sub txtDelka_KeyUp(sender As System.Object, e As KeyEventArgs) Handles txtDelka.KeyUp
        vypoctiKiosek()
    End Sub
    Private Sub cmbPocetPaprsku_KeyUp(sender As System.Object, e As KeyEventArgs) Handles cmbPocetPaprsku.KeyUp
        vypoctiKiosek()
    End Sub
    Private Sub cmbPocetPaprsku_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbPocetPaprsku.SelectedIndexChanged
        vypoctiKiosek()
    End Sub

    ''' <summary>
    ''' Soil resistivity is read with CInt, so a fractional value is rounded to a whole number
    ''' before use. Any conversion error lands in the Catch, which blanks the result and skips the
    ''' clipboard copy.
    ''' </summary>
    Private Sub vypoctiKiosek()
        Try
            lblVysledek1.Text = ""
            Dim Pole As Single = 0

            If Not IsNumeric(txtPuda.Text) Then Exit Sub
            Dim Ros As Integer = CInt(txtPuda.Text) 'Rezistivita půdy

            If Not IsNumeric(txtA.Text) Then Exit Sub
            If Not IsNumeric(txtB.Text) Then Exit Sub
            Pole = CDbl(txtA.Text) * CDbl(txtB.Text)
            ' Lu scales with resistivity and inversely with the square root of the foundation area
            ' A×B. For example, resistivity 100 with A=10 and B=5 gives area 50 and Lu = 25 ×
            ' √(3.1416/50) ≈ 6.27.
            Dim Lu As Single = (Ros / 4) * Math.Sqrt(3.1416 / Pole)
            If Not IsNumeric(txtC.Text) Then Exit Sub
            If Not IsNumeric(txtD.Text) Then Exit Sub
            Pole = CSng(txtC.Text) * CSng(txtD.Text)
            ' D is the diameter of a circle with the same area as the C×D rectangle. C=D=4 gives
            ' area 16 and D ≈ 4.51, which Rz1 turns into ≈ 16.9 for resistivity 100.
            Dim D As Single = 2 * Math.Sqrt(Pole / 3.1416)
            Dim Rz1 As Single = (Ros / (9.87 * D)) * Math.Log((6.283 * D) / 0.015)

            Dim Rok As Single
            Dim Rlp As Single = 0
            ' The combo text is compared with a number, so an empty or non-numeric count throws
            ' here and the Catch blanks the result. A count of 0 skips the rods and leaves Rlp at
            ' 0.
            If cmbPocetPaprsku.Text <> 0 Then
                'Počet kusů:
                If CSng(cmbPocetPaprsku.Text) > 4 Then 'Maximálně 4
                    ' A count above 4 is written back into the combo box, so the user sees the
                    ' clamped value.
                    cmbPocetPaprsku.Text = 4
                End If
                'Jsou zadané rozměry
                If IsNumeric(txtDelka.Text) Then
                    Dim Pocet As Single = CSng(cmbPocetPaprsku.Text)
                    Dim KoPo As Single = 1 'Koeficient při více paprscích
                    ' Counts 1 and 2 keep full effect, while 3 and 4 are derated. Any other value,
                    ' including a fractional count, falls to Case Else and uses the 4-rod
                    ' coefficient.
                    Select Case Pocet
                        Case "1"
                            KoPo = 1
                        Case "2"
                            KoPo = 1
                        Case "3"
                            KoPo = 0.9
                        Case "4"
                            KoPo = 0.836
                        Case Else
                            KoPo = 0.836
                    End Select
                    ' The single-rod resistance is divided among the rods and raised by 1/KoPo.
                    ' For resistivity 100, length 2 and three rods: 15.92 × ln(266.7) ≈ 88.9, then
                    ' /3 ≈ 29.6, then /0.9 ≈ 32.9.
                    Rlp = (Ros / (3.1416 * CSng(txtDelka.Text))) * Math.Log(2 * CSng(txtDelka.Text) / 0.015) / Pocet * (1 / KoPo)  'Ωlp (long Rod Ground)
                End If
            End If
            ' Rlp stays 0 when the rod length is missing or the count is 0, so only the foundation
            ' and perimeter electrode are combined.
            If Rlp > 0 Then
                ' This is a parallel combination a·b/(a+b) raised by a fixed 1.33 factor; with the
                ' example values 16.9 and 6.27 it gives about 6.1. The rods are then paralleled
                ' with that result and raised by 1.11.
                Rok = Rz1 * Lu / (Rz1 + Lu) * 1.33
                Rok = Rok * Rlp / (Rok + Rlp) * 1.11
            Else
                Rok = Rz1 * Lu / (Rz1 + Lu) * 1.33
            End If

            lblVysledek1.Text = Format(Rok, "0.0")


            ' Enabling the timer starts the countdown that hides the indicator picture again.
            TimSchr1.Enabled = True
            PicSchr1.Visible = True
            doSchranky1()

        Catch ex As Exception
            lblVysledek1.Text = ""
        End Try
    End Sub

    ' Schránka
    Private Sub doSchranky1()
        ' The clipboard is cleared both before building the text and in the Catch, so a failed
        ' copy never leaves an older summary behind.
        Try
            Clipboard.Clear()
            Dim Text As String = ""
            Text = "Uzemnění TS - kiosek:" & vbNewLine & _
            "Rezistivita půdy: " & txtPuda.Text & " Ωm" & vbNewLine & _
             "Základ - rozměr A: " & txtA.Text & " m" & vbNewLine & _
             "Základ - rozměr B: " & txtB.Text & " m" & vbNewLine & _
             "Obvodový zemnič - rozměr C: " & txtC.Text & " m" & vbNewLine & _
             "Obvodový zemnič - rozměr D: " & txtD.Text & " m" & vbNewLine
            ' Rod lines are included only for a non-zero count, matching when the calculation used
            ' rods. The count text has already passed the same comparison in vypoctiKiosek.
            If cmbPocetPaprsku.Text <> 0 Then
                Text = Text & "Počet paprsků: " & cmbPocetPaprsku.Text & " ks" & vbNewLine & _
             "Délka jednoho paprsku: " & txtDelka.Text & " m" & vbNewLine
            End If
            ' This reads the result label, so it must run after the calculation has set it.
            Text = Text & "CELKOVÝ ODPORU UZEMNĚNÍ - odhad: " & lblVysledek1.Text & " Ω"
            Clipboard.SetText(Text)

        Catch ex As Exception
            Clipboard.Clear()
        End Try
    End Sub
    '///////////////////////////////////////////////////////
    'SLOUPOVÁ - EP kruhy
    '///////////////////////////////////////////////////////
    Private Sub txtPuda2_KeyUp(sender As System.Object, e As KeyEventArgs) Handles txtPuda2.KeyUp
        vypoctiEP()
    End Sub
    Private Sub txtA2_KeyUp(sender As System.Object, e As KeyEventArgs) Handles txtA2.KeyUp
        vypoctiEP()
    End Sub
    Private Sub txtB2_KeyUp(sender As System.Object, e As KeyEventArgs) Handles txtB2.KeyUp
        vypoctiEP()
    End Sub
    Private Sub txtC2_KeyUp(sender As System.Object, e As KeyEventArgs) Handles txtC2.KeyUp
        vypoctiEP()
    End Sub
    Private Sub txtDelka2_KeyUp(sender As System.Object, e As KeyEventArgs) Handles txtDelka2.KeyUp
        vypoctiEP()
    End Sub
    Private Sub cmbPocetPaprsku2_KeyUp(sender As System.Object, e As KeyEventArgs) Handles cmbPocetPaprsku2.KeyUp
        vypoctiEP()
    End Sub
    Private Sub cmbPocetPaprsku2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbPocetPaprsku2.SelectedIndexChanged
        vypoctiEP()
    End Sub

    Private Sub vypoctiEP()
        Try
            lblVysledek2.Text = ""
            Dim Pole As Single = 0


            If Not IsNumeric(txtPuda2.Text) Then Exit Sub
            ' Resistivity is rounded to a whole number here as well, via CInt.
            Dim Ros As Integer = CInt(txtPuda2.Text) 'Rezistivita půdy

            If Not IsNumeric(txtA2.Text) Then Exit Sub
            Dim P As Single = CSng(txtA2.Text)
            ' Each ring uses the perimeter-electrode formula with its entered diameter directly.
            ' The kiosk variant, by contrast, first converts a rectangle to an equivalent
            ' diameter.
            Dim Rz1 As Single = (Ros / (9.87 * P)) * Math.Log((6.283 * P) / 0.015)
            If Not IsNumeric(txtB2.Text) Then Exit Sub
            P = CSng(txtB2.Text)
            Dim Rz2 As Single = (Ros / (9.87 * P)) * Math.Log((6.283 * P) / 0.015)
            Dim Rz3 As Single
            ' The third ring is optional: without a numeric C, Rz3 stays 0 and selects the
            ' two-ring branch below.
            If IsNumeric(txtC2.Text) Then
                P = CSng(txtC2.Text)
                Rz3 = (Ros / (9.87 * P)) * Math.Log((6.283 * P) / 0.015)
            End If

            '-------------------------------------------------------------------
            'paprsky
            '-------------------------------------------------------------------
            Dim Rok As Single
            Dim Rlp As Single = 0
            If cmbPocetPaprsku2.Text <> 0 Then
                'Počet kusů:
                If CSng(cmbPocetPaprsku2.Text) > 4 Then 'Maximálně 4
                    cmbPocetPaprsku2.Text = 4
                End If
                'Jsou zadané rozměry
                If IsNumeric(txtDelka2.Text) Then
                    Dim Pocet As Single = CSng(cmbPocetPaprsku2.Text)
                    Dim KoPo As Single = 1 'Koeficient při více paprscích
                    Select Case Pocet
                        Case "1"
                            KoPo = 1
                        Case "2"
                            KoPo = 1
                        Case "3"
                            KoPo = 0.9
                        Case "4"
                            KoPo = 0.836
                        Case Else
                            KoPo = 0.836
                    End Select
                    Rlp = (Ros / (3.1416 * CSng(txtDelka2.Text))) * Math.Log(2 * CSng(txtDelka2.Text) / 0.015) / Pocet * (1 / KoPo)  'Ωlp (long Rod Ground)
                End If
            End If

            ' Rings are combined pairwise in parallel, each step raised by 1.42, so three rings
            ' get the factor twice.
            If Rz3 > 0 Then
                Rok = Rz1 * Rz2 / (Rz1 + Rz2) * 1.42
                Rok = Rok * Rz3 / (Rok + Rz3) * 1.42

            Else
                Rok = Rz1 * Rz2 / (Rz1 + Rz2) * 1.42

            End If
            ' The rods are applied after the rings in either branch, so a single conditional line
            ' covers both cases.
            If Rlp > 0 Then Rok = Rok * Rlp / (Rok + Rlp) * 1.11

            lblVysledek2.Text = Format(Rok, "0.0")

            TimSchr2.Enabled = True
            PicSchr2.Visible = True
            doSchranky2()

        Catch ex As Exception
            lblVysledek2.Text = ""
        End Try
    End Sub

    ' Schránka
    Private Sub doSchranky2()
        Try
            Clipboard.Clear()
            Dim Text As String = ""
            Text = "Uzemnění TS - sloupová:" & vbNewLine & _
            "Rezistivita půdy: " & txtPuda2.Text & " Ωm" & vbNewLine & _
             "První kruh - průměr A: " & txtA2.Text & " m" & vbNewLine & _
             "Druhý kruh - průměr B: " & txtB2.Text & " m" & vbNewLine
            ' The third-ring line mirrors the IsNumeric test that decided whether Rz3 was
            ' computed.
            If IsNumeric(txtC2.Text) Then
                Text = Text & "Třetí kruh - průměr C: " & txtC2.Text & " m" & vbNewLine
            End If
            If cmbPocetPaprsku2.Text <> 0 Then
                Text = Text & "Počet paprsků: " & cmbPocetPaprsku2.Text & " ks" & vbNewLine & _
             "Délka jednoho paprsku: " & txtDelka2.Text & " m" & vbNewLine
            End If
            Text = Text & "CELKOVÝ ODPORU UZEMNĚNÍ - odhad: " & lblVysledek2.Text & " Ω"
            Clipboard.SetText(Text)

        Catch ex As Exception
            Clipboard.Clear()
        End Try
    End Sub



    Private Sub TimSchr1_Tick(sender As System.Object, e As System.EventArgs) Handles TimSchr1.Tick
        ' Stopping the timer inside its own tick makes each indicator display last exactly one
        ' interval.
        TimSchr1.Enabled = False
        PicSchr1.Visible = False
    End Sub

    Private Sub TimSchr2_Tick(sender As System.Object, e As System.EventArgs) Handles TimSchr2.Tick
        ' Same one-shot hide as TimSchr1, for the pole-station indicator.
        TimSchr2.Enabled = False
        PicSchr2.Visible = False
    End Sub
End Class
