''' <summary>
''' テスト用の画面操作: タイマーで前面の画面を探し、その画面名に合う手順を順に実行します。
''' 画面が開いたままにならないよう、20秒たつと前面の画面を閉じます。
''' </summary>
Friend Class cls画面操作

    Private WithEvents mtmr As New Timer With {.Interval = 50}
    Private mque手順 As New Queue(Of KeyValuePair(Of String, Action(Of Form)))
    Private mintTick As Integer

    ''' <summary>
    ''' 手順を実行しながら画面を開き、その結果を返します。
    ''' </summary>
    Public Shared Function fnc実行(ByVal fnc画面 As Func(Of DialogResult), ByVal ParamArray 手順() As KeyValuePair(Of String, Action(Of Form))) As DialogResult
        Dim obj操作 As New cls画面操作
        For Each kvp In 手順
            obj操作.mque手順.Enqueue(kvp)
        Next
        obj操作.mtmr.Start()
        Try
            Return fnc画面()
        Finally
            obj操作.mtmr.Dispose()
        End Try
    End Function

    Private Sub mtmr_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles mtmr.Tick
        Dim frm As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible)
        If frm Is Nothing Then Return
        mintTick += 1
        If mintTick > 400 Then
            frm.Close()
        ElseIf mque手順.Count > 0 AndAlso mque手順.Peek.Key = frm.GetType.Name Then
            '手順の中で開くダイアログにもタイマーが届くよう、後から実行します
            frm.BeginInvoke(mque手順.Dequeue.Value, frm)
        End If
    End Sub

#Region "//手順"
    Public Shared Function パスワード(ByVal intPassWord As Integer) As KeyValuePair(Of String, Action(Of Form))
        Return 手順("frmPassWord", Sub(f)
                                    With DirectCast(f, frmPassWord)
                                        .txtPassWord.Text = intPassWord.ToString
                                        .btnOK.PerformClick()
                                    End With
                                End Sub)
    End Function

    ''' <summary>確認メッセージのボタンを押します。</summary>
    Public Shared Function 応答(ByVal result As DialogResult) As KeyValuePair(Of String, Action(Of Form))
        Return 手順("MessageBoxForm", Sub(f) f.Controls.OfType(Of Button).First(Function(b) b.Text = result.ToString).PerformClick())
    End Function

    ''' <summary>Ｆキーを押します（キー押下と同じく CntFP.cntFkey_Down_Chk を通します）。</summary>
    Public Shared Function Fキー(ByVal str画面 As String, ByVal intNo As Integer) As KeyValuePair(Of String, Action(Of Form))
        Return 手順(str画面, Sub(f) DirectCast(f.Controls("CntFP"), cntFkeyPanel86.cntFkeyPanel86).cntFkey_Down_Chk(intNo))
    End Function

    ''' <summary>キーで打つのと同じく、文字を１つずつ WM_CHAR でテキストボックスに送ります。</summary>
    Public Shared Sub 文字入力(ByVal txt As TextBox, ByVal strKeys As String)
        txt.Focus()
        Dim mi As Reflection.MethodInfo = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each c As Char In strKeys
            mi.Invoke(txt, {Message.Create(txt.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)})
        Next
    End Sub

    Public Shared Function 手順(ByVal str画面 As String, ByVal act As Action(Of Form)) As KeyValuePair(Of String, Action(Of Form))
        Return New KeyValuePair(Of String, Action(Of Form))(str画面, act)
    End Function
#End Region

End Class
