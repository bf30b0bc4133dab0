Public Class frmPassWord

#Region "//モジュール内変数宣言"
    Public mintPassWord As Integer      '入力されたパスワード
#End Region

#Region "//メインＣＯＤＥ"
    Private Sub frmPassWord_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ''''''''コントロールボックス使用不可（デザイナで外すと Mono ではクライアント領域が削られます）
        Me.ControlBox = False
    End Sub

    Private Sub frmPassWord_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        '表示のたびに空の入力から始めます
        If Me.Visible Then
            mintPassWord = 0
            txtPassWord.Text = ""
            txtPassWord.Select()
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        mintPassWord = fncCheck_CInt(txtPassWord.Text)
        Me.Close()
    End Sub
#End Region

End Class
