' 代替（スタブ）: 入手できない外部コントロールライブラリ cntFkeyPanel86 の代わりです。
' 画面から呼ばれるメンバーだけを、呼び出し側の使い方から作っています。
Namespace cntFkeyPanel86

    ''' <summary>
    ''' 画面下部のファンクションキーパネル
    ''' </summary>
    Public Class cntFkeyPanel86
        Inherits UserControl

        ''' <summary>有効なＦキーが押されたときに、そのキー番号で発生します。</summary>
        Public Event cntFkey_Down(ByVal e As Integer)

        Public mcntFPintF_FUNC(24) As Boolean    '0:パネル全体の有効  1～24:各キーの有効
        Public mcntFPstrL_NAME(24) As String     'キー名（F1など）
        Public mcntFPstrB_NAME(24) As String     'ボタン名
        Public mcntFPcolBColor(24) As Color
        Public mcntFPcolFColor(24) As Color

        Private mbtnFkey(12) As Button
        Private mintPage As Integer = 1

        Public Sub New()
            Me.SuspendLayout()
            For ii As Integer = 1 To 12
                mbtnFkey(ii) = New Button With {.Tag = ii, .Enabled = False, .TabStop = False}
                AddHandler mbtnFkey(ii).Click, AddressOf subFkey_Click
                Me.Controls.Add(mbtnFkey(ii))
            Next
            Me.ResumeLayout()
        End Sub

        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim intWidth As Integer = Me.ClientSize.Width \ 12
            For ii As Integer = 1 To 12
                mbtnFkey(ii).SetBounds((ii - 1) * intWidth + 2, 4, intWidth - 4, Math.Min(Me.ClientSize.Height - 8, 56))
            Next
        End Sub

        ''' <summary>
        ''' 設定値をすべてクリアします。
        ''' </summary>
        Public Sub mcntFP_Init()
            Array.Clear(mcntFPintF_FUNC, 0, mcntFPintF_FUNC.Length)
            Array.Clear(mcntFPstrL_NAME, 0, mcntFPstrL_NAME.Length)
            Array.Clear(mcntFPstrB_NAME, 0, mcntFPstrB_NAME.Length)
            Array.Clear(mcntFPcolBColor, 0, mcntFPcolBColor.Length)
            Array.Clear(mcntFPcolFColor, 0, mcntFPcolFColor.Length)
        End Sub

        ''' <summary>
        ''' 指定ページ（1:F1～F12）の12キーを表示します。
        ''' </summary>
        Public Sub cntsubFP_Disp(ByVal intPage As Integer)
            mintPage = intPage
            For ii As Integer = 1 To 12
                Dim intNo As Integer = (intPage - 1) * 12 + ii
                With mbtnFkey(ii)
                    .Text = mcntFPstrL_NAME(intNo) & vbCrLf & mcntFPstrB_NAME(intNo)
                    .BackColor = mcntFPcolBColor(intNo)
                    .ForeColor = mcntFPcolFColor(intNo)
                    .Enabled = mcntFPintF_FUNC(intNo)
                End With
            Next
        End Sub

        ''' <summary>
        ''' パネルとキーが有効なときだけ cntFkey_Down を発生させます。
        ''' </summary>
        Public Sub cntFkey_Down_Chk(ByVal intNo As Integer)
            If mcntFPintF_FUNC(0) AndAlso mcntFPintF_FUNC(intNo) Then RaiseEvent cntFkey_Down(intNo)
        End Sub

        Private Sub subFkey_Click(ByVal sender As Object, ByVal e As EventArgs)
            Call cntFkey_Down_Chk((mintPage - 1) * 12 + CInt(CType(sender, Button).Tag))
        End Sub

    End Class

End Namespace
