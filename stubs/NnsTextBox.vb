' 代替（スタブ）: 入手できない外部コントロールライブラリ NnsTextBox の代わりです。
' 画面のデザイナーが設定するプロパティと、その入力チェックだけを持ちます。
Namespace NnsTextBox

    ''' <summary>
    ''' 入力チェック付きテキストボックス
    ''' </summary>
    Public Class NnsTextBox
        Inherits TextBox

        ''' <summary>文字モード</summary>
        Public Enum CHAR_MODE
            FullHalf = 0
        End Enum

        ''' <summary>入力モード（All:制限なし  Num:数字のみ）</summary>
        Public Enum USE_MODE
            All = 0
            Num = 1
        End Enum

        Public Property NnsCharMode As CHAR_MODE
        Public Property NnsDecimal As Integer
        Public Property NnsDefault As String = ""
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean
        Public Property NnsFormat As String = ""
        Public Property NnsMaxByte As Short
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMode As USE_MODE
        Public Property NnsMsg As String = ""
        Public Property NnsNextFocus As Boolean
        Public Property NnsOnlyChar As String = ""
        Public Property NnsSelAll As Boolean
        Public Property Nnsﾏｲﾅｽ As Boolean

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            MyBase.OnEnter(e)
            If NnsSelAll Then Me.SelectAll()
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            'Enterで次のコントロールへ
            If NnsNextFocus AndAlso e.KeyCode = Keys.Enter Then
                e.SuppressKeyPress = True
                Me.Parent.SelectNextControl(Me, True, True, True, True)
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If NnsMode <> USE_MODE.Num OrElse Char.IsControl(e.KeyChar) Then Return
            'Num: NnsOnlyChar（空なら数字）にない文字と、NnsMaxValue を超える値になる文字は入力させません
            '（画面のＦキーはフォーカスを移さず OnValidating を通らないため、打った時点で止めます）
            Dim strText As String = Me.Text.Remove(Me.SelectionStart, Me.SelectionLength).Insert(Me.SelectionStart, e.KeyChar)
            If Not If(NnsOnlyChar = "", "0123456789", NnsOnlyChar).Contains(e.KeyChar) OrElse Val(strText) > NnsMaxValue Then e.Handled = True
        End Sub

        Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
            MyBase.OnValidating(e)
            If Not NnsExitCheck Then Return
            If Me.Text = "" Then Me.Text = NnsDefault
            If NnsMode <> USE_MODE.Num OrElse Me.Text = "" Then Return

            Dim decValue As Decimal
            If Not Decimal.TryParse(Me.Text, decValue) OrElse decValue < NnsMinValue OrElse decValue > NnsMaxValue _
               OrElse (NnsOnlyChar <> "" AndAlso Me.Text.Any(Function(c) Not NnsOnlyChar.Contains(c))) Then
                MessageBox.Show(NnsMsg, "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                e.Cancel = True
            Else
                Me.Text = decValue.ToString(NnsFormat)
            End If
        End Sub

    End Class

End Namespace
