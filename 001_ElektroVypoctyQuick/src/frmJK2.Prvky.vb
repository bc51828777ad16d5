' Each of seven buttons computes a current from the number shown in lblIz. A coefficient procedure
' and a temperature procedure fill shared pub fields, and their sum is multiplied by lblIz, capped
' at lblIz and rounded to one decimal. For five buttons the rounded value goes into pubaaa, a
' series routine returns pubPJPInPoRade, and that is shown as In; the other two show the rounded
' value directly as Ir. PPojA and PPojB derive three scaled values from PJPIn the same way and
' list those under 100. Data moves through shared fields, so each field must be set before the
' routine that reads it.
Partial Public Class frmJK2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets all seven selection buttons to light green. Each click handler calls it first and
    ''' then turns its own button yellow, so only the last choice stays highlighted.
    ''' </summary>
    Private Sub barvatlacitek()
        cmdgG.BackColor = Drawing.Color.LightGreen
        cmdgF1.BackColor = Drawing.Color.LightGreen
        cmdgF.BackColor = Drawing.Color.LightGreen
        cmdE2733.BackColor = Drawing.Color.LightGreen
        cmdIJIT.BackColor = Drawing.Color.LightGreen
        cmdIJITM.BackColor = Drawing.Color.LightGreen
        cmdJ21U.BackColor = Drawing.Color.LightGreen
    End Sub

    Private Sub cmdE2733_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdE2733.Click
        Try
            barvatlacitek()
            cmdE2733.BackColor = Drawing.Color.Yellow

            ' The result labels are emptied and hidden before the new value is computed. Nothing
            ' in this handler shows them again.
            lblIn.Visible = False
            lblIn.Text = "" : lblPIn.Visible = False : lblPIn.Text = ""

            ' Yes runs PJPKE27332 and any other answer runs PJPKE2733ZP2. The coefficient is then
            ' read from pubPJPKE2733 either way.
            If MsgBox("Normální - odpovězte ANO" & vbCrLf & "Zpožděná - odpovězte NE", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Dotaz") = MsgBoxResult.Yes Then Call PJPKE27332() Else Call PJPKE2733ZP2()

            ' Multiplying by 1 forces the label text to a number. For lblIz of 17 or less the
            ' coefficient drops by 10 %, so 0.8 becomes 0.72; at 17.5 it stays unchanged.
            If 1 * lblIz.Text <= 17 Then pubPJPKE2733 = pubPJPKE2733 * 0.9

            Call PJPTeplo2()
            'EF27
            PJPIn = (pubPJPKE2733 + pubPJPTeplo) * (1 * lblIz.Text)
            ' The result is the sum of the coefficient and the temperature term, times lblIz, and
            ' it never exceeds lblIz. With coefficient 0.8, term 0.1 and lblIz 20, 0.9 × 20 =
            ' 18.0; if the sum were above 1, the result would be cut back to 20.
            If PJPIn > 1 * lblIz.Text Then PJPIn = lblIz.Text
            ' Val followed by Format rounds to one decimal and leaves PJPIn holding text, so 18.04
            ' becomes 18.0.
            PJPIn = Format(Val(PJPIn), "0.0")
            lblPIn.Text = "(" & PJPIn & " A)"
            ' pubaaa is the input the series routine reads, so it must be set before the call.
            ' pubPJPInPoRade is read only after the routine returns.
            pubaaa = PJPIn
            Call RadaPojM()
            lblIn.Text = "In = " & pubPJPInPoRade & " A"

            ' TimBar is started only when every step succeeded, because any error jumps to the
            ' Catch and skips this line.
            TimBar.Enabled = True
        Catch
            MsgBox("Došlo k neočekávané chybě č. " & Err.Number, MsgBoxStyle.Critical, "Chyba")
        End Try
    End Sub

    Private Sub cmdgF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgF.Click
        Try
            barvatlacitek()
            cmdgF.BackColor = Drawing.Color.Yellow

            lblIn.Visible = False
            lblIn.Text = "" : lblPIn.Visible = False : lblPIn.Text = ""

            Call PJPKgF2()
            Call PJPTeplo2()
            PJPIn = (pubPJPKgF + pubPJPTeplo) * (1 * lblIz.Text)
            If PJPIn > 1 * lblIz.Text Then PJPIn = lblIz.Text
            PJPIn = Format(Val(PJPIn), "0.0")
            lblPIn.Text = "(" & PJPIn & " A)"
            pubaaa = PJPIn
            ' Uses RadaPojV rather than RadaPojM, and no reduction depending on lblIz is applied
            ' to the coefficient.
            Call RadaPojV()
            lblIn.Text = "In = " & pubPJPInPoRade & " A"
            TimBar.Enabled = True
        Catch
            MsgBox("Došlo k neočekávané chybě č. " & Err.Number, MsgBoxStyle.Critical, "Chyba")
        End Try
    End Sub

    Private Sub cmdgF1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgF1.Click
        Try
            barvatlacitek()
            cmdgF1.BackColor = Drawing.Color.Yellow

            lblIn.Visible = False
            lblIn.Text = "" : lblPIn.Visible = False : lblPIn.Text = ""

            Call PJPKgF12()
            Call PJPTeplo2()
            ' Placed after both calls so it scales the value PJPKgF12 produced. For lblIz of 17 or
            ' less the coefficient drops by 9 %.
            If 1 * lblIz.Text <= 17 Then pubPJPKgF1 = pubPJPKgF1 * 0.91
            PJPIn = (pubPJPKgF1 + pubPJPTeplo) * (1 * lblIz.Text)
            If PJPIn > 1 * lblIz.Text Then PJPIn = lblIz.Text
            PJPIn = Format(Val(PJPIn), "0.0")
            lblPIn.Text = "(" & PJPIn & " A)"
            pubaaa = PJPIn
            Call RadaPojV()
            lblIn.Text = "In = " & pubPJPInPoRade & " A"
            TimBar.Enabled = True
        Catch
            MsgBox("Došlo k neočekávané chybě č. " & Err.Number, MsgBoxStyle.Critical, "Chyba")
        End Try
    End Sub

    Private Sub cmdgG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgG.Click
        Try
            barvatlacitek()
            cmdgG.BackColor = Drawing.Color.Yellow

            lblIn.Visible = False
            lblIn.Text = "" : lblPIn.Visible = False : lblPIn.Text = ""

            Call PJPKgG2()

            ' The threshold here is 18, with a 7 % reduction: lblIz 18 and coefficient 0.85 give
            ' 0.7905.
            If 1 * lblIz.Text <= 18 Then pubPJPKgG = pubPJPKgG * 0.93

            ' When cmbIz shows G, the temperature term comes from PJPTeploG2 instead of PJPTeplo2.
            ' pubPJPTeplo is read afterwards in either case.
            If cmbIz.Text = "G" Then Call PJPTeploG2() Else Call PJPTeplo2()
            PJPIn = (pubPJPKgG + pubPJPTeplo) * (1 * lblIz.Text)
            If PJPIn > 1 * lblIz.Text Then PJPIn = lblIz.Text
            PJPIn = Format(Val(PJPIn), "0.0")
            lblPIn.Text = "(" & PJPIn & " A)"
            pubaaa = PJPIn
            Call RadaPojV()
            lblIn.Text = "In = " & pubPJPInPoRade & " A"
            TimBar.Enabled = True
        Catch
            MsgBox("Došlo k neočekávané chybě č. " & Err.Number, MsgBoxStyle.Critical, "Chyba")
        End Try
    End Sub

    Private Sub cmdIJIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIJIT.Click
        Try
            barvatlacitek()
            cmdIJIT.BackColor = Drawing.Color.Yellow

            lblIn.Visible = False
            lblIn.Text = "" : lblPIn.Visible = False : lblPIn.Text = ""

            Call PJPKIJIT2()
            Call PJPTeplo2()
            PJPIn = (pubPJPKIJIT + pubPJPTeplo) * (1 * lblIz.Text)
            If PJPIn > 1 * lblIz.Text Then PJPIn = lblIz.Text
            PJPIn = Format(Val(PJPIn), "0.0")
            lblPIn.Text = "(" & PJPIn & " A)"
            pubaaa = PJPIn
            ' RadaIJIT takes the place of RadaPojV or RadaPojM for this case.
            Call RadaIJIT()
            lblIn.Text = "In = " & pubPJPInPoRade & " A"
            TimBar.Enabled = True
        Catch
            MsgBox("Došlo k neočekávané chybě č. " & Err.Number, MsgBoxStyle.Critical, "Chyba")
        End Try
    End Sub

    Private Sub cmdIJITM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIJITM.Click
        Try
            barvatlacitek()
            cmdIJITM.BackColor = Drawing.Color.Yellow

            lblIn.Visible = False
            lblIn.Text = "" : lblPIn.Visible = False : lblPIn.Text = ""

            Call PJPMS2()
            If cmbIz.Text = "G" Then Call PJPTeploG2() Else Call PJPTeplo2()
            PJPIn = (pubPJPMS + pubPJPTeplo) * (1 * lblIz.Text)
            If PJPIn > 1 * lblIz.Text Then PJPIn = lblIz.Text
            PJPIn = Format(Val(PJPIn), "0.0")
            ' No series routine is called. The capped, rounded value itself is shown as Ir, lblPIn
            ' stays empty and pubaaa is left unchanged.
            lblIn.Text = "Ir = " & PJPIn & " A"
            TimBar.Enabled = True
        Catch
            MsgBox("Došlo k neočekávané chybě č. " & Err.Number, MsgBoxStyle.Critical, "Chyba")
        End Try
    End Sub

    Private Sub cmdJ21U_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdJ21U.Click
        Try
            barvatlacitek()
            cmdJ21U.BackColor = Drawing.Color.Yellow

            lblIn.Visible = False
            lblIn.Text = "" : lblPIn.Visible = False : lblPIn.Text = ""

            ' Follows the same path as cmdIJITM, but the coefficient comes from PJPvykon2 through
            ' pubPJPvykon.
            Call PJPvykon2()
            If cmbIz.Text = "G" Then Call PJPTeploG2() Else Call PJPTeplo2()
            PJPIn = (pubPJPvykon + pubPJPTeplo) * (1 * lblIz.Text)
            If PJPIn > 1 * lblIz.Text Then PJPIn = lblIz.Text
            PJPIn = Format(Val(PJPIn), "0.0")
            lblIn.Text = "Ir = " & PJPIn & " A"
            TimBar.Enabled = True
        Catch
            MsgBox("Došlo k neočekávané chybě č. " & Err.Number, MsgBoxStyle.Critical, "Chyba")
        End Try
    End Sub

    ''' <summary>
    ''' Derives three values from whatever PJPIn last held, using the factors 1.8, 2.5 and 3.0. Each
    ''' is rounded to one decimal and passed through a series routine via pubaaa, and only values
    ''' below 100 are listed.
    ''' </summary>
    Private Sub PPojA()
        On Error GoTo ChybaP
        ' A single space means nothing has been added yet. Its length of 1 triggers the fallback
        ' message at the end.
        lblPPoj.Text = " "
        Dim txt100, txt150, txt335 As String
        Dim txt100Iz, txt150Iz, txt335Iz As String
        Dim Iz100, Iz150, Iz335 As Object
        ' Worked example: PJPIn 40 gives 72.0, 100.0 and 120.0. Only 72.0 is below 100, so a
        ' single line is shown.
        Iz100 = PJPIn * 1.8
        Iz100 = Format(Iz100, "0.0")
        txt100 = "(" & Iz100 & " A)"
        pubaaa = Iz100
        Call RadaPojV()
        txt100Iz = "Pojistka gG, gF1 - max. In = " & pubPJPInPoRade & " A"

        Iz150 = PJPIn * 2.5
        Iz150 = Format(Iz150, "0.0")
        txt150 = "(" & Iz150 & " A)"
        pubaaa = Iz150
        Call RadaPojV()
        txt150Iz = "Pojistka gF - max. In = " & pubPJPInPoRade & " A"

        Iz335 = PJPIn * 3.0
        Iz335 = Format(Iz335, "0.0")
        txt335 = "(" & Iz335 & " A)"
        pubaaa = Iz335
        ' The third value goes through RadaPojM, while the first two go through RadaPojV.
        Call RadaPojM()
        txt335Iz = "Pojistka E27, E33 - max. In = " & pubPJPInPoRade & " A"

        ' The factors increase, so for a positive PJPIn the values pass the test as a leading run.
        ' The shown lines are therefore a prefix, and the text never starts with a stray line
        ' break.
        If Iz100 < 100 Then lblPPoj.Text = txt100Iz & "  " & txt100
        If Iz150 < 100 Then lblPPoj.Text = lblPPoj.Text & vbCrLf & txt150Iz & "  " & txt150
        If Iz335 < 100 Then lblPPoj.Text = lblPPoj.Text & vbCrLf & txt335Iz & "  " & txt335
        ' Every added line is far longer than 10 characters, so only the initial single space
        ' falls through to the notice.
        If Len(lblPPoj.Text) < 10 Then lblPPoj.Text = "Hodnoty pojistek jsou vypočteny jen pokud jejich In nepřesáhne 100 A."
        Exit Sub
        ' Nastala nějaká chyba
ChybaP:
        ' Reached from any runtime error after On Error. The label keeps whatever text was built
        ' before the error.
        MsgBox("Došlo k neočekávané chybě č. " & Err.Number, MsgBoxStyle.Critical, "Chyba")
    End Sub

    ''' <summary>
    ''' Same procedure as PPojA, but with the factors 2.3, 3.2 and 3.75 and a first line naming only
    ''' gG. PJPIn 30 gives 69.0, 96.0 and 112.5, so two lines are shown.
    ''' </summary>
    Private Sub PPojB()
        On Error GoTo ChybaP
        lblPPoj.Text = " "
        Dim txt100, txt150, txt335 As String
        Dim txt100Iz, txt150Iz, txt335Iz As String
        Dim Iz100, Iz150, Iz335 As Object
        Iz100 = PJPIn * 2.3
        Iz100 = Format(Iz100, "0.0")
        txt100 = "(" & Iz100 & " A)"
        pubaaa = Iz100
        Call RadaPojV()
        txt100Iz = "Pojistka gG - max. In = " & pubPJPInPoRade & " A"
        Iz150 = PJPIn * 3.2
        Iz150 = Format(Iz150, "0.0")
        txt150 = "(" & Iz150 & " A)"
        pubaaa = Iz150
        Call RadaPojV()
        txt150Iz = "Pojistka gF - max. In = " & pubPJPInPoRade & " A"
        Iz335 = PJPIn * 3.75
        Iz335 = Format(Iz335, "0.0")
        txt335 = "(" & Iz335 & " A)"
        pubaaa = Iz335
        Call RadaPojM()
        txt335Iz = "Pojistka E27, E33 - max. In = " & pubPJPInPoRade & " A"


        If Iz100 < 100 Then lblPPoj.Text = txt100Iz & "  " & txt100
        If Iz150 < 100 Then lblPPoj.Text = lblPPoj.Text & vbCrLf & txt150Iz & "  " & txt150
        If Iz335 < 100 Then lblPPoj.Text = lblPPoj.Text & vbCrLf & txt335Iz & "  " & txt335
        If Len(lblPPoj.Text) < 10 Then lblPPoj.Text = "Hodnoty pojistek jsou vypočteny jen pokud jejich In nepřesáhne 100 A."
        Exit Sub
        ' Nastala nějaká chyba
ChybaP:
        MsgBox("Došlo k neočekávané chybě č. " & Err.Number, MsgBoxStyle.Critical, "Chyba")
    End Sub

    ''' <summary>
    ''' Runs only once: the timer disables itself on its first tick, then restores the window to
    ''' normal size and focuses it.
    ''' </summary>
    Private Sub TimStart_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimStart.Tick
        TimStart.Enabled = False
        WindowState = FormWindowState.Normal
        Call Me.Focus()
    End Sub
End Class
