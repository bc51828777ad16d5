''' <summary>
''' Windows form code for air-terminal design by LPS class I–IV. A timer keeps recomputing, from
''' height H and the chosen class, an angle alfa taken from a stepped table and the radius R =
''' H·tan(alfa). It also fills the result labels for whichever of the three optional inputs is
''' filled in. Two buttons run separate one-off calculations: a slope angle from two lengths, and a
''' length from height, slope and rod spacing. Controls hold all state, and some results written to
''' labels are read back as text in later steps, so they carry two-decimal rounding.
''' </summary>
Public Class NavrhJimace
    Private Sub TimVyp_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimVyp.Tick

        ' Every result label is blanked first, so any early Exit Sub below leaves empty fields
        ' instead of values from the previous tick.
        lblAlfa2.Text = ""
        lblR2.Text = ""
        lblX22.Text = ""
        lblX23.Text = ""
        lblY21.Text = ""
        lblY23.Text = ""
        lblZ21.Text = ""
        lblZ22.Text = ""
        lblW21.Text = ""
        lblW22.Text = ""
        lblW23.Text = ""

        Dim alfa As Single
        Dim H As Single
        Dim R As Single

        'ZACATEK VYPOCTU ... NAVRH JIMACE

        If Not IsNumeric(txtH12.Text) Or txtH12.Text = "" Then Exit Sub
        ' Multiplying by 1 forces the text to a number through implicit conversion.
        H = txtH12.Text * 1

        ' Each class has a height limit of 20, 30, 45 or 60 m; above it nothing is computed. If
        ' the class text matches none of the four, alfa stays 0 and R becomes 0.
        If cmbTrida2.Text = "Třída LPS I" And H > 20 Then
            Exit Sub
        End If

        If cmbTrida2.Text = "Třída LPS II" And H > 30 Then
            Exit Sub
        End If

        If cmbTrida2.Text = "Třída LPS III" And H > 45 Then
            Exit Sub
        End If

        If cmbTrida2.Text = "Třída LPS IV" And H > 60 Then
            Exit Sub
        End If

        If cmbTrida2.Text = "Třída LPS I" Then

            ' Later, smaller thresholds overwrite earlier ones, so alfa ends as the value of the
            ' smallest threshold not below H. For H = 12.5, the test H <= 13 gives 38 and H <= 12
            ' fails, so alfa is 38. Zero or negative H falls into the last step.
            If H <= 20 Then alfa = 22
            If H <= 19 Then alfa = 25
            If H <= 18 Then alfa = 28
            If H <= 17 Then alfa = 30
            If H <= 16 Then alfa = 32
            If H <= 15 Then alfa = 34
            If H <= 14 Then alfa = 36
            If H <= 13 Then alfa = 38
            If H <= 12 Then alfa = 40
            If H <= 11 Then alfa = 44
            If H <= 10 Then alfa = 46
            If H <= 9 Then alfa = 48
            If H <= 8 Then alfa = 50
            If H <= 7 Then alfa = 54
            If H <= 6 Then alfa = 58
            If H <= 5 Then alfa = 60
            If H <= 4 Then alfa = 63
            If H <= 3 Then alfa = 70

        End If

        If cmbTrida2.Text = "Třída LPS II" Then

            If H <= 30 Then alfa = 22
            If H <= 29 Then alfa = 24
            If H <= 28 Then alfa = 26
            If H <= 27 Then alfa = 27
            If H <= 26 Then alfa = 28
            If H <= 25 Then alfa = 30
            If H <= 24 Then alfa = 32
            If H <= 23 Then alfa = 34
            If H <= 22 Then alfa = 36
            If H <= 21 Then alfa = 38
            If H <= 20 Then alfa = 39
            If H <= 19 Then alfa = 40
            If H <= 18 Then alfa = 41
            If H <= 17 Then alfa = 43
            If H <= 16 Then alfa = 44
            If H <= 15 Then alfa = 46
            If H <= 14 Then alfa = 47
            If H <= 13 Then alfa = 49
            If H <= 12 Then alfa = 51
            If H <= 11 Then alfa = 53
            If H <= 10 Then alfa = 54
            If H <= 9 Then alfa = 56
            If H <= 8 Then alfa = 58
            If H <= 7 Then alfa = 62
            If H <= 6 Then alfa = 64
            If H <= 5 Then alfa = 66
            If H <= 4 Then alfa = 69
            If H <= 3 Then alfa = 72

        End If

        If cmbTrida2.Text = "Třída LPS III" Then

            If H <= 45 Then alfa = 22
            If H <= 42 Then alfa = 25
            If H <= 40 Then alfa = 28
            If H <= 38 Then alfa = 29
            If H <= 36 Then alfa = 30
            If H <= 34 Then alfa = 32
            If H <= 32 Then alfa = 35
            If H <= 30 Then alfa = 38
            If H <= 28 Then alfa = 40
            If H <= 26 Then alfa = 42
            If H <= 24 Then alfa = 44
            If H <= 22 Then alfa = 46
            If H <= 20 Then alfa = 48
            If H <= 18 Then alfa = 51
            If H <= 16 Then alfa = 53
            If H <= 14 Then alfa = 55
            If H <= 12 Then alfa = 57
            If H <= 10 Then alfa = 60
            If H <= 8 Then alfa = 64
            If H <= 6 Then alfa = 68
            If H <= 4 Then alfa = 72
            If H <= 3 Then alfa = 76

        End If

        If cmbTrida2.Text = "Třída LPS IV" Then

            If H <= 60 Then alfa = 22
            If H <= 55 Then alfa = 26
            If H <= 50 Then alfa = 30
            If H <= 45 Then alfa = 34
            If H <= 40 Then alfa = 38
            If H <= 35 Then alfa = 42
            If H <= 30 Then alfa = 46
            If H <= 28 Then alfa = 47
            If H <= 26 Then alfa = 49
            If H <= 24 Then alfa = 50
            If H <= 22 Then alfa = 52
            If H <= 20 Then alfa = 54
            If H <= 18 Then alfa = 56
            If H <= 16 Then alfa = 58
            If H <= 14 Then alfa = 60
            If H <= 12 Then alfa = 63
            If H <= 10 Then alfa = 66
            If H <= 8 Then alfa = 70
            If H <= 6 Then alfa = 74
            If H <= 4 Then alfa = 76
            If H <= 3 Then alfa = 79

        End If

        lblAlfa2.Text = alfa

        R = H * Math.Tan(alfa / 57.28)
        lblR2.Text = Format(R, "0.00")

        ' Given a horizontal distance x, Y = x·sin(a)/sin(1.57 − a) is about x/tan(a), the depth
        ' below the top where the cone reaches x. Z is H − Y and W is R − x. For x = 5 and alfa
        ' 46, Y ≈ 4.83, Z ≈ 5.17 and W ≈ 5.36.
        If IsNumeric(txtX21.Text) And txtX21.Text <> "" Then
            lblW21.Text = Format(R - txtX21.Text, "0.00")
            lblY21.Text = Format((txtX21.Text / Math.Sin(alfa / 57.28)) * Math.Sin((1.57 - (alfa / 57.28))), "0.00")
            ' Z is computed from the already formatted label text, so it uses Y rounded to two
            ' decimals.
            lblZ21.Text = Format(H - lblY21.Text, "0.00")

        End If

        ' Given a depth y below the top, X = y·tan(a) is the cone radius at that depth, and W is
        ' how far that radius falls short of R.
        If IsNumeric(txtY22.Text) And txtY22.Text <> "" Then

            lblZ22.Text = Format(H - txtY22.Text, "0.00")

            lblX22.Text = Format(Math.Sin(alfa / 57.28) * (txtY22.Text / Math.Sin((1.57 - (alfa / 57.28)))), "0.00")
            lblW22.Text = Format(R - lblX22.Text, "0.00")
        End If

        ' Given a height z above the base, it is first turned into a depth Y = H − z, then the
        ' same X and W steps as the y case run on the rounded label value.
        If IsNumeric(txtZ23.Text) And txtZ23.Text <> "" Then

            lblY23.Text = Format(H - txtZ23.Text, "0.00")

            lblX23.Text = Format(Math.Sin(alfa / 57.28) * (lblY23.Text / Math.Sin((1.57 - (alfa / 57.28)))), "0.00")
            lblW23.Text = Format(R - lblX23.Text, "0.00")
        End If


    End Sub

    Private Sub TimStart_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimStart.Tick
        ' The timer disables itself first, so it fires only once.
        TimStart.Enabled = False
        Me.WindowState = FormWindowState.Normal
        Me.Focus()
    End Sub

    Private Sub cmdVypoctiSklon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVypoctiSklon.Click
        ' Any runtime error, including a failed text conversion, jumps to hlaseni and is shown in
        ' a message box.
        On Error GoTo hlaseni
        lblSklon.Text = ""
        If Not IsNumeric(txtA.Text) Then Exit Sub
        If Not IsNumeric(txtB.Text) Then Exit Sub


        ' A and B are treated as the legs of a right triangle: c is the hypotenuse and asin(A/c)
        ' is converted to degrees. Storing it in an Integer rounds it, so A = 3 and B = 4 give
        ' 36.87° and then 37.
        Dim c As Single = Math.Sqrt((txtA.Text * txtA.Text) + (txtB.Text * txtB.Text))
        Dim x1 As Integer = Math.Asin(txtA.Text / c) * 57.29578
        If x1 < 0 Then Exit Sub
        If x1 > 90 Then Exit Sub

        lblSklon.Text = x1
        Exit Sub
