<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the forms as a user does: typing raises KeyUp, focus raises GotFocus, and a modal
''' window (MsgBox, InputBox, file dialog) is answered from a timer while it is open.
''' </summary>
Module Pomocnik

    Sub Vyvolej(cil As Object, metoda As String, args As EventArgs)
        cil.GetType().GetMethod(metoda, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(cil, {args})
    End Sub

    Sub Pis(box As Control, text As String)
        box.Text = text
        Vyvolej(box, "OnKeyUp", New KeyEventArgs(Keys.A))
    End Sub

    Sub Odpovez(akce As Action(Of Form))
        Dim predtim As New List(Of Form)(Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible))
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If Not predtim.Contains(f) AndAlso f.Visible Then
                                       t.Stop()
                                       Try
                                           akce(f)
                                       Finally
                                           If f.Visible Then f.Close() 'a failed answer must not leave the test waiting
                                       End Try
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    Function Ovladace(f As Control) As IEnumerable(Of Control)
        Return f.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Ovladace(c)))
    End Function

End Module
