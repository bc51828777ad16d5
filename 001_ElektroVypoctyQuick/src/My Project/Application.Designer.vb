Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The first command-line argument picks the window; with none, the wizard Pruvodce starts.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Dim okno As String = ""
            If Me.CommandLineArgs.Count > 0 Then okno = Me.CommandLineArgs(0)
            Select Case okno
                Case "Uzemneni"
                    Me.MainForm = Global.ElektroVypoctyQuick.Uzemneni
                Case "UzemneniTS"
                    Me.MainForm = Global.ElektroVypoctyQuick.UzemneniTS
                Case "NavrhJimace"
                    Me.MainForm = Global.ElektroVypoctyQuick.NavrhJimace
                Case Else
                    Me.MainForm = Global.ElektroVypoctyQuick.Pruvodce
            End Select
        End Sub

    End Class

End Namespace