hlaseni:
        MsgBox(Err.Description, MsgBoxStyle.Critical, "hyba")
    End Sub

    ''' <summary>
    ''' Finds the effective height above the sag between rods, splits it by the slope into parts L
    ''' and rp, and shows a stepped value from L minus rp.
    ''' </summary>
    Private Sub cmdVypoctiTecnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVypoctiTecnu.Click
        On Error GoTo hlaseni
        Dim L As Single
        Dim rp As Single
        Dim r As Single
        Dim x As Single
        Dim b As Single
        Dim vyska_D As Single

        lblL.Text = ""

        If Not IsNumeric(txtH.Text) Then Exit Sub
        If Not IsNumeric(txtSklon.Text) Then Exit Sub


        If txtSklon.Text * 1 > 60 Then
            MsgBox("Výpočet platí do sklonu nejvýše 60°.", MsgBoxStyle.Information, "Pozor")
            Exit Sub
        End If

        ' r is the radius for the class: 20, 30, 45 or 60.
        If cmbTrida3.Text = "Třída LPS I" Then
            r = 20
        End If

        If cmbTrida3.Text = "Třída LPS II" Then
            r = 30
        End If

        If cmbTrida3.Text = "Třída LPS III" Then
            r = 45
        End If

        If cmbTrida3.Text = "Třída LPS IV" Then
            r = 60
        End If

        ' vyska_D is the depth a sphere of radius r sags between two rods spaced d apart, r − √(r²
        ' − (d/2)²). For r = 20 and d = 10 it is about 0.635. The spacing text is not checked
        ' first, so bad input reaches the error handler.
        vyska_D = r - Math.Sqrt((((r ^ 2) - ((txtVzdalenostTyci.Text / 2) ^ 2))))

        ' b is one tenth of the class radius: 2, 3, 4.5 or 6. It scales every threshold and step
        ' in the table below.
        b = 2


        If cmbTrida3.Text = "Třída LPS II" Then
            b = 3
        End If

        If cmbTrida3.Text = "Třída LPS III" Then
            b = 4.5
        End If

        If cmbTrida3.Text = "Třída LPS IV" Then
            b = 6
        End If

        ' The class limit is checked against the effective height H − vyska_D, not against raw H.
        If cmbTrida3.Text = "Třída LPS I" And (txtH.Text - vyska_D) * 1 > 20 Then
            MsgBox("Výška jímače může být maximálně 20 m.", MsgBoxStyle.Exclamation, "Pozor")
            Exit Sub
        ElseIf cmbTrida3.Text = "Třída LPS II" And (txtH.Text - vyska_D) * 1 > 30 Then
            MsgBox("Výška jímače může být maximálně 30 m.", MsgBoxStyle.Exclamation, "Pozor")
            Exit Sub
        ElseIf cmbTrida3.Text = "Třída LPS III" And (txtH.Text - vyska_D) * 1 > 45 Then
            MsgBox("Výška jímače může být maximálně 45 m.", MsgBoxStyle.Exclamation, "Pozor")
            Exit Sub
        ElseIf cmbTrida3.Text = "Třída LPS IV" And (txtH.Text - vyska_D) * 1 > 60 Then
            MsgBox("Výška jímače může být maximálně 60 m.", MsgBoxStyle.Exclamation, "Pozor")
            Exit Sub

        End If

        ' L = cos(slope)·h_eff. The clamp keeps L from exceeding h_eff, so the root below stays
        ' defined except for rounding, which the NaN check covers.
        L = Math.Cos(txtSklon.Text / 57.29578) * (txtH.Text - vyska_D)

        If L > (txtH.Text - vyska_D) * 1 Then
            L = txtH.Text - vyska_D
        End If

        ' rp is the other leg, h_eff·sin(slope). For H = 10, vyska_D 0.635 and slope 30°, h_eff ≈
        ' 9.365, L ≈ 8.11 and rp ≈ 4.68.
        rp = Math.Sqrt(((txtH.Text - vyska_D) * (txtH.Text - vyska_D)) - (L * L))
        If Single.IsNaN(rp) Then
            rp = 0
        End If
        If rp < 0 Then
            rp = 0
        End If


        x = 0
        ' L is raised by 0.1% so that a value landing exactly on a threshold still counts as
        ' reaching it.
        L = L * 1.001
        ' x takes the step of the largest threshold that L reaches. Steps rise by 0.2·b, from
        ' 0.2·b up to 10·b once L ≥ 10·b, and a negative L leaves x at 0. With b = 2 and L ≈
        ' 8.118, L/b ≈ 4.06 reaches 4 but not 4.27, so x = 16.
        If L >= 0 * b Then x = 0.2 * b
        If L >= 0.007 * b Then x = 0.4 * b
        If L >= 0.0167 * b Then x = 0.6 * b
        If L >= 0.0307 * b Then x = 0.8 * b
        If L >= 0.049 * b Then x = 1 * b
        If L >= 0.07 * b Then x = 1.2 * b
        If L >= 0.097 * b Then x = 1.4 * b
        If L >= 0.128 * b Then x = 1.6 * b
        If L >= 0.162 * b Then x = 1.8 * b
        If L >= 0.2 * b Then x = 2 * b
        If L >= 0.24 * b Then x = 2.2 * b
        If L >= 0.29 * b Then x = 2.4 * b
        If L >= 0.34 * b Then x = 2.6 * b
        If L >= 0.4 * b Then x = 2.8 * b
        If L >= 0.46 * b Then x = 3 * b
        If L >= 0.52 * b Then x = 3.2 * b
        If L >= 0.59 * b Then x = 3.4 * b
        If L >= 0.66 * b Then x = 3.6 * b
        If L >= 0.74 * b Then x = 3.8 * b
        If L >= 0.83 * b Then x = 4 * b
        If L >= 0.92 * b Then x = 4.2 * b
        If L >= 1.02 * b Then x = 4.4 * b
        If L >= 1.12 * b Then x = 4.6 * b
        If L >= 1.22 * b Then x = 4.8 * b
        If L >= 1.34 * b Then x = 5 * b
        If L >= 1.45 * b Then x = 5.2 * b
        If L >= 1.58 * b Then x = 5.4 * b
        If L >= 1.71 * b Then x = 5.6 * b
        If L >= 1.85 * b Then x = 5.8 * b
        If L >= 2 * b Then x = 6 * b
        If L >= 2.15 * b Then x = 6.2 * b
        If L >= 2.32 * b Then x = 6.4 * b
        If L >= 2.49 * b Then x = 6.6 * b
        If L >= 2.66 * b Then x = 6.8 * b
        If L >= 2.86 * b Then x = 7 * b
        If L >= 3.06 * b Then x = 7.2 * b
        If L >= 3.27 * b Then x = 7.4 * b
        If L >= 3.5 * b Then x = 7.6 * b
        If L >= 3.74 * b Then x = 7.8 * b
        If L >= 4 * b Then x = 8 * b
        If L >= 4.27 * b Then x = 8.2 * b
        If L >= 4.58 * b Then x = 8.4 * b
        If L >= 5 * b Then x = 8.6 * b
        If L >= 5.25 * b Then x = 8.8 * b
        If L >= 5.64 * b Then x = 9 * b
        If L >= 6.08 * b Then x = 9.2 * b
        If L >= 6.59 * b Then x = 9.4 * b
        If L >= 7.2 * b Then x = 9.6 * b
        If L >= 8.01 * b Then x = 9.8 * b
        If L >= 10 * b Then x = 10 * b

        ' The result is x − rp to one decimal, and negatives show as 0. In the example, 16 − 4.68
        ' gives 11.3.
        lblL.Text = Format(x - rp, "0.0")
        If lblL.Text * 1 < 0 Then lblL.Text = 0
        Exit Sub

hlaseni:
        MsgBox(Err.Description, MsgBoxStyle.Critical, "hyba")

    End Sub

End Class
