''' <summary>
''' Adds up to ten forces, each typed as an angle in degrees and a magnitude in kN, into one
''' resultant and shows its magnitude and direction. The compute button splits each valid row into X
''' and Y components, adds them, and turns the totals back into a length and an angle. It then
''' copies a text report of the rows plus the total to the clipboard. Editing any angle or force box
''' blanks the result labels, so a shown result belongs to the last computation. Two timers each
''' undo a label swap (PicBox hidden, lblCOPY shown) made by a copy action, and the window position
''' is saved on close and restored on load.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Only positive coordinates are saved, so a window closed at or past the left or top screen
    ''' edge keeps the position stored earlier; the empty Catch swallows any settings error during
    ''' close.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            If Me.Left > 0 Then SaveSetting("ScitaniVektoru", "Edit", "Left", Me.Left)
            If Me.Top > 0 Then SaveSetting("ScitaniVektoru", "Edit", "Top", Me.Top)
        Catch
        End Try
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' On first run the stored value is the empty default, which fails numeric conversion
            ' in the comparison and throws; the Catch then leaves the designer position in place.
            If GetSetting("ScitaniVektoru", "Edit", "Left", "") > 0 Then Me.Left = GetSetting("ScitaniVektoru", "Edit", "Left", "")
            If GetSetting("ScitaniVektoru", "Edit", "Top", "") > 0 Then Me.Top = GetSetting("ScitaniVektoru", "Edit", "Top", "")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Rows are accumulated independently, so any subset of the ten rows may be filled; the result
    ''' is computed and the report copied even when no row is valid, giving 0 kN at 0°.
    ''' </summary>
    Private Sub cmdVyp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVyp.Click
        lblUhel.Text = ""
        lblKN.Text = ""

        Dim celkemKN As Single
        Dim Text As String
        Dim Uhel As Integer
        Dim XC, YC As Single

        Text = ""
        ' With this in effect, a failing conversion or calculation skips only that statement and
        ' execution continues, so one bad value cannot stop the remaining rows or the clipboard
        ' copy.
        On Error Resume Next

        XC = 0
        YC = 0

        ' A row counts only when both its angle and force boxes are non-empty and numeric; the
        ' same three checks repeat for rows 2 to 10.
        If Uhel1.Text <> "" And kN1.Text <> "" Then
            If IsNumeric(Uhel1.Text) = True And IsNumeric(kN1.Text) = True Then
                ' Angles up to 360 are accepted, while negative angles pass this check and are
                ' used as typed.
                If Uhel1.Text < 360.0001 Then
                    ' Dividing by 57.295 turns degrees into the radians Math.Sin expects, and
                    ' sin(90° − a) gives the X component; for 10 kN at 30°, YC gains about 5 and
                    ' XC about 8.66.
                    YC = YC + kN1.Text * Math.Sin(Uhel1.Text / 57.295)
                    XC = XC + kN1.Text * Math.Sin((90 - Uhel1.Text) / 57.295)
                End If
            End If
        End If

        If Uhel2.Text <> "" And kN2.Text <> "" Then
            If IsNumeric(Uhel2.Text) = True And IsNumeric(kN2.Text) = True Then
                If Uhel2.Text < 360.0001 Then
                    YC = YC + kN2.Text * Math.Sin(Uhel2.Text / 57.295)
                    XC = XC + kN2.Text * Math.Sin((90 - Uhel2.Text) / 57.295)
                End If
            End If
        End If

        If Uhel3.Text <> "" And kN3.Text <> "" Then
            If IsNumeric(Uhel3.Text) = True And IsNumeric(kN3.Text) = True Then
                If Uhel3.Text < 360.0001 Then
                    YC = YC + kN3.Text * Math.Sin(Uhel3.Text / 57.295)
                    XC = XC + kN3.Text * Math.Sin((90 - Uhel3.Text) / 57.295)
                End If
            End If
        End If

        If Uhel4.Text <> "" And kN4.Text <> "" Then
            If IsNumeric(Uhel4.Text) = True And IsNumeric(kN4.Text) = True Then
                If Uhel4.Text < 360.0001 Then
                    YC = YC + kN4.Text * Math.Sin(Uhel4.Text / 57.295)
                    XC = XC + kN4.Text * Math.Sin((90 - Uhel4.Text) / 57.295)
                End If
            End If
        End If

        If Uhel5.Text <> "" And kN5.Text <> "" Then
            If IsNumeric(Uhel5.Text) = True And IsNumeric(kN5.Text) = True Then
                If Uhel5.Text < 360.0001 Then
                    YC = YC + kN5.Text * Math.Sin(Uhel5.Text / 57.295)
                    XC = XC + kN5.Text * Math.Sin((90 - Uhel5.Text) / 57.295)
                End If
            End If
        End If

        If Uhel6.Text <> "" And kN6.Text <> "" Then
            If IsNumeric(Uhel6.Text) = True And IsNumeric(kN6.Text) = True Then
                If Uhel6.Text < 360.0001 Then
                    YC = YC + kN6.Text * Math.Sin(Uhel6.Text / 57.295)
                    XC = XC + kN6.Text * Math.Sin((90 - Uhel6.Text) / 57.295)
                End If
            End If
        End If

        If Uhel7.Text <> "" And kN7.Text <> "" Then
            If IsNumeric(Uhel7.Text) = True And IsNumeric(kN7.Text) = True Then
                If Uhel7.Text < 360.0001 Then
                    YC = YC + kN7.Text * Math.Sin(Uhel7.Text / 57.295)
                    XC = XC + kN7.Text * Math.Sin((90 - Uhel7.Text) / 57.295)
                End If
            End If
        End If

        If Uhel8.Text <> "" And kN8.Text <> "" Then
            If IsNumeric(Uhel8.Text) = True And IsNumeric(kN8.Text) = True Then
                If Uhel8.Text < 360.0001 Then
                    YC = YC + kN8.Text * Math.Sin(Uhel8.Text / 57.295)
                    XC = XC + kN8.Text * Math.Sin((90 - Uhel8.Text) / 57.295)
                End If
            End If
        End If

        If Uhel9.Text <> "" And kN9.Text <> "" Then
            If IsNumeric(Uhel9.Text) = True And IsNumeric(kN9.Text) = True Then
                If Uhel9.Text < 360.0001 Then
                    YC = YC + kN9.Text * Math.Sin(Uhel9.Text / 57.295)
                    XC = XC + kN9.Text * Math.Sin((90 - Uhel9.Text) / 57.295)
                End If
            End If
        End If

        If Uhel10.Text <> "" And kN10.Text <> "" Then
            If IsNumeric(Uhel10.Text) = True And IsNumeric(kN10.Text) = True Then
                If Uhel10.Text < 360.0001 Then
                    YC = YC + kN10.Text * Math.Sin(Uhel10.Text / 57.295)
                    XC = XC + kN10.Text * Math.Sin((90 - Uhel10.Text) / 57.295)
                End If
            End If
        End If

        ' The resultant is the length of the summed vector; 10 kN at 0° plus 10 kN at 90° gives XC
        ' ≈ 10, YC ≈ 10 and about 14.14 kN.
        celkemKN = Math.Sqrt((XC * XC) + (YC * YC))
        ' The magnitude is shown with at most two decimal places.
        lblKN.Text = Format(celkemKN, "# ##0.##") & " kN"

        ' Asin only yields −90° to 90°, so the signs of XC and YC pick the quadrant: with YC < 0
        ' and XC > 0, Asin gives −30° and 360 − 30 = 330°; the Integer assignment rounds each
        ' result to whole degrees.
        If YC > 0 And XC > 0 Then Uhel = Math.Asin(YC / celkemKN) * 57.295
        If YC < 0 And XC > 0 Then Uhel = 360 + Math.Asin(YC / celkemKN) * 57.295
        If YC > 0 And XC < 0 Then Uhel = 180 - Math.Asin(YC / celkemKN) * 57.295
        If YC < 0 And XC < 0 Then Uhel = 180 - Math.Asin(YC / celkemKN) * 57.295

        ' These cover results lying exactly on an axis, where the quadrant tests above do not
        ' match; a zero resultant is reported as 0°.
        If YC = 0 And XC > 0 Then Uhel = 0
        If YC = 0 And XC < 0 Then Uhel = 180
        If YC = 0 And XC = 0 Then Uhel = 0

        If XC = 0 And YC > 0 Then Uhel = 90
        If XC = 0 And YC < 0 Then Uhel = 270

        ' Rounding can produce 360, for example from 359.6, so such values are shown as 0 to keep
        ' the angle in 0 to 359.
        If Uhel > 359 Then Uhel = 0

        lblUhel.Text = Uhel & "°"

        ' A line is written for every row whose kN box is non-empty, using the raw text of its
        ' name, angle and force boxes, even if the row was skipped in the sum.
        If kN1.Text <> "" Then Text = Text1.Text & ": úhel " & Uhel1.Text & "° / " & kN1.Text & " kN"
        If kN2.Text <> "" Then Text = Text & vbNewLine & Text2.Text & ": úhel " & Uhel2.Text & "° / " & kN2.Text & " kN"
        If kN3.Text <> "" Then Text = Text & vbNewLine & Text3.Text & ": úhel " & Uhel3.Text & "° / " & kN3.Text & " kN"
        If kN4.Text <> "" Then Text = Text & vbNewLine & Text4.Text & ": úhel " & Uhel4.Text & "° / " & kN4.Text & " kN"
        If kN5.Text <> "" Then Text = Text & vbNewLine & Text5.Text & ": úhel " & Uhel5.Text & "° / " & kN5.Text & " kN"
        If kN6.Text <> "" Then Text = Text & vbNewLine & Text6.Text & ": úhel " & Uhel6.Text & "° / " & kN6.Text & " kN"
        If kN7.Text <> "" Then Text = Text & vbNewLine & Text7.Text & ": úhel " & Uhel7.Text & "° / " & kN7.Text & " kN"
        If kN8.Text <> "" Then Text = Text & vbNewLine & Text8.Text & ": úhel " & Uhel8.Text & "° / " & kN8.Text & " kN"
        If kN9.Text <> "" Then Text = Text & vbNewLine & Text9.Text & ": úhel " & Uhel9.Text & "° / " & kN9.Text & " kN"
        If kN10.Text <> "" Then Text = Text & vbNewLine & Text10.Text & ": úhel " & Uhel10.Text & "° / " & kN10.Text & " kN"
        Text = Text & vbNewLine & "C E L K E M: " & lblUhel.Text & " / " & lblKN.Text

        ' After copying, lblCOPY replaces PicBox until Tim ticks and swaps them back.
        Clipboard.Clear()
        Clipboard.SetText(Text)
        lblCOPY.Visible = True
        PicBox.Visible = False
        Tim.Enabled = True
    End Sub

    ''' <summary>
    ''' Disabling the timer first makes the swap run once per copy.
    ''' </summary>
    Private Sub Tim_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tim.Tick
        Tim.Enabled = False
        lblCOPY.Visible = False
        PicBox.Visible = True
    End Sub

    Private Sub cmdMinim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMinim.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Each angle and force box has a handler like this one that blanks both result labels, so a
    ''' total computed from earlier inputs is not left on screen.
    ''' </summary>
    Private Sub Uhel1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Uhel1.TextChanged
        lblUhel.Text = ""
        lblKN.Text = ""
    End Sub

    Private Sub Uhel2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Uhel2.TextChanged
        lblUhel.Text = ""
        lblKN.Text = ""
    End Sub

    Private Sub Uhel3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Uhel3.TextChanged
        lblUhel.Text = ""
        lblKN.Text = ""
    End Sub

    Private Sub Uhel4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Uhel4.TextChanged
        lblUhel.Text = ""
        lblKN.Text = ""
    End Sub

    Private Sub Uhel5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Uhel5.TextChanged
        lblUhel.Text = ""
        lblKN.Text = ""
    End Sub

    Private Sub Uhel6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Uhel6.TextChanged
        lblUhel.Text = ""
        lblKN.Text = ""
    End Sub

    Private Sub Uhel7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Uhel7.TextChanged
        lblUhel.Text = ""
        lblKN.Text = ""
    End Sub

    Private Sub Uhel8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Uhel8.TextChanged
        lblUhel.Text = ""
        lblKN.Text = ""
    End Sub

    Private Sub Uhel9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Uhel9.TextChanged
        lblUhel.Text = ""
        lblKN.Text = ""
    End Sub

    Private Sub Uhel10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Uhel10.TextChanged
        lblUhel.Text = ""
        lblKN.Text = ""
    End Sub

    Private Sub kN1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kN1.TextChanged
        lblUhel.Text = ""
        lblKN.Text = ""
    End Sub

    Private Sub kN2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kN2.TextChanged
        lblUhel.Text = ""
        lblKN.Text = ""
    End Sub

    Private Sub kN3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kN3.TextChanged
        lblUhel.Text = ""
        lblKN.Text = ""
    End Sub

    Private Sub kN4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kN4.TextChanged
        lblUhel.Text = ""
        lblKN.Text = ""
    End Sub

    Private Sub kN5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kN5.TextChanged
        lblUhel.Text = ""
        lblKN.Text = ""
    End Sub

    Private Sub kN6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kN6.TextChanged
        lblUhel.Text = ""
        lblKN.Text = ""
    End Sub

    Private Sub kN7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kN7.TextChanged
        lblUhel.Text = ""
        lblKN.Text = ""
    End Sub

    Private Sub kN8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kN8.TextChanged
        lblUhel.Text = ""
        lblKN.Text = ""
    End Sub

    Private Sub kN9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kN9.TextChanged
        lblUhel.Text = ""
        lblKN.Text = ""
    End Sub

    Private Sub kN10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kN10.TextChanged
        lblUhel.Text = ""
        lblKN.Text = ""
    End Sub

    ''' <summary>
    ''' Clicking the visible picture copies the image held by PicBox2 to the clipboard and shows
    ''' lblCOPY until Tim2 ticks.
    ''' </summary>
    Private Sub PicBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicBox.Click
        Clipboard.Clear()
        Clipboard.SetImage(PicBox2.Image)

        PicBox.Visible = False
        lblCOPY.Visible = True
        Tim2.Enabled = True
    End Sub

    ''' <summary>
    ''' Disabling Tim2 first makes the label swap revert once per click.
    ''' </summary>
    Private Sub Tim2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tim2.Tick
        Tim2.Enabled = False
        PicBox.Visible = True
        lblCOPY.Visible = False
    End Sub

End Class
