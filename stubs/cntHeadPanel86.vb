' 代替（スタブ）: 入手できない外部コントロールライブラリ cntHaedPanel86 の代わりです。
' 画面から呼ばれるメンバーだけを、呼び出し側の使い方から作っています。
Namespace cntHaedPanel86

    ''' <summary>
    ''' 画面上部のヘッダー（タイトルと処理日付）
    ''' </summary>
    Public Class cntHeadPanel86
        Inherits UserControl

        Public mcntHP_NAME(0) As String          '0:タイトル

        Private mlblTitle As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleLeft}
        Private mlblDate As New Label With {.Dock = DockStyle.Right, .Width = 220, .TextAlign = ContentAlignment.MiddleCenter}

        Public Sub New()
            mlblTitle.Font = New Font(Me.Font.FontFamily, 16, FontStyle.Bold)
            Me.Controls.Add(mlblTitle)
            Me.Controls.Add(mlblDate)
        End Sub

        ''' <summary>
        ''' 表示内容をクリアします。
        ''' </summary>
        Public Sub mcntHP_Init()
            Array.Clear(mcntHP_NAME, 0, mcntHP_NAME.Length)
            mlblTitle.Text = ""
            mlblDate.Text = ""
        End Sub

        ''' <summary>
        ''' タイトルと処理日付（本日）を表示します。
        ''' </summary>
        Public Sub mcntHP_Disp()
            mlblTitle.Text = mcntHP_NAME(0)
            mlblDate.Text = "処理日付 " & Today.ToString("yyyy/MM/dd")
        End Sub

    End Class

End Namespace
