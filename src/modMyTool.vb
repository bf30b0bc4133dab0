Module modMyTool

#Region "//共通関数"
    ''' <summary>
    ''' 文字列を整数に変換します。
    ''' </summary>
    ''' <param name="str">[in]変換する文字列</param>
    ''' <returns>文字列の表す整数。整数でないとき（空、文字）は 0</returns>
    ''' <remarks></remarks>
    Public Function fncCheck_CInt(ByVal str As String) As Integer
        Dim intValue As Integer
        If Integer.TryParse(str, intValue) Then Return intValue
        Return 0
    End Function
#End Region

End Module
