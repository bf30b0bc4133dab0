' Edits rows 2 through 13 of the shared global array gudt項目Data0302 in a dialog. Each row has a
' radio button, two combo boxes and a text box. On load the designer controls go into row-indexed
' arrays and are filled from the global data. On show, the header and function-key panel are set
' up and a password is asked for, and the form closes if it does not match. F1 closes with Cancel,
' F3 reloads the rows and drops edits, and F12 asks for confirmation before writing the controls
' back into the global array.
Imports MT0301.modMT0301
Imports MT0301.modMyTool

Public Class frmMT0302_設定

    '-----ﾌｧﾝｸｼｮﾝｷｰの制御----- ここから
    Private Fkey(24) As Boolean
    '-----ﾌｧﾝｸｼｮﾝｷｰの制御----- ここまで


    Private mrbn(13) As RadioButton
    Private mcboUse(13) As ComboBox
    Private mcboInit(13) As ComboBox
    Private mtxtValue(13) As TextBox

    'Ｆキー用ラベル初期設定
    Private Const F終了 As Integer = 1
    Private Const F中止 As Integer = 3
    Private Const F実行 As Integer = 12

    Private Sub frmMT0302_設定_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Row 10 takes the controls suffixed 12, and rows 11 to 13 take those suffixed 9 to 11.
        ' All four arrays use this same order, so each row's controls stay together.
        Me.mrbn(2) = rbn1
        Me.mrbn(3) = rbn2
        Me.mrbn(4) = rbn3
        Me.mrbn(5) = rbn4
        Me.mrbn(6) = rbn5
        Me.mrbn(7) = rbn6
        Me.mrbn(8) = rbn7
        Me.mrbn(9) = rbn8
        Me.mrbn(10) = rbn12
        Me.mrbn(11) = rbn9
        Me.mrbn(12) = rbn10
        Me.mrbn(13) = rbn11

        mcboUse(2) = cmbUse1
        mcboUse(3) = cmbUse2
        mcboUse(4) = cmbUse3
        mcboUse(5) = cmbUse4
        mcboUse(6) = cmbUse5
        mcboUse(7) = cmbUse6
        mcboUse(8) = cmbUse7
        mcboUse(9) = cmbUse8
        mcboUse(10) = cmbUse12
        mcboUse(11) = cmbUse9
        mcboUse(12) = cmbUse10
        mcboUse(13) = cmbUse11

        mcboInit(2) = cmbInit1
        mcboInit(3) = cmbInit2
        mcboInit(4) = cmbInit3
        mcboInit(5) = cmbInit4
        mcboInit(6) = cmbInit5
        mcboInit(7) = cmbInit6
        mcboInit(8) = cmbInit7
        mcboInit(9) = cmbInit8
        mcboInit(10) = cmbInit12
        mcboInit(11) = cmbInit9
        mcboInit(12) = cmbInit10
        mcboInit(13) = cmbInit11

        mtxtValue(2) = txtValue1
        mtxtValue(3) = txtValue2
        mtxtValue(4) = txtValue3
        mtxtValue(5) = txtValue4
        mtxtValue(6) = txtValue5
        mtxtValue(7) = txtValue6
        mtxtValue(8) = txtValue7
        mtxtValue(9) = txtValue8
        mtxtValue(10) = txtValue12
        mtxtValue(11) = txtValue9
        mtxtValue(12) = txtValue10
        mtxtValue(13) = txtValue11

        ' KeyPreview lets the form see function keys before the focused control does.
        With Me
            .MaximizeBox = False
            .MinimizeBox = False
            .ControlBox = False
            .StartPosition = FormStartPosition.CenterScreen
            .KeyPreview = True
        End With
        ' Must run after the arrays above are filled, because it reads every row through them.
        Call subLoad設定()

    End Sub

    Private Sub frmMT0302_設定_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Shown

        CntHP.mcntHP_Init()
        CntFP.mcntFP_Init()

        CntHP.mcntHP_NAME(0) = gudt項目Data0302(0).strName & " メンテナンス"
        CntHP.mcntHP_Disp()

        CntFP.mcntFPintF_FUNC(0) = True

        ' F終了
        CntFP.mcntFPintF_FUNC(F終了) = True
        CntFP.mcntFPstrL_NAME(F終了) = "F1"
        CntFP.mcntFPstrB_NAME(F終了) = "終了"
        CntFP.mcntFPcolBColor(F終了) = Color.LightCoral
        CntFP.mcntFPcolFColor(F終了) = Color.Black

        ' F中止
        CntFP.mcntFPintF_FUNC(F中止) = True
        CntFP.mcntFPstrL_NAME(F中止) = "F3"
        CntFP.mcntFPstrB_NAME(F中止) = "中止"
        CntFP.mcntFPcolBColor(F中止) = Color.LightPink
        CntFP.mcntFPcolFColor(F中止) = Color.Red

        CntFP.mcntFPintF_FUNC(F実行) = True
        CntFP.mcntFPstrL_NAME(F実行) = "F12"
        CntFP.mcntFPstrB_NAME(F実行) = "実行"
        CntFP.mcntFPcolBColor(F実行) = Color.WhiteSmoke
        CntFP.mcntFPcolFColor(F実行) = Color.DarkGreen

        ' Taken after the three keys are enabled, so slots 1, 3 and 12 are True here.
        For i As Integer = 1 To 24
            Fkey(i) = CntFP.mcntFPintF_FUNC(i)
        Next

        CntFP.cntsubFP_Disp(1)
        ' The password check runs once the form is visible; on a mismatch, Close is called from
        ' inside Shown.
        sub処理開始()

    End Sub

    Private Sub frmMT0302_設定_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown

        If ((Keys.F1 <= e.KeyCode) And (e.KeyCode <= Keys.F12)) Then
            ' F1 to F12 become 1 to 12, which match F終了, F中止 and F実行.
            Call CntFP.cntFkey_Down_Chk(e.KeyCode - Keys.F1 + 1)
        End If

    End Sub

    Private Sub frmMT0302_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyUp

    End Sub

    ''' <summary>
    ''' 　F1～F12で対応して画面の起動、復帰、終了ボタンを押す
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CntFP_cntFkey_Down(ByVal e As Integer) Handles CntFP.cntFkey_Down

        ' e is the slot number raised by CntFP; slots other than the three constants do nothing.
        Select Case e
            Case F終了
                Me.DialogResult = DialogResult.Cancel
                Close()
            Case F中止
                ' Re-reads the global data, so unsaved edits are lost; the form stays open.
                subLoad設定()

            Case F実行
                ' The form closes either way; a No at the confirmation gives Cancel and leaves the
                ' global data unchanged.
                If fnc設定実行() Then Me.DialogResult = DialogResult.Yes Else Me.DialogResult = DialogResult.Cancel
                Close()

        End Select

    End Sub

    Private Sub sub処理開始()

        '↓パスワード入力処理
        Call gobjPassWord.ShowDialog()
        '↓不一致時メッセージ-する↓
        If gobjPassWord.mintPassWord <> gintIniSuperPassWord Then
            Dim strMsg As String
            strMsg = "パスワードが違います。処理を終了します。"
            MessageBox.Show(strMsg, _
                            "確認", MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Exclamation)
            Close()
        End If


    End Sub

    Private Sub subLoad設定()

        For i As Integer = 2 To 13
            subSetComboBox(mcboUse(i), gudt項目Data0302(i).intLevel)
            subSetComboBox(mcboInit(i), gudt項目Data0302(i).intInit)
            ' Parsed with fncCheck_CInt from the trimmed stored text; the parsed value is only
            ' used by rows 2 to 5.
            Dim intValue As Integer = fncCheck_CInt(gudt項目Data0302(i).strNewSet.Trim)
            Select Case i
                Case 2
                    ' Row 2 shows values above 4 as "0": for example, 7 shows "0" and 3 shows "3".
                    If intValue > 4 Then
                        mtxtValue(i).Text = "0"
                    Else
                        mtxtValue(i).Text = intValue.ToString
                    End If
                Case 3, 4, 5
                    ' Rows 3 to 5 are shown as a 0 or 1 flag, so a stored 5 shows "1".
                    If intValue = 0 Then
                        mtxtValue(i).Text = "0"
                    Else
                        mtxtValue(i).Text = "1"
                    End If
                Case 6
                    ' Rows 6 and 8 show global ini values instead of strNewSet; row 7 and rows 9
                    ' to 13 show strNewSet untrimmed.
                    mtxtValue(i).Text = gintIni処理店舗.ToString

                Case 8
                    mtxtValue(i).Text = glngIni担当者.ToString
                Case Else

                    mtxtValue(i).Text = gudt項目Data0302(i).strNewSet
            End Select


            ' The radio button is only ever set to checked here, never cleared.
            If 0 < gudt項目Data0302(i).intFocus Then
                mrbn(i).Checked = True
            End If

        Next

    End Sub

    ''' <summary>
    ''' A nonzero value selects index 0 and zero selects index 1: 5 gives 0 and 0 gives 1.
    ''' </summary>
    Private Sub subSetComboBox(ByVal cmb As ComboBox, ByVal intValue As Integer)
        If intValue <> 0 Then
            cmb.SelectedIndex = 0
        Else
            cmb.SelectedIndex = 1
        End If

    End Sub

    Private Function fnc設定実行() As Boolean

        Dim i As Integer
        Dim strMsg As String = ""

        strMsg = "この設定に更新してもよろしいですか？　"

        If DialogResult.Yes <> MessageBox.Show(strMsg, "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) Then
            '処理しない
            Return False
        End If

        For i = 2 To 13
            With gudt項目Data0302(i)
                ' Xor 1 turns index 0 back into 1 and index 1 into 0, so any nonzero value loaded
                ' earlier is saved as 1.
                .intLevel = mcboUse(i).SelectedIndex Xor 1
                .intInit = mcboInit(i).SelectedIndex Xor 1
                .intFocus = CInt(IIf(mrbn(i).Checked, 1, 0))
                ' Text is saved as typed; the load-time limits are not applied again, so "9" saved
                ' in row 2 shows as "0" next time.
                .strNewSet = mtxtValue(i).Text
            End With
        Next

        ' True means the user confirmed and every row 2 to 13 was written.
        Return True

    End Function

End Class
