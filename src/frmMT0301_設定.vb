''' <summary>
''' Edits rows 2 to 14 of gudt項目Data0301. Each row has four controls: a use combo box, an after-run
''' init combo box, a value text box and an after-run focus radio button. Load binds these controls
''' into arrays indexed by row and fills them from the global data. Shown builds the header and the
''' F1/F3/F12 keys, then asks for the password and closes the form on a mismatch. F3 reloads the
''' controls from the data. F12 asks for confirmation, writes the controls back into the rows and
''' closes with DialogResult.Yes. F1 closes with Cancel.
''' </summary>
Public Class frmMT0301_設定
#Region "//初期設定"
#Region "//モジュール内定数定義"
    ''' <summary>
    ''' These are function-key numbers. They index the CntFP arrays and are matched against the key
    ''' number the cntFkey_Down event passes in.
    ''' </summary>
    Private Const F終了 As Integer = 1
    Private Const F中止 As Integer = 3
    Private Const F実行 As Integer = 12
#End Region

#Region "//モジュール内変数宣言"
    Dim Fkey(24) As Boolean              'F有効判断
    ''' <summary>
    ''' The control arrays are indexed by data row number, and only 2 to 14 are filled, so elements
    ''' 0 and 1 stay Nothing and every loop over them must start at 2.
    ''' </summary>
    Dim mrbn(14) As RadioButton          '実行後フォーカスラジオボタン
    Dim mcboUse(14) As ComboBox         '使用用コンボボックス
    Dim mcboInit(14) As ComboBox        '実行後初期化用コンボボックス
    Dim mtxtValue(14) As TextBox        '値格納TEXTBOX

#End Region
#End Region

#Region "//メインＣＯＤＥ"
    Private Sub frmMT0301_設定_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '実行後フォーカスラジオボタン
        mrbn(2) = rbn1
        mrbn(3) = rbn2
        mrbn(4) = rbn3
        mrbn(5) = rbn4
        mrbn(6) = rbn5
        mrbn(7) = rbn6
        mrbn(8) = rbn7
        mrbn(9) = rbn8
        ' Row 10 is bound to the 13th control set, and rows 11 to 14 to sets 9 to 12. The other
        ' three arrays keep the same order.
        mrbn(10) = rbn13
        mrbn(11) = rbn9
        mrbn(12) = rbn10
        mrbn(13) = rbn11
        mrbn(14) = rbn12
        '使用用コンボボックス
        mcboUse(2) = cboUse1
        mcboUse(3) = cboUse2
        mcboUse(4) = cboUse3
        mcboUse(5) = cboUse4
        mcboUse(6) = cboUse5
        mcboUse(7) = cboUse6
        mcboUse(8) = cboUse7
        mcboUse(9) = cboUse8
        mcboUse(10) = cboUse13
        mcboUse(11) = cboUse9
        mcboUse(12) = cboUse10
        mcboUse(13) = cboUse11
        mcboUse(14) = cboUse12

        '初期値用コンボボックス
        mcboInit(2) = cboInit1
        mcboInit(3) = cboInit2
        mcboInit(4) = cboInit3
        mcboInit(5) = cboInit4
        mcboInit(6) = cboInit5
        mcboInit(7) = cboInit6
        mcboInit(8) = cboInit7
        mcboInit(9) = cboInit8
        mcboInit(10) = cboInit13
        mcboInit(11) = cboInit9
        mcboInit(12) = cboInit10
        mcboInit(13) = cboInit11
        mcboInit(14) = cboInit12

        '値格納Textbox
        mtxtValue(2) = txtValue1
        mtxtValue(3) = txtValue2
        mtxtValue(4) = txtValue3
        mtxtValue(5) = txtValue4
        mtxtValue(6) = txtValue5
        mtxtValue(7) = txtValue6
        mtxtValue(8) = txtValue7
        mtxtValue(9) = txtValue8
        mtxtValue(10) = txtValue13
        mtxtValue(11) = txtValue9
        mtxtValue(12) = txtValue10
        mtxtValue(13) = txtValue11
        mtxtValue(14) = txtValue12

        ''''''''終了ボタンはコントロールボックス）使用不可
        With Me
            .MaximizeBox = False
            .MinimizeBox = False
            ' With no control box, the form can only be closed through the F1 key or code.
            .ControlBox = False
            .StartPosition = FormStartPosition.CenterScreen
            .KeyPreview = True
        End With
        '値読み込み
        Call subLoad設定()
    End Sub

    ''' <summary>
    ''' 処理開始
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmMT0301_設定_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        '初期化処理
        CntHP.mcntHP_Init()
        CntFP.mcntFP_Init()

        'ヘッダータイトル表示
        CntHP.mcntHP_NAME(0) = gudt項目Data0301(0).strName & " ﾒﾝﾃﾅﾝｽ"

        'ヘッダー処理日付表示
        CntHP.mcntHP_Disp()

        CntFP.mcntFPintF_FUNC(0) = True

        '//F1 終了
        CntFP.mcntFPintF_FUNC(F終了) = True
        CntFP.mcntFPstrL_NAME(F終了) = "F1"
        CntFP.mcntFPstrB_NAME(F終了) = "終了"
        CntFP.mcntFPcolBColor(F終了) = Color.LightCoral
        CntFP.mcntFPcolFColor(F終了) = Color.Black

        '//F3 中止
        CntFP.mcntFPintF_FUNC(F中止) = True
        CntFP.mcntFPstrL_NAME(F中止) = "F3"
        CntFP.mcntFPstrB_NAME(F中止) = "中止"
        CntFP.mcntFPcolBColor(F中止) = Color.LightPink
        CntFP.mcntFPcolFColor(F中止) = Color.Red

        '//F12 実行
        CntFP.mcntFPintF_FUNC(F実行) = True
        CntFP.mcntFPstrL_NAME(F実行) = "F12"
        CntFP.mcntFPstrB_NAME(F実行) = "実行"
        CntFP.mcntFPcolBColor(F実行) = Color.WhiteSmoke
        CntFP.mcntFPcolFColor(F実行) = Color.DarkGreen

        'Ｆボタン制御
        For ii As Integer = 1 To 24
            ' This copies the enabled flags for keys 1 to 24, so it must run after F1, F3 and F12
            ' are set up.
            Fkey(ii) = CntFP.mcntFPintF_FUNC(ii)
        Next
        'Ｆキー表示
        CntFP.cntsubFP_Disp(1)

        '処理開始
        Call sub処理開始()

    End Sub

    Private Sub frmMT0301_設定_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'キーダウン指定
        If (e.KeyCode >= System.Windows.Forms.Keys.F1) And (e.KeyCode <= System.Windows.Forms.Keys.F12) Then
            ' This turns the key code into a key number, for example Keys.F3 − Keys.F1 + 1 = 3,
            ' which is F中止.
            Call CntFP.cntFkey_Down_Chk(e.KeyCode - System.Windows.Forms.Keys.F1 + 1)
        End If

    End Sub

    Private Sub frmMT0301_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
    End Sub

    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down
        Select Case e
            Case F終了
                Me.DialogResult = DialogResult.Cancel
                Me.Close()
            Case F中止
                'リロード
                Call subLoad設定()
            Case F実行
                '設定実行
                If fnc設定実行() = True Then
                    Me.DialogResult = DialogResult.Yes
                    Me.Close()
                End If
        End Select
    End Sub
