<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMT0302_設定
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CntFP = New cntFkeyPanel86.cntFkeyPanel86()
        Me.CntHP = New cntHaedPanel86.cntHeadPanel86()
        Me.txtValue12 = New NnsTextBox.NnsTextBox()
        Me.cmbInit12 = New System.Windows.Forms.ComboBox()
        Me.cmbUse12 = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtValue4 = New NnsTextBox.NnsTextBox()
        Me.cmbInit11 = New System.Windows.Forms.ComboBox()
        Me.cmbUse11 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblLine = New System.Windows.Forms.Label()
        Me.txtValue11 = New NnsTextBox.NnsTextBox()
        Me.cmbInit10 = New System.Windows.Forms.ComboBox()
        Me.cmbUse10 = New System.Windows.Forms.ComboBox()
        Me.txtValue10 = New NnsTextBox.NnsTextBox()
        Me.txtValue9 = New NnsTextBox.NnsTextBox()
        Me.txtValue8 = New NnsTextBox.NnsTextBox()
        Me.txtValue7 = New NnsTextBox.NnsTextBox()
        Me.txtValue6 = New NnsTextBox.NnsTextBox()
        Me.txtValue5 = New NnsTextBox.NnsTextBox()
        Me.txtValue3 = New NnsTextBox.NnsTextBox()
        Me.txtValue2 = New NnsTextBox.NnsTextBox()
        Me.txtValue1 = New NnsTextBox.NnsTextBox()
        Me.cmbInit9 = New System.Windows.Forms.ComboBox()
        Me.cmbInit8 = New System.Windows.Forms.ComboBox()
        Me.cmbInit7 = New System.Windows.Forms.ComboBox()
        Me.cmbInit6 = New System.Windows.Forms.ComboBox()
        Me.cmbInit5 = New System.Windows.Forms.ComboBox()
        Me.cmbInit4 = New System.Windows.Forms.ComboBox()
        Me.cmbInit3 = New System.Windows.Forms.ComboBox()
        Me.cmbInit2 = New System.Windows.Forms.ComboBox()
        Me.cmbInit1 = New System.Windows.Forms.ComboBox()
        Me.cmbUse9 = New System.Windows.Forms.ComboBox()
        Me.cmbUse8 = New System.Windows.Forms.ComboBox()
        Me.cmbUse7 = New System.Windows.Forms.ComboBox()
        Me.cmbUse6 = New System.Windows.Forms.ComboBox()
        Me.cmbUse5 = New System.Windows.Forms.ComboBox()
        Me.cmbUse4 = New System.Windows.Forms.ComboBox()
        Me.cmbUse3 = New System.Windows.Forms.ComboBox()
        Me.cmbUse2 = New System.Windows.Forms.ComboBox()
        Me.cmbUse1 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblSDate = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbn12 = New System.Windows.Forms.RadioButton()
        Me.rbn11 = New System.Windows.Forms.RadioButton()
        Me.rbn10 = New System.Windows.Forms.RadioButton()
        Me.rbn9 = New System.Windows.Forms.RadioButton()
        Me.rbn8 = New System.Windows.Forms.RadioButton()
        Me.rbn7 = New System.Windows.Forms.RadioButton()
        Me.rbn6 = New System.Windows.Forms.RadioButton()
        Me.rbn5 = New System.Windows.Forms.RadioButton()
        Me.rbn4 = New System.Windows.Forms.RadioButton()
        Me.rbn3 = New System.Windows.Forms.RadioButton()
        Me.rbn2 = New System.Windows.Forms.RadioButton()
        Me.rbn1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CntFP
        '
        Me.CntFP.Location = New System.Drawing.Point(0, 520)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(933, 107)
        Me.CntFP.TabIndex = 31
        '
        'CntHP
        '
        Me.CntHP.Location = New System.Drawing.Point(0, 0)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(938, 87)
        Me.CntHP.TabIndex = 1
        '
        'txtValue12
        '
        Me.txtValue12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtValue12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtValue12.Location = New System.Drawing.Point(480, 400)
        Me.txtValue12.MaxLength = 6
        Me.txtValue12.Name = "txtValue12"
        Me.txtValue12.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.FullHalf
        Me.txtValue12.NnsDecimal = 0
        Me.txtValue12.NnsDefault = ""
        Me.txtValue12.NnsErrValue = False
        Me.txtValue12.NnsExitCheck = True
        Me.txtValue12.NnsFormat = "0"
        Me.txtValue12.NnsMaxByte = 32767
        Me.txtValue12.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtValue12.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtValue12.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txtValue12.NnsMsg = "入力の値が正しくありません"
        Me.txtValue12.NnsNextFocus = True
        Me.txtValue12.NnsOnlyChar = ""
        Me.txtValue12.NnsSelAll = True
        Me.txtValue12.Nnsﾏｲﾅｽ = False
        Me.txtValue12.Size = New System.Drawing.Size(83, 22)
        Me.txtValue12.TabIndex = 155
        Me.txtValue12.Tag = "4"
        Me.txtValue12.Text = "123456"
        Me.txtValue12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbInit12
        '
        Me.cmbInit12.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbInit12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInit12.FormattingEnabled = True
        Me.cmbInit12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbInit12.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbInit12.Location = New System.Drawing.Point(382, 400)
        Me.cmbInit12.Name = "cmbInit12"
        Me.cmbInit12.Size = New System.Drawing.Size(83, 21)
        Me.cmbInit12.TabIndex = 154
        Me.cmbInit12.Tag = "1"
        '
        'cmbUse12
        '
        Me.cmbUse12.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbUse12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUse12.FormattingEnabled = True
        Me.cmbUse12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbUse12.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbUse12.Location = New System.Drawing.Point(288, 400)
        Me.cmbUse12.Name = "cmbUse12"
        Me.cmbUse12.Size = New System.Drawing.Size(83, 21)
        Me.cmbUse12.TabIndex = 156
        Me.cmbUse12.Tag = "1"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label21.Location = New System.Drawing.Point(84, 396)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(103, 23)
        Me.Label21.TabIndex = 153
        Me.Label21.Text = "帳合先:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label20.Location = New System.Drawing.Point(523, 242)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(190, 21)
        Me.Label20.TabIndex = 152
        Me.Label20.Text = "0:ﾁｪｯｸなし　1:ﾁｪｯｸあり"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtValue4
        '
        Me.txtValue4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtValue4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtValue4.Location = New System.Drawing.Point(480, 241)
        Me.txtValue4.MaxLength = 1
        Me.txtValue4.Name = "txtValue4"
        Me.txtValue4.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.FullHalf
        Me.txtValue4.NnsDecimal = 0
        Me.txtValue4.NnsDefault = "0"
        Me.txtValue4.NnsErrValue = False
        Me.txtValue4.NnsExitCheck = True
        Me.txtValue4.NnsFormat = "0"
        Me.txtValue4.NnsMaxByte = 32767
        Me.txtValue4.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtValue4.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtValue4.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txtValue4.NnsMsg = "入力の値が正しくありません"
        Me.txtValue4.NnsNextFocus = True
        Me.txtValue4.NnsOnlyChar = "01"
        Me.txtValue4.NnsSelAll = True
        Me.txtValue4.Nnsﾏｲﾅｽ = False
        Me.txtValue4.Size = New System.Drawing.Size(32, 22)
        Me.txtValue4.TabIndex = 111
        Me.txtValue4.Tag = "4"
        Me.txtValue4.Text = "1"
        Me.txtValue4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbInit11
        '
        Me.cmbInit11.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbInit11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInit11.FormattingEnabled = True
        Me.cmbInit11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbInit11.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbInit11.Location = New System.Drawing.Point(384, 496)
        Me.cmbInit11.Name = "cmbInit11"
        Me.cmbInit11.Size = New System.Drawing.Size(83, 21)
        Me.cmbInit11.TabIndex = 107
        Me.cmbInit11.Tag = "1"
        '
        'cmbUse11
        '
        Me.cmbUse11.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbUse11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUse11.Enabled = False
        Me.cmbUse11.FormattingEnabled = True
        Me.cmbUse11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbUse11.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbUse11.Location = New System.Drawing.Point(288, 496)
        Me.cmbUse11.Name = "cmbUse11"
        Me.cmbUse11.Size = New System.Drawing.Size(83, 21)
        Me.cmbUse11.TabIndex = 129
        Me.cmbUse11.Tag = "1"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label13.Location = New System.Drawing.Point(84, 204)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(103, 23)
        Me.Label13.TabIndex = 151
        Me.Label13.Text = "特売仕入:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(524, 464)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(308, 23)
        Me.Label12.TabIndex = 150
        Me.Label12.Text = " 0:初期値なし  1: 本日を初期値とします"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Blue
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(524, 432)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(308, 23)
        Me.Label19.TabIndex = 149
        Me.Label19.Text = " 0:初期値なし  1: 本日を初期値とします"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label18.Location = New System.Drawing.Point(524, 143)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(135, 21)
        Me.Label18.TabIndex = 145
        Me.Label18.Text = "0:仕入～4:現金返品"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label17.Location = New System.Drawing.Point(524, 207)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(190, 21)
        Me.Label17.TabIndex = 147
        Me.Label17.Text = "0:ﾁｪｯｸなし　1:ﾁｪｯｸあり"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label14.Location = New System.Drawing.Point(524, 177)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(190, 21)
        Me.Label14.TabIndex = 146
        Me.Label14.Text = "0:ﾁｪｯｸなし　1:ﾁｪｯｸあり"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLine
        '
        Me.lblLine.BackColor = System.Drawing.Color.Black
        Me.lblLine.Location = New System.Drawing.Point(79, 130)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(770, 2)
        Me.lblLine.TabIndex = 148
        '
        'txtValue11
        '
        Me.txtValue11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtValue11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtValue11.Location = New System.Drawing.Point(481, 496)
        Me.txtValue11.MaxLength = 5
        Me.txtValue11.Name = "txtValue11"
        Me.txtValue11.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.FullHalf
        Me.txtValue11.NnsDecimal = 0
        Me.txtValue11.NnsDefault = ""
        Me.txtValue11.NnsErrValue = False
        Me.txtValue11.NnsExitCheck = True
        Me.txtValue11.NnsFormat = "0"
        Me.txtValue11.NnsMaxByte = 32767
        Me.txtValue11.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtValue11.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtValue11.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txtValue11.NnsMsg = "入力の値が正しくありません"
        Me.txtValue11.NnsNextFocus = True
        Me.txtValue11.NnsOnlyChar = ""
        Me.txtValue11.NnsSelAll = True
        Me.txtValue11.Nnsﾏｲﾅｽ = False
        Me.txtValue11.Size = New System.Drawing.Size(83, 22)
        Me.txtValue11.TabIndex = 118
        Me.txtValue11.Tag = "4"
        Me.txtValue11.Text = "12345"
        Me.txtValue11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbInit10
        '
        Me.cmbInit10.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbInit10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInit10.FormattingEnabled = True
        Me.cmbInit10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbInit10.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbInit10.Location = New System.Drawing.Point(383, 464)
        Me.cmbInit10.Name = "cmbInit10"
        Me.cmbInit10.Size = New System.Drawing.Size(83, 21)
        Me.cmbInit10.TabIndex = 106
        Me.cmbInit10.Tag = "1"
        '
        'cmbUse10
        '
        Me.cmbUse10.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbUse10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUse10.Enabled = False
        Me.cmbUse10.FormattingEnabled = True
        Me.cmbUse10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbUse10.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbUse10.Location = New System.Drawing.Point(289, 464)
        Me.cmbUse10.Name = "cmbUse10"
        Me.cmbUse10.Size = New System.Drawing.Size(83, 21)
        Me.cmbUse10.TabIndex = 128
        Me.cmbUse10.Tag = "1"
        '
        'txtValue10
        '
        Me.txtValue10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtValue10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtValue10.Location = New System.Drawing.Point(481, 464)
        Me.txtValue10.MaxLength = 1
        Me.txtValue10.Name = "txtValue10"
        Me.txtValue10.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.FullHalf
        Me.txtValue10.NnsDecimal = 0
        Me.txtValue10.NnsDefault = ""
        Me.txtValue10.NnsErrValue = False
        Me.txtValue10.NnsExitCheck = True
        Me.txtValue10.NnsFormat = "0"
        Me.txtValue10.NnsMaxByte = 32767
        Me.txtValue10.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtValue10.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtValue10.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txtValue10.NnsMsg = "入力の値が正しくありません"
        Me.txtValue10.NnsNextFocus = True
        Me.txtValue10.NnsOnlyChar = "01"
        Me.txtValue10.NnsSelAll = True
        Me.txtValue10.Nnsﾏｲﾅｽ = False
        Me.txtValue10.Size = New System.Drawing.Size(32, 22)
        Me.txtValue10.TabIndex = 117
        Me.txtValue10.Tag = "4"
        Me.txtValue10.Text = "1"
        Me.txtValue10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtValue9
        '
        Me.txtValue9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtValue9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtValue9.Location = New System.Drawing.Point(481, 432)
        Me.txtValue9.MaxLength = 1
        Me.txtValue9.Name = "txtValue9"
        Me.txtValue9.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.FullHalf
        Me.txtValue9.NnsDecimal = 0
        Me.txtValue9.NnsDefault = ""
        Me.txtValue9.NnsErrValue = False
        Me.txtValue9.NnsExitCheck = True
        Me.txtValue9.NnsFormat = "0"
        Me.txtValue9.NnsMaxByte = 32767
        Me.txtValue9.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtValue9.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtValue9.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txtValue9.NnsMsg = "入力の値が正しくありません"
        Me.txtValue9.NnsNextFocus = True
        Me.txtValue9.NnsOnlyChar = "01"
        Me.txtValue9.NnsSelAll = True
        Me.txtValue9.Nnsﾏｲﾅｽ = False
        Me.txtValue9.Size = New System.Drawing.Size(32, 22)
        Me.txtValue9.TabIndex = 116
        Me.txtValue9.Tag = "4"
        Me.txtValue9.Text = "1"
        Me.txtValue9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtValue8
        '
        Me.txtValue8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtValue8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtValue8.Location = New System.Drawing.Point(481, 368)
        Me.txtValue8.MaxLength = 0
        Me.txtValue8.Name = "txtValue8"
        Me.txtValue8.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.FullHalf
        Me.txtValue8.NnsDecimal = 0
        Me.txtValue8.NnsDefault = "0"
        Me.txtValue8.NnsErrValue = False
        Me.txtValue8.NnsExitCheck = True
        Me.txtValue8.NnsFormat = ""
        Me.txtValue8.NnsMaxByte = 32767
        Me.txtValue8.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtValue8.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtValue8.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.All
        Me.txtValue8.NnsMsg = ""
        Me.txtValue8.NnsNextFocus = True
        Me.txtValue8.NnsOnlyChar = ""
        Me.txtValue8.NnsSelAll = True
        Me.txtValue8.Nnsﾏｲﾅｽ = False
        Me.txtValue8.Size = New System.Drawing.Size(223, 22)
        Me.txtValue8.TabIndex = 115
        Me.txtValue8.Tag = "4"
        Me.txtValue8.Text = "-----"
        '
        'txtValue7
        '
        Me.txtValue7.Enabled = False
        Me.txtValue7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtValue7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtValue7.Location = New System.Drawing.Point(481, 333)
        Me.txtValue7.MaxLength = 5
        Me.txtValue7.Name = "txtValue7"
        Me.txtValue7.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.FullHalf
        Me.txtValue7.NnsDecimal = 0
        Me.txtValue7.NnsDefault = ""
        Me.txtValue7.NnsErrValue = False
        Me.txtValue7.NnsExitCheck = True
        Me.txtValue7.NnsFormat = "0"
        Me.txtValue7.NnsMaxByte = 32767
        Me.txtValue7.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtValue7.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtValue7.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txtValue7.NnsMsg = "入力の値が正しくありません"
        Me.txtValue7.NnsNextFocus = True
        Me.txtValue7.NnsOnlyChar = ""
        Me.txtValue7.NnsSelAll = True
        Me.txtValue7.Nnsﾏｲﾅｽ = False
        Me.txtValue7.Size = New System.Drawing.Size(83, 22)
        Me.txtValue7.TabIndex = 114
        Me.txtValue7.Tag = "4"
        Me.txtValue7.Text = "12345"
        Me.txtValue7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValue6
        '
        Me.txtValue6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtValue6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtValue6.Location = New System.Drawing.Point(481, 302)
        Me.txtValue6.MaxLength = 6
        Me.txtValue6.Name = "txtValue6"
        Me.txtValue6.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.FullHalf
        Me.txtValue6.NnsDecimal = 0
        Me.txtValue6.NnsDefault = ""
        Me.txtValue6.NnsErrValue = False
        Me.txtValue6.NnsExitCheck = True
        Me.txtValue6.NnsFormat = "0"
        Me.txtValue6.NnsMaxByte = 32767
        Me.txtValue6.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtValue6.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtValue6.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txtValue6.NnsMsg = "入力の値が正しくありません"
        Me.txtValue6.NnsNextFocus = True
        Me.txtValue6.NnsOnlyChar = ""
        Me.txtValue6.NnsSelAll = True
        Me.txtValue6.Nnsﾏｲﾅｽ = False
        Me.txtValue6.Size = New System.Drawing.Size(83, 22)
        Me.txtValue6.TabIndex = 113
        Me.txtValue6.Tag = "4"
        Me.txtValue6.Text = "123456"
        Me.txtValue6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValue5
        '
        Me.txtValue5.Enabled = False
        Me.txtValue5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtValue5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtValue5.Location = New System.Drawing.Point(481, 270)
        Me.txtValue5.MaxLength = 5
        Me.txtValue5.Name = "txtValue5"
        Me.txtValue5.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.FullHalf
        Me.txtValue5.NnsDecimal = 0
        Me.txtValue5.NnsDefault = ""
        Me.txtValue5.NnsErrValue = False
        Me.txtValue5.NnsExitCheck = True
        Me.txtValue5.NnsFormat = "0"
        Me.txtValue5.NnsMaxByte = 32767
        Me.txtValue5.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtValue5.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtValue5.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txtValue5.NnsMsg = "入力の値が正しくありません"
        Me.txtValue5.NnsNextFocus = True
        Me.txtValue5.NnsOnlyChar = ""
        Me.txtValue5.NnsSelAll = True
        Me.txtValue5.Nnsﾏｲﾅｽ = False
        Me.txtValue5.Size = New System.Drawing.Size(83, 22)
        Me.txtValue5.TabIndex = 112
        Me.txtValue5.Tag = "4"
        Me.txtValue5.Text = "12345"
        Me.txtValue5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtValue3
        '
        Me.txtValue3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtValue3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtValue3.Location = New System.Drawing.Point(481, 208)
        Me.txtValue3.MaxLength = 1
        Me.txtValue3.Name = "txtValue3"
        Me.txtValue3.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.FullHalf
        Me.txtValue3.NnsDecimal = 0
        Me.txtValue3.NnsDefault = "0"
        Me.txtValue3.NnsErrValue = False
        Me.txtValue3.NnsExitCheck = True
        Me.txtValue3.NnsFormat = "0"
        Me.txtValue3.NnsMaxByte = 32767
        Me.txtValue3.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtValue3.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtValue3.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txtValue3.NnsMsg = "入力の値が正しくありません"
        Me.txtValue3.NnsNextFocus = True
        Me.txtValue3.NnsOnlyChar = "01"
        Me.txtValue3.NnsSelAll = True
        Me.txtValue3.Nnsﾏｲﾅｽ = False
        Me.txtValue3.Size = New System.Drawing.Size(32, 22)
        Me.txtValue3.TabIndex = 110
        Me.txtValue3.Tag = "4"
        Me.txtValue3.Text = "1"
        Me.txtValue3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtValue2
        '
        Me.txtValue2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtValue2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtValue2.Location = New System.Drawing.Point(481, 176)
        Me.txtValue2.MaxLength = 1
        Me.txtValue2.Name = "txtValue2"
        Me.txtValue2.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.FullHalf
        Me.txtValue2.NnsDecimal = 0
        Me.txtValue2.NnsDefault = "0"
        Me.txtValue2.NnsErrValue = False
        Me.txtValue2.NnsExitCheck = True
        Me.txtValue2.NnsFormat = "0"
        Me.txtValue2.NnsMaxByte = 32767
        Me.txtValue2.NnsMaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtValue2.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtValue2.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txtValue2.NnsMsg = "入力の値が正しくありません"
        Me.txtValue2.NnsNextFocus = True
        Me.txtValue2.NnsOnlyChar = "01"
        Me.txtValue2.NnsSelAll = True
        Me.txtValue2.Nnsﾏｲﾅｽ = False
        Me.txtValue2.Size = New System.Drawing.Size(32, 22)
        Me.txtValue2.TabIndex = 109
        Me.txtValue2.Tag = "4"
        Me.txtValue2.Text = "1"
        Me.txtValue2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtValue1
        '
        Me.txtValue1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtValue1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtValue1.Location = New System.Drawing.Point(481, 143)
        Me.txtValue1.MaxLength = 1
        Me.txtValue1.Name = "txtValue1"
        Me.txtValue1.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.FullHalf
        Me.txtValue1.NnsDecimal = 0
        Me.txtValue1.NnsDefault = "0"
        Me.txtValue1.NnsErrValue = False
        Me.txtValue1.NnsExitCheck = True
        Me.txtValue1.NnsFormat = "0"
        Me.txtValue1.NnsMaxByte = 32767
        Me.txtValue1.NnsMaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.txtValue1.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtValue1.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Num
        Me.txtValue1.NnsMsg = "入力の値が正しくありません"
        Me.txtValue1.NnsNextFocus = True
        Me.txtValue1.NnsOnlyChar = "01234"
        Me.txtValue1.NnsSelAll = True
        Me.txtValue1.Nnsﾏｲﾅｽ = False
        Me.txtValue1.Size = New System.Drawing.Size(32, 22)
        Me.txtValue1.TabIndex = 108
        Me.txtValue1.Tag = "4"
        Me.txtValue1.Text = "1"
        Me.txtValue1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbInit9
        '
        Me.cmbInit9.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbInit9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInit9.FormattingEnabled = True
        Me.cmbInit9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbInit9.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbInit9.Location = New System.Drawing.Point(383, 432)
        Me.cmbInit9.Name = "cmbInit9"
        Me.cmbInit9.Size = New System.Drawing.Size(83, 21)
        Me.cmbInit9.TabIndex = 105
        Me.cmbInit9.Tag = "1"
        '
        'cmbInit8
        '
        Me.cmbInit8.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbInit8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInit8.FormattingEnabled = True
        Me.cmbInit8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbInit8.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbInit8.Location = New System.Drawing.Point(383, 368)
        Me.cmbInit8.Name = "cmbInit8"
        Me.cmbInit8.Size = New System.Drawing.Size(83, 21)
        Me.cmbInit8.TabIndex = 104
        Me.cmbInit8.Tag = "1"
        '
        'cmbInit7
        '
        Me.cmbInit7.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbInit7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInit7.FormattingEnabled = True
        Me.cmbInit7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbInit7.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbInit7.Location = New System.Drawing.Point(383, 336)
        Me.cmbInit7.Name = "cmbInit7"
        Me.cmbInit7.Size = New System.Drawing.Size(83, 21)
        Me.cmbInit7.TabIndex = 103
        Me.cmbInit7.Tag = "1"
        '
        'cmbInit6
        '
        Me.cmbInit6.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbInit6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInit6.FormattingEnabled = True
        Me.cmbInit6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbInit6.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbInit6.Location = New System.Drawing.Point(383, 304)
        Me.cmbInit6.Name = "cmbInit6"
        Me.cmbInit6.Size = New System.Drawing.Size(83, 21)
        Me.cmbInit6.TabIndex = 102
        Me.cmbInit6.Tag = "1"
        '
        'cmbInit5
        '
        Me.cmbInit5.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbInit5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInit5.FormattingEnabled = True
        Me.cmbInit5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbInit5.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbInit5.Location = New System.Drawing.Point(383, 272)
        Me.cmbInit5.Name = "cmbInit5"
        Me.cmbInit5.Size = New System.Drawing.Size(83, 21)
        Me.cmbInit5.TabIndex = 101
        Me.cmbInit5.Tag = "1"
        '
        'cmbInit4
        '
        Me.cmbInit4.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbInit4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInit4.FormattingEnabled = True
        Me.cmbInit4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbInit4.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbInit4.Location = New System.Drawing.Point(383, 240)
        Me.cmbInit4.Name = "cmbInit4"
        Me.cmbInit4.Size = New System.Drawing.Size(83, 21)
        Me.cmbInit4.TabIndex = 100
        Me.cmbInit4.Tag = "1"
        '
        'cmbInit3
        '
        Me.cmbInit3.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbInit3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInit3.FormattingEnabled = True
        Me.cmbInit3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbInit3.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbInit3.Location = New System.Drawing.Point(383, 208)
        Me.cmbInit3.Name = "cmbInit3"
        Me.cmbInit3.Size = New System.Drawing.Size(83, 21)
        Me.cmbInit3.TabIndex = 99
        Me.cmbInit3.Tag = "1"
        '
        'cmbInit2
        '
        Me.cmbInit2.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbInit2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInit2.FormattingEnabled = True
        Me.cmbInit2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbInit2.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbInit2.Location = New System.Drawing.Point(383, 176)
        Me.cmbInit2.Name = "cmbInit2"
        Me.cmbInit2.Size = New System.Drawing.Size(83, 21)
        Me.cmbInit2.TabIndex = 98
        Me.cmbInit2.Tag = "1"
        '
        'cmbInit1
        '
        Me.cmbInit1.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbInit1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInit1.FormattingEnabled = True
        Me.cmbInit1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbInit1.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbInit1.Location = New System.Drawing.Point(383, 143)
        Me.cmbInit1.Name = "cmbInit1"
        Me.cmbInit1.Size = New System.Drawing.Size(83, 21)
        Me.cmbInit1.TabIndex = 97
        Me.cmbInit1.Tag = "1"
        '
        'cmbUse9
        '
        Me.cmbUse9.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbUse9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUse9.Enabled = False
        Me.cmbUse9.FormattingEnabled = True
        Me.cmbUse9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbUse9.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbUse9.Location = New System.Drawing.Point(289, 432)
        Me.cmbUse9.Name = "cmbUse9"
        Me.cmbUse9.Size = New System.Drawing.Size(83, 21)
        Me.cmbUse9.TabIndex = 127
        Me.cmbUse9.Tag = "1"
        '
        'cmbUse8
        '
        Me.cmbUse8.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbUse8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUse8.Enabled = False
        Me.cmbUse8.FormattingEnabled = True
        Me.cmbUse8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbUse8.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbUse8.Location = New System.Drawing.Point(289, 368)
        Me.cmbUse8.Name = "cmbUse8"
        Me.cmbUse8.Size = New System.Drawing.Size(83, 21)
        Me.cmbUse8.TabIndex = 126
        Me.cmbUse8.Tag = "1"
        '
        'cmbUse7
        '
        Me.cmbUse7.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbUse7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUse7.Enabled = False
        Me.cmbUse7.FormattingEnabled = True
        Me.cmbUse7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbUse7.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbUse7.Location = New System.Drawing.Point(289, 336)
        Me.cmbUse7.Name = "cmbUse7"
        Me.cmbUse7.Size = New System.Drawing.Size(83, 21)
        Me.cmbUse7.TabIndex = 125
        Me.cmbUse7.Tag = "1"
        '
        'cmbUse6
        '
        Me.cmbUse6.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbUse6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUse6.Enabled = False
        Me.cmbUse6.FormattingEnabled = True
        Me.cmbUse6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbUse6.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbUse6.Location = New System.Drawing.Point(289, 304)
        Me.cmbUse6.Name = "cmbUse6"
        Me.cmbUse6.Size = New System.Drawing.Size(83, 21)
        Me.cmbUse6.TabIndex = 124
        Me.cmbUse6.Tag = "1"
        '
        'cmbUse5
        '
        Me.cmbUse5.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbUse5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUse5.Enabled = False
        Me.cmbUse5.FormattingEnabled = True
        Me.cmbUse5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbUse5.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbUse5.Location = New System.Drawing.Point(289, 272)
        Me.cmbUse5.Name = "cmbUse5"
        Me.cmbUse5.Size = New System.Drawing.Size(83, 21)
        Me.cmbUse5.TabIndex = 123
        Me.cmbUse5.Tag = "1"
        '
        'cmbUse4
        '
        Me.cmbUse4.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbUse4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUse4.FormattingEnabled = True
        Me.cmbUse4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbUse4.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbUse4.Location = New System.Drawing.Point(289, 240)
        Me.cmbUse4.Name = "cmbUse4"
        Me.cmbUse4.Size = New System.Drawing.Size(83, 21)
        Me.cmbUse4.TabIndex = 122
        Me.cmbUse4.Tag = "1"
        '
        'cmbUse3
        '
        Me.cmbUse3.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbUse3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUse3.FormattingEnabled = True
        Me.cmbUse3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbUse3.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbUse3.Location = New System.Drawing.Point(289, 208)
        Me.cmbUse3.Name = "cmbUse3"
        Me.cmbUse3.Size = New System.Drawing.Size(83, 21)
        Me.cmbUse3.TabIndex = 121
        Me.cmbUse3.Tag = "1"
        '
        'cmbUse2
        '
        Me.cmbUse2.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbUse2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUse2.FormattingEnabled = True
        Me.cmbUse2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbUse2.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbUse2.Location = New System.Drawing.Point(289, 176)
        Me.cmbUse2.Name = "cmbUse2"
        Me.cmbUse2.Size = New System.Drawing.Size(83, 21)
        Me.cmbUse2.TabIndex = 120
        Me.cmbUse2.Tag = "1"
        '
        'cmbUse1
        '
        Me.cmbUse1.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cmbUse1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUse1.Enabled = False
        Me.cmbUse1.FormattingEnabled = True
        Me.cmbUse1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cmbUse1.Items.AddRange(New Object() {"する", "しない"})
        Me.cmbUse1.Location = New System.Drawing.Point(289, 143)
        Me.cmbUse1.Name = "cmbUse1"
        Me.cmbUse1.Size = New System.Drawing.Size(83, 21)
        Me.cmbUse1.TabIndex = 119
        Me.cmbUse1.Tag = "1"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label16.Location = New System.Drawing.Point(485, 108)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(70, 23)
        Me.Label16.TabIndex = 144
        Me.Label16.Text = "初期値"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label15.Location = New System.Drawing.Point(192, 95)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 36)
        Me.Label15.TabIndex = 141
        Me.Label15.Text = "実行後の　フォーカス"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label11.Location = New System.Drawing.Point(388, 91)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 40)
        Me.Label11.TabIndex = 143
        Me.Label11.Text = "実行後の初期化"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.Location = New System.Drawing.Point(289, 108)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 23)
        Me.Label10.TabIndex = 142
        Me.Label10.Text = "使用"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Location = New System.Drawing.Point(84, 492)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 23)
        Me.Label9.TabIndex = 140
        Me.Label9.Text = "伝票番号:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.Location = New System.Drawing.Point(80, 460)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(107, 23)
        Me.Label8.TabIndex = 139
        Me.Label8.Text = "伝票日付:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Location = New System.Drawing.Point(84, 428)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 23)
        Me.Label7.TabIndex = 138
        Me.Label7.Text = "処理日付:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.Location = New System.Drawing.Point(84, 364)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 23)
        Me.Label6.TabIndex = 137
        Me.Label6.Text = "備考:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Location = New System.Drawing.Point(84, 332)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(103, 23)
        Me.Label5.TabIndex = 136
        Me.Label5.Text = "担当者:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Location = New System.Drawing.Point(84, 300)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 23)
        Me.Label4.TabIndex = 135
        Me.Label4.Text = "仕入先:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Location = New System.Drawing.Point(84, 268)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 23)
        Me.Label3.TabIndex = 134
        Me.Label3.Text = "店舗:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Location = New System.Drawing.Point(84, 172)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 23)
        Me.Label2.TabIndex = 132
        Me.Label2.Text = "委託仕入:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(84, 236)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 23)
        Me.Label1.TabIndex = 133
        Me.Label1.Text = "伝票印刷:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSDate
        '
        Me.lblSDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSDate.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSDate.Location = New System.Drawing.Point(84, 139)
        Me.lblSDate.Name = "lblSDate"
        Me.lblSDate.Size = New System.Drawing.Size(103, 23)
        Me.lblSDate.TabIndex = 131
        Me.lblSDate.Text = "区分:"
        Me.lblSDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbn12)
        Me.GroupBox1.Controls.Add(Me.rbn11)
        Me.GroupBox1.Controls.Add(Me.rbn10)
        Me.GroupBox1.Controls.Add(Me.rbn9)
        Me.GroupBox1.Controls.Add(Me.rbn8)
        Me.GroupBox1.Controls.Add(Me.rbn7)
        Me.GroupBox1.Controls.Add(Me.rbn6)
        Me.GroupBox1.Controls.Add(Me.rbn5)
        Me.GroupBox1.Controls.Add(Me.rbn4)
        Me.GroupBox1.Controls.Add(Me.rbn3)
        Me.GroupBox1.Controls.Add(Me.rbn2)
        Me.GroupBox1.Controls.Add(Me.rbn1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Location = New System.Drawing.Point(201, 130)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(61, 386)
        Me.GroupBox1.TabIndex = 130
        Me.GroupBox1.TabStop = False
        '
        'rbn12
        '
        Me.rbn12.AutoSize = True
        Me.rbn12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbn12.Location = New System.Drawing.Point(24, 272)
        Me.rbn12.Name = "rbn12"
        Me.rbn12.Size = New System.Drawing.Size(14, 13)
        Me.rbn12.TabIndex = 11
        Me.rbn12.TabStop = True
        Me.rbn12.UseVisualStyleBackColor = True
        '
        'rbn11
        '
        Me.rbn11.AutoSize = True
        Me.rbn11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbn11.Location = New System.Drawing.Point(23, 368)
        Me.rbn11.Name = "rbn11"
        Me.rbn11.Size = New System.Drawing.Size(14, 13)
        Me.rbn11.TabIndex = 10
        Me.rbn11.TabStop = True
        Me.rbn11.UseVisualStyleBackColor = True
        '
        'rbn10
        '
        Me.rbn10.AutoSize = True
        Me.rbn10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbn10.Location = New System.Drawing.Point(23, 336)
        Me.rbn10.Name = "rbn10"
        Me.rbn10.Size = New System.Drawing.Size(14, 13)
        Me.rbn10.TabIndex = 9
        Me.rbn10.TabStop = True
        Me.rbn10.UseVisualStyleBackColor = True
        '
        'rbn9
        '
        Me.rbn9.AutoSize = True
        Me.rbn9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbn9.Location = New System.Drawing.Point(24, 304)
        Me.rbn9.Name = "rbn9"
        Me.rbn9.Size = New System.Drawing.Size(14, 13)
        Me.rbn9.TabIndex = 8
        Me.rbn9.TabStop = True
        Me.rbn9.UseVisualStyleBackColor = True
        '
        'rbn8
        '
        Me.rbn8.AutoSize = True
        Me.rbn8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbn8.Location = New System.Drawing.Point(23, 240)
        Me.rbn8.Name = "rbn8"
        Me.rbn8.Size = New System.Drawing.Size(14, 13)
        Me.rbn8.TabIndex = 7
        Me.rbn8.TabStop = True
        Me.rbn8.UseVisualStyleBackColor = True
        '
        'rbn7
        '
        Me.rbn7.AutoSize = True
        Me.rbn7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbn7.Location = New System.Drawing.Point(23, 208)
        Me.rbn7.Name = "rbn7"
        Me.rbn7.Size = New System.Drawing.Size(14, 13)
        Me.rbn7.TabIndex = 6
        Me.rbn7.TabStop = True
        Me.rbn7.UseVisualStyleBackColor = True
        '
        'rbn6
        '
        Me.rbn6.AutoSize = True
        Me.rbn6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbn6.Location = New System.Drawing.Point(23, 176)
        Me.rbn6.Name = "rbn6"
        Me.rbn6.Size = New System.Drawing.Size(14, 13)
        Me.rbn6.TabIndex = 5
        Me.rbn6.TabStop = True
        Me.rbn6.UseVisualStyleBackColor = True
        '
        'rbn5
        '
        Me.rbn5.AutoSize = True
        Me.rbn5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbn5.Location = New System.Drawing.Point(23, 144)
        Me.rbn5.Name = "rbn5"
        Me.rbn5.Size = New System.Drawing.Size(14, 13)
        Me.rbn5.TabIndex = 4
        Me.rbn5.TabStop = True
        Me.rbn5.UseVisualStyleBackColor = True
        '
        'rbn4
        '
        Me.rbn4.AutoSize = True
        Me.rbn4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbn4.Location = New System.Drawing.Point(23, 112)
        Me.rbn4.Name = "rbn4"
        Me.rbn4.Size = New System.Drawing.Size(14, 13)
        Me.rbn4.TabIndex = 3
        Me.rbn4.TabStop = True
        Me.rbn4.UseVisualStyleBackColor = True
        '
        'rbn3
        '
        Me.rbn3.AutoSize = True
        Me.rbn3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbn3.Location = New System.Drawing.Point(23, 80)
        Me.rbn3.Name = "rbn3"
        Me.rbn3.Size = New System.Drawing.Size(14, 13)
        Me.rbn3.TabIndex = 2
        Me.rbn3.TabStop = True
        Me.rbn3.UseVisualStyleBackColor = True
        '
        'rbn2
        '
        Me.rbn2.AutoSize = True
        Me.rbn2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbn2.Location = New System.Drawing.Point(23, 48)
        Me.rbn2.Name = "rbn2"
        Me.rbn2.Size = New System.Drawing.Size(14, 13)
        Me.rbn2.TabIndex = 1
        Me.rbn2.TabStop = True
        Me.rbn2.UseVisualStyleBackColor = True
        '
        'rbn1
        '
        Me.rbn1.AutoSize = True
        Me.rbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbn1.Location = New System.Drawing.Point(23, 16)
        Me.rbn1.Name = "rbn1"
        Me.rbn1.Size = New System.Drawing.Size(14, 13)
        Me.rbn1.TabIndex = 0
        Me.rbn1.TabStop = True
        Me.rbn1.UseVisualStyleBackColor = True
        '
        'frmMT0302_設定
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(929, 621)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtValue12)
        Me.Controls.Add(Me.cmbInit12)
        Me.Controls.Add(Me.cmbUse12)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txtValue4)
        Me.Controls.Add(Me.cmbInit11)
        Me.Controls.Add(Me.cmbUse11)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lblLine)
        Me.Controls.Add(Me.txtValue11)
        Me.Controls.Add(Me.cmbInit10)
        Me.Controls.Add(Me.cmbUse10)
        Me.Controls.Add(Me.txtValue10)
        Me.Controls.Add(Me.txtValue9)
        Me.Controls.Add(Me.txtValue8)
        Me.Controls.Add(Me.txtValue7)
        Me.Controls.Add(Me.txtValue6)
        Me.Controls.Add(Me.txtValue5)
        Me.Controls.Add(Me.txtValue3)
        Me.Controls.Add(Me.txtValue2)
        Me.Controls.Add(Me.txtValue1)
        Me.Controls.Add(Me.cmbInit9)
        Me.Controls.Add(Me.cmbInit8)
        Me.Controls.Add(Me.cmbInit7)
        Me.Controls.Add(Me.cmbInit6)
        Me.Controls.Add(Me.cmbInit5)
        Me.Controls.Add(Me.cmbInit4)
        Me.Controls.Add(Me.cmbInit3)
        Me.Controls.Add(Me.cmbInit2)
        Me.Controls.Add(Me.cmbInit1)
        Me.Controls.Add(Me.cmbUse9)
        Me.Controls.Add(Me.cmbUse8)
        Me.Controls.Add(Me.cmbUse7)
        Me.Controls.Add(Me.cmbUse6)
        Me.Controls.Add(Me.cmbUse5)
        Me.Controls.Add(Me.cmbUse4)
        Me.Controls.Add(Me.cmbUse3)
        Me.Controls.Add(Me.cmbUse2)
        Me.Controls.Add(Me.cmbUse1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblSDate)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CntHP)
        Me.Controls.Add(Me.CntFP)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KeyPreview = True
        Me.Name = "frmMT0302_設定"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "運用設定"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CntFP As cntFkeyPanel86.cntFkeyPanel86
    Friend WithEvents CntHP As cntHaedPanel86.cntHeadPanel86
    Friend WithEvents txtValue12 As NnsTextBox.NnsTextBox
    Friend WithEvents cmbInit12 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbUse12 As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtValue4 As NnsTextBox.NnsTextBox
    Friend WithEvents cmbInit11 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbUse11 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblLine As System.Windows.Forms.Label
    Friend WithEvents txtValue11 As NnsTextBox.NnsTextBox
    Friend WithEvents cmbInit10 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbUse10 As System.Windows.Forms.ComboBox
    Friend WithEvents txtValue10 As NnsTextBox.NnsTextBox
    Friend WithEvents txtValue9 As NnsTextBox.NnsTextBox
    Friend WithEvents txtValue8 As NnsTextBox.NnsTextBox
    Friend WithEvents txtValue7 As NnsTextBox.NnsTextBox
    Friend WithEvents txtValue6 As NnsTextBox.NnsTextBox
    Friend WithEvents txtValue5 As NnsTextBox.NnsTextBox
    Friend WithEvents txtValue3 As NnsTextBox.NnsTextBox
    Friend WithEvents txtValue2 As NnsTextBox.NnsTextBox
    Friend WithEvents txtValue1 As NnsTextBox.NnsTextBox
    Friend WithEvents cmbInit9 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbInit8 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbInit7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbInit6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbInit5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbInit4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbInit3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbInit2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbInit1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbUse9 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbUse8 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbUse7 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbUse6 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbUse5 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbUse4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbUse3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbUse2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbUse1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblSDate As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbn12 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn11 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn10 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn9 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn8 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn7 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn6 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbn1 As System.Windows.Forms.RadioButton
End Class
