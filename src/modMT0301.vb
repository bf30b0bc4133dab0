Module modMT0301

#Region "//構造体定義"
    ''' <summary>
    ''' 運用設定の項目データ
    ''' </summary>
    Public Structure 項目Data
        Public strName As String        '項目名（0番は画面名）
        Public intLevel As Integer      '使用
        Public intInit As Integer       '実行後の初期化
        Public intFocus As Integer      '実行後のフォーカス
        Public strNewSet As String      '初期値
    End Structure
#End Region

#Region "//グローバル変数宣言"
    Public gudt項目Data0301(14) As 項目Data
    Public gudt項目Data0302(13) As 項目Data

    Public gintIniSuperPassWord As Integer
    Public gintIni処理店舗 As Integer
    Public glngIni担当者 As Long

    Public gobjPassWord As New frmPassWord
#End Region

#Region "//メインＣＯＤＥ"
    ''' <summary>
    ''' 起動（第１引数が 0302 なら frmMT0302_設定、それ以外は frmMT0301_設定）
    ''' </summary>
    Public Sub Main(ByVal args() As String)
        Dim str画面 As String = ""
        If args.Length > 0 Then str画面 = args(0)
        Call fnc設定画面(IO.Path.Combine(Application.StartupPath, "MT0301.ini"), str画面)
    End Sub

    ''' <summary>
    ''' INIを読み込み、設定画面を開き、実行されたらその画面の項目をINIに書き戻します。
    ''' </summary>
    ''' <param name="strIniPath">[in]MT0301.ini のパス</param>
    ''' <param name="str画面">[in]"0302" なら frmMT0302_設定</param>
    Public Function fnc設定画面(ByVal strIniPath As String, ByVal str画面 As String) As DialogResult
        Call subIni読込(strIniPath)

        Dim frm As Form
        Dim udt() As 項目Data
        If str画面 = "0302" Then
            frm = New frmMT0302_設定
            udt = gudt項目Data0302
        Else
            str画面 = "0301"
            frm = New frmMT0301_設定
            udt = gudt項目Data0301
        End If
        Dim wk_Result As DialogResult = frm.ShowDialog()
        frm.Dispose()

        If wk_Result = DialogResult.Yes Then Call subIni書込(strIniPath, str画面, udt)
        Return wk_Result
    End Function
#End Region

#Region "//INI読み書き"
    ''' <summary>
    ''' INI（UTF-8）を読み込み、グローバル変数に設定します。
    ''' </summary>
    Public Sub subIni読込(ByVal strIniPath As String)
        Dim strSection As String = ""
        For Each strLine As String In IO.File.ReadAllLines(strIniPath, System.Text.Encoding.UTF8)
            Dim intPos As Integer = strLine.IndexOf("="c)
            If strLine.Trim.StartsWith("[") Then
                strSection = strLine.Trim.Trim("["c, "]"c)
            ElseIf intPos > 0 Then
                Dim strKey As String = strLine.Substring(0, intPos).Trim
                Dim strValue As String = strLine.Substring(intPos + 1)
                Select Case strSection
                    Case "MT0301"
                        Select Case strKey
                            Case "SuperPassWord" : gintIniSuperPassWord = fncCheck_CInt(strValue)
                            Case "処理店舗" : gintIni処理店舗 = fncCheck_CInt(strValue)
                            Case "担当者" : glngIni担当者 = fncCheck_CInt(strValue)
                        End Select
                    Case "0301"
                        Call subSet項目(gudt項目Data0301, fncCheck_CInt(strKey), strValue)
                    Case "0302"
                        Call subSet項目(gudt項目Data0302, fncCheck_CInt(strKey), strValue)
                End Select
            End If
        Next
    End Sub

    ''' <summary>
    ''' 「名前,使用,実行後の初期化,実行後のフォーカス,初期値」を項目データに設定します。
    ''' </summary>
    Private Sub subSet項目(ByVal udt() As 項目Data, ByVal intNo As Integer, ByVal strValue As String)
        Dim str項目() As String = strValue.Split(New Char() {","c}, 5)
        ReDim Preserve str項目(4)
        With udt(intNo)
            .strName = str項目(0)
            .intLevel = fncCheck_CInt(str項目(1))
            .intInit = fncCheck_CInt(str項目(2))
            .intFocus = fncCheck_CInt(str項目(3))
            .strNewSet = str項目(4) & ""
        End With
    End Sub

    ''' <summary>
    ''' 指定セクションの２番以降の項目行を、項目データで書き換えます。
    ''' </summary>
    Public Sub subIni書込(ByVal strIniPath As String, ByVal strSection As String, ByVal udt() As 項目Data)
        Dim strLines() As String = IO.File.ReadAllLines(strIniPath, System.Text.Encoding.UTF8)
        Dim strNow As String = ""
        For ii As Integer = 0 To strLines.Length - 1
            Dim intPos As Integer = strLines(ii).IndexOf("="c)
            If strLines(ii).Trim.StartsWith("[") Then
                strNow = strLines(ii).Trim.Trim("["c, "]"c)
            ElseIf strNow = strSection AndAlso intPos > 0 Then
                Dim intNo As Integer = fncCheck_CInt(strLines(ii).Substring(0, intPos))
                If intNo >= 2 AndAlso intNo <= udt.GetUpperBound(0) Then
                    With udt(intNo)
                        strLines(ii) = String.Format("{0}={1},{2},{3},{4},{5}", intNo, .strName, .intLevel, .intInit, .intFocus, .strNewSet)
                    End With
                End If
            End If
        Next
        IO.File.WriteAllLines(strIniPath, strLines, New System.Text.UTF8Encoding(False))
    End Sub
#End Region

End Module
