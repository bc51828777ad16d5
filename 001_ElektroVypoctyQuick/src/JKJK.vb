''' <summary>
''' Values and calculations shared by frmJK2 and Pruvodce. Each routine reads its inputs from the
''' pub fields and hands its result back in one of them. Tables: IEC 60364-5-52.
''' </summary>
Public Module JKJK

    Public pubAA As String 'uspořádání (položka cmbUSP)
    Public pubBB As String 'počet obvodů (položka cmbPoč)
    Public pubaaa As Single 'kód izolace, nebo proud pro řady
    Public pubbbb As Integer 'pořadí teploty v cmbTO (1 = 10 °C ... 10 = 55 °C)
    Public pubccc As Single 'výsledný součinitel

    ' Object, so that it keeps the text that Format gives ("17,0") and still reads as a number.
    Public PJPIn As Object
    Public pubPJPKgG, pubPJPKgF, pubPJPKgF1, pubPJPKE2733, pubPJPKIJIT, pubPJPMS, pubPJPvykon As Single
    Public pubPJPTeplo As Single
    Public pubPJPInPoRade As Single

    ' Texts that frmJK2 hands to Pruvodce when it closes.
    Public pubJKkabel, pubJKin, pubJKprvek, pubJKkabelSmall As String

    ''' <summary>
    ''' Grouping factor for arrangement pubAA and circuit count pubBB; any other text gives 1.
    ''' </summary>
    Public Sub Usporadani()
        Dim radek() As Single
        Select Case pubAA
            Case "1" : radek = {1.0, 0.8, 0.7, 0.65, 0.57, 0.5, 0.45, 0.41, 0.38}
            Case "2" : radek = {1.0, 0.85, 0.79, 0.75, 0.72, 0.7, 0.7, 0.7, 0.7}
            Case "3" : radek = {0.95, 0.81, 0.72, 0.68, 0.64, 0.61, 0.61, 0.61, 0.61}
            Case "4" : radek = {1.0, 0.88, 0.82, 0.77, 0.73, 0.72, 0.72, 0.72, 0.72}
            Case "5" : radek = {1.0, 0.87, 0.82, 0.8, 0.79, 0.78, 0.78, 0.78, 0.78}
            Case "2 - V" : radek = {1.0, 0.94, 0.9, 0.9, 0.9, 0.9, 0.9, 0.9, 0.9}
            Case "3 - V" : radek = {0.95, 0.85, 0.85, 0.85, 0.85, 0.85, 0.85, 0.85, 0.85}
            Case "4 - V" : radek = {1.0, 1.0, 0.98, 0.95, 0.91, 0.91, 0.91, 0.91, 0.91}
            Case "5 - V" : radek = {1.0, 1.0, 1.0, 1.0, 1.0, 1.0, 1.0, 1.0, 1.0}
            Case Else : radek = Nothing
        End Select
        Dim sloupec As Integer = Array.IndexOf(New String() {"1", "2", "3", "4", "6", "9", "12", "16", "20"}, pubBB)
        If radek Is Nothing OrElse sloupec < 0 Then pubccc = 1 Else pubccc = radek(sloupec)
    End Sub

    ''' <summary>
    ''' Air-temperature factor (reference 30 °C) for insulation pubaaa at temperature position pubbbb.
    ''' </summary>
    Public Sub TeploVzduch()
        Dim radek() As Single
        Select Case pubaaa
            Case 2 : radek = {1.15, 1.12, 1.08, 1.04, 1.0, 0.96, 0.91, 0.87, 0.82, 0.76} 'XLPE, EPR
            Case 3 : radek = {1.29, 1.22, 1.15, 1.07, 1.0, 0.93, 0.82, 0.71, 0.58, 0.41} 'G
            Case Else : radek = {1.22, 1.17, 1.12, 1.06, 1.0, 0.94, 0.87, 0.79, 0.71, 0.61} 'PVC
        End Select
        pubccc = radek(pubbbb - 1)
    End Sub

    ''' <summary>
    ''' Ground-temperature factor (laying D, reference 20 °C), same inputs as TeploVzduch.
    ''' </summary>
    Public Sub TeploZem()
        Dim radek() As Single
        Select Case pubaaa
            Case 2 : radek = {1.07, 1.04, 1.0, 0.96, 0.93, 0.89, 0.85, 0.8, 0.76, 0.71} 'XLPE, EPR
            Case Else : radek = {1.1, 1.05, 1.0, 0.95, 0.89, 0.84, 0.77, 0.71, 0.63, 0.55} 'PVC
        End Select
        pubccc = radek(pubbbb - 1)
    End Sub

    ' Device type factors 1,45 / (I2 / In), from the overload rule I2 <= 1,45 Iz.
    Public Sub PJPKgG2()
        pubPJPKgG = 1.45 / 1.6
    End Sub

    Public Sub PJPKgF2()
        pubPJPKgF = 1.45 / 1.6
    End Sub

    Public Sub PJPKgF12()
        pubPJPKgF1 = 1.45 / 1.6
    End Sub

    Public Sub PJPKE27332()
        pubPJPKE2733 = 1.45 / 1.6
    End Sub

    Public Sub PJPKE2733ZP2()
        pubPJPKE2733 = 1.45 / 1.9
    End Sub

    Public Sub PJPKIJIT2()
        pubPJPKIJIT = 1.45 / 1.45
    End Sub

    Public Sub PJPMS2()
        pubPJPMS = 1.45 / 1.2
    End Sub

    Public Sub PJPvykon2()
        pubPJPvykon = 1.45 / 1.3
    End Sub

    ''' <summary>
    ''' Temperature correction 0,2 × (t − 30) / (70 − 30) for PVC; t from position pubbbb, 30 °C
    ''' when the position is outside 1 to 10.
    ''' </summary>
    Public Sub PJPTeplo2()
        Dim t As Single = 30
        If pubbbb >= 1 And pubbbb <= 10 Then t = 5 + 5 * pubbbb
        pubPJPTeplo = 0.2 * (t - 30) / (70 - 30)
    End Sub

    ''' <summary>
    ''' The same for rubber (G), whose highest operating temperature is 60 °C.
    ''' </summary>
    Public Sub PJPTeploG2()
        Dim t As Single = 30
        If pubbbb >= 1 And pubbbb <= 10 Then t = 5 + 5 * pubbbb
        pubPJPTeplo = 0.2 * (t - 30) / (60 - 30)
    End Sub

    ' Series: pubPJPInPoRade = the largest rating not above the current in pubaaa, else 0.
    Public Sub RadaPojV() 'gG, gF, gF1
        pubPJPInPoRade = 0
        For Each hodnota As Single In {2, 4, 6, 10, 16, 20, 25, 32, 40, 50, 63, 80, 100, 125, 160, 200, 250, 315, 400, 500, 630}
            If hodnota <= pubaaa Then pubPJPInPoRade = hodnota
        Next
    End Sub

    Public Sub RadaPojM() 'E27, E33
        pubPJPInPoRade = 0
        For Each hodnota As Single In {2, 4, 6, 10, 16, 20, 25, 35, 50, 63}
            If hodnota <= pubaaa Then pubPJPInPoRade = hodnota
        Next
    End Sub

    Public Sub RadaIJIT() 'instalační jističe
        pubPJPInPoRade = 0
        For Each hodnota As Single In {0.5, 1, 1.6, 2, 3, 4, 6, 8, 10, 13, 16, 20, 25, 32, 40, 50, 63, 80, 100, 125}
            If hodnota <= pubaaa Then pubPJPInPoRade = hodnota
        Next
    End Sub

End Module
