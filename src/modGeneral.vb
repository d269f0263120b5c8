' Helpers shared by the forms.
Module modGeneral

    ' Freezes (a window handle) or releases (0) the painting of a window.
    Public Declare Function LockWindowUpdate Lib "user32" (ByVal hwndLock As Long) As Integer

    ''' <summary>
    ''' The text of the string code in the language loaded at start, or "" when the code has none.
    ''' </summary>
    Public Function LoadLangString(ByVal sIndex As String) As String
        If g_arrLang Is Nothing Then Return ""
        For Each item As LangString In g_arrLang
            If item.sIndex = sIndex Then Return item.sLang
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Four bits a hex digit, so "05" gives "00000101".
    ''' </summary>
    Public Function HexToBin(ByVal sHex As String) As String
        Dim sBin As String = ""
        For Each c As Char In sHex
            sBin &= Convert.ToString(Convert.ToInt32(c.ToString, 16), 2).PadLeft(4, "0"c)
        Next
        Return sBin
    End Function

    Public Function Reverse(ByVal sText As String) As String
        Return StrReverse(sText)
    End Function

    ''' <summary>
    ''' The number that the hex digits of one register stand for, so "03E8" gives 1000.
    ''' </summary>
    Public Function GetHexValue(ByVal sHex As String) As Integer
        Return Convert.ToInt32(sHex, 16)
    End Function

End Module