#End Region

#Region "//メインモジュール"
    ''' <summary>
    ''' 処理開始
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub sub処理開始()
        'パスワード処理
        gobjPassWord.ShowDialog()
        ' The form closes when the number from the password dialog does not equal
        ' gintIniSuperPassWord.
        If gobjPassWord.mintPassWord <> gintIniSuperPassWord Then
            Dim MsgMy As String = "パスワードが違います。処理を終了します。"
            MessageBox.Show(MsgMy, "確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.Close()
        End If



    End Sub


    ''' <summary>
    ''' 設定値読込
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub subLoad設定()
        For ii As Integer = 2 To 14
            '使用選択はコンボボックスEnabled=Falseで
            'ｸﾞﾛｰﾊﾞﾙには１がどちらかわからないので

            Call subSetComboBox(mcboUse(ii), gudt項目Data0301(ii).intLevel)
            Call subSetComboBox(mcboInit(ii), gudt項目Data0301(ii).intInit)

            ' The numeric form is used only to normalise rows 2 to 5.
            Dim wk_intNum As Integer = fncCheck_CInt(gudt項目Data0301(ii).strNewSet.Trim)
            Select Case ii
                Case 2
                    ' For row 2, values above 1 show as 0: 5 shows "0", 1 shows "1".
                    If wk_intNum > 1 Then
                        mtxtValue(ii).Text = "0"
                    Else
                        mtxtValue(ii).Text = wk_intNum.ToString
                    End If
                Case 3, 4, 5
                    ' For rows 3 to 5, any non-zero value shows as "1": 7 shows "1".
                    If wk_intNum = 0 Then
                        mtxtValue(ii).Text = "0"
                    Else
                        mtxtValue(ii).Text = "1"
                    End If
                Case 6
                    ' Rows 6 and 8 show the ini globals instead of the stored strNewSet.
                    mtxtValue(ii).Text = gintIni処理店舗.ToString
                Case 8
                    mtxtValue(ii).Text = glngIni担当者.ToString
                Case Else
                    mtxtValue(ii).Text = gudt項目Data0301(ii).strNewSet
            End Select

            ' This only ever checks a button, so a row whose intFocus is 0 does not clear its
            ' button here.
            If gudt項目Data0301(ii).intFocus > 0 Then mrbn(ii).Checked = True
        Next
    End Sub

    ''' <summary>
    ''' コンボボックスに取得データを設定します。
    ''' </summary>
    ''' <param name="cmb">[in]対象コンボボックス</param>
    ''' <param name="intValue">[in]設定する値</param>
    ''' <remarks></remarks>
    Private Sub subSetComboBox(ByVal cmb As ComboBox, ByVal intValue As Integer)
        ' Index 0 means する and index 1 means しない, so any non-zero stored value, such as 5, selects
        ' する.
        If intValue <> 0 Then
            '値が0以外の時は、「する」を設定します。
            cmb.SelectedIndex = 0
        Else
            '値が0の時は、「しない」を設定します。
            cmb.SelectedIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' 設定実行
    ''' </summary>
    ''' <remarks></remarks>
    Private Function fnc設定実行() As Boolean
        Dim MsgMy As String = ""

        MsgMy = "この設定に更新してもよろしいですか？　"
        If DialogResult.Yes <> MessageBox.Show(MsgMy, "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) Then Return False

        For ii As Integer = 2 To 14
            With gudt項目Data0301(ii)
                ' Xor 1 reverses the mapping used on load: index 0 (する) is stored as 1 and index 1
                ' as 0. So a loaded 5 is saved back as 1.
                .intLevel = mcboUse(ii).SelectedIndex Xor 1
                .intInit = mcboInit(ii).SelectedIndex Xor 1
                .intFocus = CInt(IIf(mrbn(ii).Checked, 1, 0))
                ' The text is saved exactly as entered, so rows 6 and 8 store their shown ini
                ' values in strNewSet.
                .strNewSet = mtxtValue(ii).Text
            End With
        Next

        ' Only the in-memory rows change here; the caller learns of the update through
        ' DialogResult.Yes.
        Return True
    End Function


#End Region


End Class
