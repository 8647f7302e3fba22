Partial Public Class H0509YS
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeMonthRowsAndKeys()
        '
        'lblメーカーNmFrom
        '
        Me.lblメーカーNmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblメーカーNmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblメーカーNmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblメーカーNmFrom.Location = New System.Drawing.Point(120, 395)
        Me.lblメーカーNmFrom.Name = "lblメーカーNmFrom"
        Me.lblメーカーNmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lblメーカーNmFrom.TabIndex = 576
        Me.lblメーカーNmFrom.Text = "　"
        Me.lblメーカーNmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblメーカーNmFrom.Visible = False
        '
        'lblメーカーから
        '
        Me.lblメーカーから.BackColor = System.Drawing.Color.Transparent
        Me.lblメーカーから.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblメーカーから.Enabled = False
        Me.lblメーカーから.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblメーカーから.Location = New System.Drawing.Point(324, 383)
        Me.lblメーカーから.Name = "lblメーカーから"
        Me.lblメーカーから.Size = New System.Drawing.Size(30, 28)
        Me.lblメーカーから.TabIndex = 575
        Me.lblメーカーから.Text = "～"
        Me.lblメーカーから.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblメーカーから.Visible = False
        '
        'txtメーカーTo
        '
        Me.txtメーカーTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtメーカーTo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtメーカーTo.Location = New System.Drawing.Point(356, 384)
        Me.txtメーカーTo.MaxLength = 9
        Me.txtメーカーTo.Name = "txtメーカーTo"
        Me.txtメーカーTo.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtメーカーTo.NnsDecimal = 0
        Me.txtメーカーTo.NnsDefault = "0"
        Me.txtメーカーTo.NnsErrValue = False
        Me.txtメーカーTo.NnsExitCheck = True
        Me.txtメーカーTo.NnsFormat = "########0"
        Me.txtメーカーTo.NnsMaxByte = 9
        Me.txtメーカーTo.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtメーカーTo.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtメーカーTo.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_ENTER
        Me.txtメーカーTo.NnsMsg = "入力は 0-999999999 です。"
        Me.txtメーカーTo.NnsNextFocus = True
        Me.txtメーカーTo.NnsOnlyChar = ""
        Me.txtメーカーTo.NnsSelAll = True
        Me.txtメーカーTo.Nnsﾏｲﾅｽ = False
        Me.txtメーカーTo.Size = New System.Drawing.Size(183, 28)
        Me.txtメーカーTo.TabIndex = 526
        Me.txtメーカーTo.Tag = "16"
        Me.txtメーカーTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtメーカーTo.Visible = False
        '
        'lblメーカー
        '
        Me.lblメーカー.BackColor = System.Drawing.Color.Transparent
        Me.lblメーカー.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblメーカー.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblメーカー.Location = New System.Drawing.Point(-32, 383)
        Me.lblメーカー.Name = "lblメーカー"
        Me.lblメーカー.Size = New System.Drawing.Size(150, 28)
        Me.lblメーカー.TabIndex = 574
        Me.lblメーカー.Tag = "13"
        Me.lblメーカー.Text = "メーカー:"
        Me.lblメーカー.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblメーカー.Visible = False
        '
        'txtメーカーFrom
        '
        Me.txtメーカーFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtメーカーFrom.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtメーカーFrom.Location = New System.Drawing.Point(120, 383)
        Me.txtメーカーFrom.MaxLength = 9
        Me.txtメーカーFrom.Name = "txtメーカーFrom"
        Me.txtメーカーFrom.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txtメーカーFrom.NnsDecimal = 0
        Me.txtメーカーFrom.NnsDefault = "0"
        Me.txtメーカーFrom.NnsErrValue = False
        Me.txtメーカーFrom.NnsExitCheck = True
        Me.txtメーカーFrom.NnsFormat = "########0"
        Me.txtメーカーFrom.NnsMaxByte = 9
        Me.txtメーカーFrom.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtメーカーFrom.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtメーカーFrom.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_ENTER
        Me.txtメーカーFrom.NnsMsg = "入力は 0-999999999 です。"
        Me.txtメーカーFrom.NnsNextFocus = True
        Me.txtメーカーFrom.NnsOnlyChar = ""
        Me.txtメーカーFrom.NnsSelAll = True
        Me.txtメーカーFrom.Nnsﾏｲﾅｽ = False
        Me.txtメーカーFrom.Size = New System.Drawing.Size(183, 28)
        Me.txtメーカーFrom.TabIndex = 525
        Me.txtメーカーFrom.Tag = "15"
        Me.txtメーカーFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtメーカーFrom.Visible = False
        '
        'cboメーカーFrom
        '
        Me.cboメーカーFrom.BackColor = System.Drawing.SystemColors.Window
        Me.cboメーカーFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboメーカーFrom.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboメーカーFrom.FormattingEnabled = True
        Me.cboメーカーFrom.IntegralHeight = False
        Me.cboメーカーFrom.Location = New System.Drawing.Point(304, 383)
        Me.cboメーカーFrom.Name = "cboメーカーFrom"
        Me.cboメーカーFrom.Size = New System.Drawing.Size(20, 28)
        Me.cboメーカーFrom.TabIndex = 578
        Me.cboメーカーFrom.TabStop = False
        Me.cboメーカーFrom.Visible = False
        '
        'lbl仕入先Note
        '
        Me.lbl仕入先Note.AutoEllipsis = True
        Me.lbl仕入先Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl仕入先Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入先Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl仕入先Note.Location = New System.Drawing.Point(120, 360)
        Me.lbl仕入先Note.Name = "lbl仕入先Note"
        Me.lbl仕入先Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl仕入先Note.TabIndex = 573
        Me.lbl仕入先Note.Text = "lbl仕入先Note"
        Me.lbl仕入先Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl仕入先Note.Visible = False
        '
        'lbl仕入先NmTo
        '
        Me.lbl仕入先NmTo.AutoEllipsis = True
        Me.lbl仕入先NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl仕入先NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入先NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入先NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl仕入先NmTo.Location = New System.Drawing.Point(356, 348)
        Me.lbl仕入先NmTo.Name = "lbl仕入先NmTo"
        Me.lbl仕入先NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl仕入先NmTo.TabIndex = 570
        Me.lbl仕入先NmTo.Text = "　"
        Me.lbl仕入先NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl仕入先NmTo.Visible = False
        '
        'lbl仕入先NmFrom
        '
        Me.lbl仕入先NmFrom.AutoEllipsis = True
        Me.lbl仕入先NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl仕入先NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入先NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入先NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl仕入先NmFrom.Location = New System.Drawing.Point(120, 347)
        Me.lbl仕入先NmFrom.Name = "lbl仕入先NmFrom"
        Me.lbl仕入先NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl仕入先NmFrom.TabIndex = 569
        Me.lbl仕入先NmFrom.Text = "　"
        Me.lbl仕入先NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl仕入先NmFrom.Visible = False
        '
        'lbl仕入先から
        '
        Me.lbl仕入先から.BackColor = System.Drawing.Color.Transparent
        Me.lbl仕入先から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入先から.Enabled = False
        Me.lbl仕入先から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入先から.Location = New System.Drawing.Point(324, 335)
        Me.lbl仕入先から.Name = "lbl仕入先から"
        Me.lbl仕入先から.Size = New System.Drawing.Size(30, 28)
        Me.lbl仕入先から.TabIndex = 568
        Me.lbl仕入先から.Text = "～"
        Me.lbl仕入先から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl仕入先から.Visible = False
        '
        'txt仕入先To
        '
        Me.txt仕入先To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入先To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt仕入先To.Location = New System.Drawing.Point(356, 336)
        Me.txt仕入先To.MaxLength = 5
        Me.txt仕入先To.Name = "txt仕入先To"
        Me.txt仕入先To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txt仕入先To.NnsDecimal = 0
        Me.txt仕入先To.NnsDefault = "0"
        Me.txt仕入先To.NnsErrValue = False
        Me.txt仕入先To.NnsExitCheck = True
        Me.txt仕入先To.NnsFormat = "###0"
        Me.txt仕入先To.NnsMaxByte = 6
        Me.txt仕入先To.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt仕入先To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt仕入先To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_ENTER
        Me.txt仕入先To.NnsMsg = "入力は 0-999999 です。"
        Me.txt仕入先To.NnsNextFocus = True
        Me.txt仕入先To.NnsOnlyChar = ""
        Me.txt仕入先To.NnsSelAll = True
        Me.txt仕入先To.Nnsﾏｲﾅｽ = False
        Me.txt仕入先To.Size = New System.Drawing.Size(183, 28)
        Me.txt仕入先To.TabIndex = 524
        Me.txt仕入先To.Tag = "14"
        Me.txt仕入先To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt仕入先To.Visible = False
        '
        'lbl仕入先
        '
        Me.lbl仕入先.BackColor = System.Drawing.Color.Transparent
        Me.lbl仕入先.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入先.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入先.Location = New System.Drawing.Point(-32, 335)
        Me.lbl仕入先.Name = "lbl仕入先"
        Me.lbl仕入先.Size = New System.Drawing.Size(150, 28)
        Me.lbl仕入先.TabIndex = 567
        Me.lbl仕入先.Tag = "11"
        Me.lbl仕入先.Text = "仕入先:"
        Me.lbl仕入先.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl仕入先.Visible = False
        '
        'txt仕入先From
        '
        Me.txt仕入先From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入先From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt仕入先From.Location = New System.Drawing.Point(120, 335)
        Me.txt仕入先From.MaxLength = 4
        Me.txt仕入先From.Name = "txt仕入先From"
        Me.txt仕入先From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txt仕入先From.NnsDecimal = 0
        Me.txt仕入先From.NnsDefault = "0"
        Me.txt仕入先From.NnsErrValue = False
        Me.txt仕入先From.NnsExitCheck = True
        Me.txt仕入先From.NnsFormat = "###0"
        Me.txt仕入先From.NnsMaxByte = 6
        Me.txt仕入先From.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt仕入先From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt仕入先From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_ENTER
        Me.txt仕入先From.NnsMsg = "入力は 0-999999 です。"
        Me.txt仕入先From.NnsNextFocus = True
        Me.txt仕入先From.NnsOnlyChar = ""
        Me.txt仕入先From.NnsSelAll = True
        Me.txt仕入先From.Nnsﾏｲﾅｽ = False
        Me.txt仕入先From.Size = New System.Drawing.Size(183, 28)
        Me.txt仕入先From.TabIndex = 523
        Me.txt仕入先From.Tag = "13"
        Me.txt仕入先From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt仕入先From.Visible = False
        '
        'cbo仕入先from
        '
        Me.cbo仕入先from.BackColor = System.Drawing.SystemColors.Window
        Me.cbo仕入先from.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo仕入先from.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo仕入先from.FormattingEnabled = True
        Me.cbo仕入先from.IntegralHeight = False
        Me.cbo仕入先from.Location = New System.Drawing.Point(304, 335)
        Me.cbo仕入先from.Name = "cbo仕入先from"
        Me.cbo仕入先from.Size = New System.Drawing.Size(20, 28)
        Me.cbo仕入先from.TabIndex = 571
        Me.cbo仕入先from.TabStop = False
        Me.cbo仕入先from.Visible = False
        '
        'cboメーカーTo
        '
        Me.cboメーカーTo.BackColor = System.Drawing.SystemColors.Control
        Me.cboメーカーTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboメーカーTo.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboメーカーTo.FormattingEnabled = True
        Me.cboメーカーTo.IntegralHeight = False
        Me.cboメーカーTo.Location = New System.Drawing.Point(540, 384)
        Me.cboメーカーTo.Name = "cboメーカーTo"
        Me.cboメーカーTo.Size = New System.Drawing.Size(20, 28)
        Me.cboメーカーTo.TabIndex = 579
        Me.cboメーカーTo.TabStop = False
        Me.cboメーカーTo.Visible = False
        '
        'cbo仕入先To
        '
        Me.cbo仕入先To.BackColor = System.Drawing.SystemColors.Window
        Me.cbo仕入先To.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo仕入先To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo仕入先To.FormattingEnabled = True
        Me.cbo仕入先To.IntegralHeight = False
        Me.cbo仕入先To.Location = New System.Drawing.Point(540, 336)
        Me.cbo仕入先To.Name = "cbo仕入先To"
        Me.cbo仕入先To.Size = New System.Drawing.Size(20, 28)
        Me.cbo仕入先To.TabIndex = 572
        Me.cbo仕入先To.TabStop = False
        Me.cbo仕入先To.Visible = False
        '
        'lbl日付から
        '
        Me.lbl日付から.BackColor = System.Drawing.Color.Transparent
        Me.lbl日付から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl日付から.Enabled = False
        Me.lbl日付から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl日付から.Location = New System.Drawing.Point(324, 140)
        Me.lbl日付から.Name = "lbl日付から"
        Me.lbl日付から.Size = New System.Drawing.Size(30, 28)
        Me.lbl日付から.TabIndex = 581
        Me.lbl日付から.Text = "～～"
        Me.lbl日付から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl日付から.Visible = False
        '
        'txt日付To
        '
        Me.txt日付To.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt日付To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt日付To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt日付To.Location = New System.Drawing.Point(92, 138)
        Me.txt日付To.MaxLength = 8
        Me.txt日付To.Name = "txt日付To"
        Me.txt日付To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txt日付To.NnsDecimal = 0
        Me.txt日付To.NnsDefault = ""
        Me.txt日付To.NnsErrValue = False
        Me.txt日付To.NnsExitCheck = True
        Me.txt日付To.NnsFormat = "0000/00/00"
        Me.txt日付To.NnsMaxByte = 8
        Me.txt日付To.NnsMaxValue = New Decimal(New Integer() {22222222, 0, 0, 0})
        Me.txt日付To.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt日付To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_DATE
        Me.txt日付To.NnsMsg = "入力は 日付 です。"
        Me.txt日付To.NnsNextFocus = True
        Me.txt日付To.NnsOnlyChar = ""
        Me.txt日付To.NnsSelAll = True
        Me.txt日付To.Nnsﾏｲﾅｽ = False
        Me.txt日付To.Size = New System.Drawing.Size(183, 28)
        Me.txt日付To.TabIndex = 515
        Me.txt日付To.Tag = "6"
        Me.txt日付To.Text = "12345678901234"
        Me.txt日付To.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt日付To.Visible = False
        '
        'lbl日付Note
        '
        Me.lbl日付Note.AutoEllipsis = True
        Me.lbl日付Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl日付Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl日付Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl日付Note.Location = New System.Drawing.Point(120, 168)
        Me.lbl日付Note.Name = "lbl日付Note"
        Me.lbl日付Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl日付Note.TabIndex = 563
        Me.lbl日付Note.Text = "lbl日付Note"
        Me.lbl日付Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl日付Note.Visible = False
        '
        'lbl日付NmTo
        '
        Me.lbl日付NmTo.AutoEllipsis = True
        Me.lbl日付NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl日付NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl日付NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl日付NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl日付NmTo.Location = New System.Drawing.Point(356, 152)
        Me.lbl日付NmTo.Name = "lbl日付NmTo"
        Me.lbl日付NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl日付NmTo.TabIndex = 583
        Me.lbl日付NmTo.Text = "　"
        Me.lbl日付NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl日付NmTo.Visible = False
        '
        'txt年月To
        '
        Me.txt年月To.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt年月To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt年月To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt年月To.Location = New System.Drawing.Point(704, 138)
        Me.txt年月To.MaxLength = 8
        Me.txt年月To.Name = "txt年月To"
        Me.txt年月To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txt年月To.NnsDecimal = 0
        Me.txt年月To.NnsDefault = "1"
        Me.txt年月To.NnsErrValue = False
        Me.txt年月To.NnsExitCheck = True
        Me.txt年月To.NnsFormat = "0000/00"
        Me.txt年月To.NnsMaxByte = 7
        Me.txt年月To.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt年月To.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt年月To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_JPDATE
        Me.txt年月To.NnsMsg = "入力は 年月 です。"
        Me.txt年月To.NnsNextFocus = True
        Me.txt年月To.NnsOnlyChar = ""
        Me.txt年月To.NnsSelAll = True
        Me.txt年月To.Nnsﾏｲﾅｽ = False
        Me.txt年月To.Size = New System.Drawing.Size(183, 28)
        Me.txt年月To.TabIndex = 513
        Me.txt年月To.Tag = "4"
        Me.txt年月To.Text = "12345678901234"
        Me.txt年月To.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt年月To.Visible = False
        '
        'lbl年月NmTo
        '
        Me.lbl年月NmTo.AutoEllipsis = True
        Me.lbl年月NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月NmTo.Location = New System.Drawing.Point(956, 148)
        Me.lbl年月NmTo.Name = "lbl年月NmTo"
        Me.lbl年月NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl年月NmTo.TabIndex = 588
        Me.lbl年月NmTo.Text = "　"
        Me.lbl年月NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月NmTo.Visible = False
        '
        'lbl年月から
        '
        Me.lbl年月から.BackColor = System.Drawing.Color.Transparent
        Me.lbl年月から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月から.Enabled = False
        Me.lbl年月から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月から.Location = New System.Drawing.Point(924, 140)
        Me.lbl年月から.Name = "lbl年月から"
        Me.lbl年月から.Size = New System.Drawing.Size(30, 28)
        Me.lbl年月から.TabIndex = 587
        Me.lbl年月から.Text = "～～"
        Me.lbl年月から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl年月から.Visible = False
        '
        'lbl年月NmFrom
        '
        Me.lbl年月NmFrom.AutoEllipsis = True
        Me.lbl年月NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月NmFrom.Location = New System.Drawing.Point(720, 148)
        Me.lbl年月NmFrom.Name = "lbl年月NmFrom"
        Me.lbl年月NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl年月NmFrom.TabIndex = 585
        Me.lbl年月NmFrom.Text = "　"
        Me.lbl年月NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月NmFrom.Visible = False
        '
        'lbl年月
        '
        Me.lbl年月.BackColor = System.Drawing.Color.Transparent
        Me.lbl年月.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月.Location = New System.Drawing.Point(568, 139)
        Me.lbl年月.Name = "lbl年月"
        Me.lbl年月.Size = New System.Drawing.Size(150, 28)
        Me.lbl年月.TabIndex = 584
        Me.lbl年月.Tag = "3"
        Me.lbl年月.Text = "年月:"
        Me.lbl年月.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl年月.Visible = False
        '
        'txt年月From
        '
        Me.txt年月From.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt年月From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt年月From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt年月From.Location = New System.Drawing.Point(456, 138)
        Me.txt年月From.MaxLength = 8
        Me.txt年月From.Name = "txt年月From"
        Me.txt年月From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txt年月From.NnsDecimal = 0
        Me.txt年月From.NnsDefault = "1"
        Me.txt年月From.NnsErrValue = False
        Me.txt年月From.NnsExitCheck = True
        Me.txt年月From.NnsFormat = "0000/00"
        Me.txt年月From.NnsMaxByte = 7
        Me.txt年月From.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt年月From.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txt年月From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_JPDATE
        Me.txt年月From.NnsMsg = "入力は 年月 です。"
        Me.txt年月From.NnsNextFocus = True
        Me.txt年月From.NnsOnlyChar = ""
        Me.txt年月From.NnsSelAll = True
        Me.txt年月From.Nnsﾏｲﾅｽ = False
        Me.txt年月From.Size = New System.Drawing.Size(183, 28)
        Me.txt年月From.TabIndex = 512
        Me.txt年月From.Tag = "3"
        Me.txt年月From.Text = "12345678901234"
        Me.txt年月From.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt年月From.Visible = False
        '
        'lbl年月Note
        '
        Me.lbl年月Note.AutoEllipsis = True
        Me.lbl年月Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl年月Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月Note.Location = New System.Drawing.Point(724, 164)
        Me.lbl年月Note.Name = "lbl年月Note"
        Me.lbl年月Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl年月Note.TabIndex = 586
        Me.lbl年月Note.Text = "lbl年月Note"
        Me.lbl年月Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月Note.Visible = False
        '
        'cbo年月To
        '
        Me.cbo年月To.BackColor = System.Drawing.SystemColors.Window
        Me.cbo年月To.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo年月To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo年月To.FormattingEnabled = True
        Me.cbo年月To.IntegralHeight = False
        Me.cbo年月To.Location = New System.Drawing.Point(956, 140)
        Me.cbo年月To.Name = "cbo年月To"
        Me.cbo年月To.Size = New System.Drawing.Size(20, 28)
        Me.cbo年月To.TabIndex = 508
        Me.cbo年月To.TabStop = False
        Me.cbo年月To.Tag = "4"
        Me.cbo年月To.Visible = False
        '
        'cbo年月From
        '
        Me.cbo年月From.BackColor = System.Drawing.SystemColors.Window
        Me.cbo年月From.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo年月From.DropDownWidth = 19
        Me.cbo年月From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo年月From.FormattingEnabled = True
        Me.cbo年月From.IntegralHeight = False
        Me.cbo年月From.Location = New System.Drawing.Point(904, 140)
        Me.cbo年月From.Name = "cbo年月From"
        Me.cbo年月From.Size = New System.Drawing.Size(20, 28)
        Me.cbo年月From.TabIndex = 506
        Me.cbo年月From.TabStop = False
        Me.cbo年月From.Tag = "3"
        Me.cbo年月From.Visible = False
        '
        'lbl店舗Note
        '
        Me.lbl店舗Note.AutoEllipsis = True
        Me.lbl店舗Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl店舗Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl店舗Note.Location = New System.Drawing.Point(120, 116)
        Me.lbl店舗Note.Name = "lbl店舗Note"
        Me.lbl店舗Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl店舗Note.TabIndex = 562
        Me.lbl店舗Note.Text = "lbl店舗Note"
        Me.lbl店舗Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl店舗Note.Visible = False
        '
        'lbl部門Note
        '
        Me.lbl部門Note.AutoEllipsis = True
        Me.lbl部門Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl部門Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl部門Note.Location = New System.Drawing.Point(120, 312)
        Me.lbl部門Note.Name = "lbl部門Note"
        Me.lbl部門Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl部門Note.TabIndex = 566
        Me.lbl部門Note.Text = "lbl部門Note"
        Me.lbl部門Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl部門Note.Visible = False
        '
        'txt部門Free
        '
        Me.txt部門Free.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt部門Free.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt部門Free.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt部門Free.Location = New System.Drawing.Point(91, 335)
        Me.txt部門Free.MaxLength = 9
        Me.txt部門Free.Name = "txt部門Free"
        Me.txt部門Free.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMBER_ONLY
        Me.txt部門Free.NnsDecimal = 0
        Me.txt部門Free.NnsDefault = ""
        Me.txt部門Free.NnsErrValue = False
        Me.txt部門Free.NnsExitCheck = True
        Me.txt部門Free.NnsFormat = "###0"
        Me.txt部門Free.NnsMaxByte = 1
        Me.txt部門Free.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt部門Free.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt部門Free.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_ENTER
        Me.txt部門Free.NnsMsg = "入力は 0-9 です。"
        Me.txt部門Free.NnsNextFocus = True
        Me.txt部門Free.NnsOnlyChar = ""
        Me.txt部門Free.NnsSelAll = True
        Me.txt部門Free.Nnsﾏｲﾅｽ = False
        Me.txt部門Free.Size = New System.Drawing.Size(25, 28)
        Me.txt部門Free.TabIndex = 712
        Me.txt部門Free.TabStop = False
        Me.txt部門Free.Tag = "36"
        Me.txt部門Free.Text = "1"
        Me.txt部門Free.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt部門Free.Visible = False
        '
        'lblメーカーNote
        '
        Me.lblメーカーNote.AutoEllipsis = True
        Me.lblメーカーNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblメーカーNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblメーカーNote.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblメーカーNote.Location = New System.Drawing.Point(120, 408)
        Me.lblメーカーNote.Name = "lblメーカーNote"
        Me.lblメーカーNote.Size = New System.Drawing.Size(436, 20)
        Me.lblメーカーNote.TabIndex = 580
        Me.lblメーカーNote.Text = "　lblメーカーNote"
        Me.lblメーカーNote.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblメーカーNote.Visible = False
        '
        'lblカラーNote
        '
        Me.lblカラーNote.AutoEllipsis = True
        Me.lblカラーNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblカラーNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblカラーNote.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblカラーNote.Location = New System.Drawing.Point(120, 516)
        Me.lblカラーNote.Name = "lblカラーNote"
        Me.lblカラーNote.Size = New System.Drawing.Size(436, 20)
        Me.lblカラーNote.TabIndex = 735
        Me.lblカラーNote.Text = "lblカラーnote"
        Me.lblカラーNote.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblカラーNote.Visible = False
        '
        'pnlFunc
        '
        Me.pnlFunc.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlFunc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFunc.Controls.Add(Me.lblFunc10)
        Me.pnlFunc.Controls.Add(Me.btnFunc10)
        Me.pnlFunc.Controls.Add(Me.lblFunc06)
        Me.pnlFunc.Controls.Add(Me.btnFunc06)
        Me.pnlFunc.Controls.Add(Me.lblFunc12)
        Me.pnlFunc.Controls.Add(Me.btnFunc12)
        Me.pnlFunc.Controls.Add(Me.btnFunc08)
        Me.pnlFunc.Controls.Add(Me.lblFunc08)
        Me.pnlFunc.Controls.Add(Me.lblMessage)
        Me.pnlFunc.Controls.Add(Me.lblFunc09)
        Me.pnlFunc.Controls.Add(Me.lblFunc07)
        Me.pnlFunc.Controls.Add(Me.ProgressBar1)
        Me.pnlFunc.Controls.Add(Me.lblFunc11)
        Me.pnlFunc.Controls.Add(Me.lblFunc05)
        Me.pnlFunc.Controls.Add(Me.lblFunc04)
        Me.pnlFunc.Controls.Add(Me.lblFunc03)
        Me.pnlFunc.Controls.Add(Me.lblFunc02)
        Me.pnlFunc.Controls.Add(Me.btnFunc11)
        Me.pnlFunc.Controls.Add(Me.btnFunc09)
        Me.pnlFunc.Controls.Add(Me.btnFunc07)
        Me.pnlFunc.Controls.Add(Me.btnFunc05)
        Me.pnlFunc.Controls.Add(Me.btnFunc04)
        Me.pnlFunc.Controls.Add(Me.btnFunc01)
        Me.pnlFunc.Controls.Add(Me.btnFunc02)
        Me.pnlFunc.Controls.Add(Me.btnFunc03)
        Me.pnlFunc.Controls.Add(Me.lblFunc01)
        Me.pnlFunc.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlFunc.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.pnlFunc.Location = New System.Drawing.Point(0, 644)
        Me.pnlFunc.Name = "pnlFunc"
        Me.pnlFunc.Size = New System.Drawing.Size(1012, 99)
        Me.pnlFunc.TabIndex = 736
        '
        'lblFunc10
        '
        Me.lblFunc10.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.lblFunc10.BackColor = System.Drawing.Color.Silver
        Me.lblFunc10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFunc10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFunc10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFunc10.Location = New System.Drawing.Point(756, 40)
        Me.lblFunc10.Name = "lblFunc10"
        Me.lblFunc10.Size = New System.Drawing.Size(78, 20)
        Me.lblFunc10.TabIndex = 1010
        Me.lblFunc10.Text = "F10"
        '
        'btnFunc10
        '
        Me.btnFunc10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnFunc10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnFunc10.ForeColor = System.Drawing.Color.Red
        Me.btnFunc10.Location = New System.Drawing.Point(756, 60)
        Me.btnFunc10.Name = "btnFunc10"
        Me.btnFunc10.Size = New System.Drawing.Size(84, 32)
        Me.btnFunc10.TabIndex = 1009
        Me.btnFunc10.TabStop = False
        Me.btnFunc10.Tag = "9"
        Me.btnFunc10.Text = "完全削除"
        Me.btnFunc10.UseVisualStyleBackColor = False
        Me.btnFunc10.Visible = False
        '
        'lblFunc06
        '
        Me.lblFunc06.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.lblFunc06.BackColor = System.Drawing.Color.Silver
        Me.lblFunc06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFunc06.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFunc06.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFunc06.Location = New System.Drawing.Point(420, 40)
        Me.lblFunc06.Name = "lblFunc06"
        Me.lblFunc06.Size = New System.Drawing.Size(78, 20)
        Me.lblFunc06.TabIndex = 1008
        Me.lblFunc06.Text = "F6"
        '
        'btnFunc06
        '
        Me.btnFunc06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFunc06.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnFunc06.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnFunc06.Location = New System.Drawing.Point(420, 60)
        Me.btnFunc06.Name = "btnFunc06"
        Me.btnFunc06.Size = New System.Drawing.Size(84, 32)
        Me.btnFunc06.TabIndex = 1007
        Me.btnFunc06.TabStop = False
        Me.btnFunc06.Tag = "5"
        Me.btnFunc06.Text = "即印刷"
        Me.btnFunc06.UseVisualStyleBackColor = False
        '
        'lblFunc12
        '
        Me.lblFunc12.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.lblFunc12.BackColor = System.Drawing.Color.Silver
        Me.lblFunc12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFunc12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFunc12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFunc12.Location = New System.Drawing.Point(924, 40)
        Me.lblFunc12.Name = "lblFunc12"
        Me.lblFunc12.Size = New System.Drawing.Size(78, 20)
        Me.lblFunc12.TabIndex = 1006
        Me.lblFunc12.Text = "F12"
        '
        'btnFunc12
        '
        Me.btnFunc12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnFunc12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnFunc12.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnFunc12.Location = New System.Drawing.Point(924, 60)
        Me.btnFunc12.Name = "btnFunc12"
        Me.btnFunc12.Size = New System.Drawing.Size(84, 32)
        Me.btnFunc12.TabIndex = 1005
        Me.btnFunc12.TabStop = False
        Me.btnFunc12.Tag = "12"
        Me.btnFunc12.Text = "実行"
        Me.btnFunc12.UseVisualStyleBackColor = False
        Me.btnFunc12.Visible = False
        '
        'btnFunc08
        '
        Me.btnFunc08.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFunc08.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnFunc08.ForeColor = System.Drawing.Color.Blue
        Me.btnFunc08.Location = New System.Drawing.Point(588, 60)
        Me.btnFunc08.Name = "btnFunc08"
        Me.btnFunc08.Size = New System.Drawing.Size(84, 32)
        Me.btnFunc08.TabIndex = 1004
        Me.btnFunc08.TabStop = False
        Me.btnFunc08.Tag = "1"
        Me.btnFunc08.Text = "CSV"
        Me.btnFunc08.UseVisualStyleBackColor = False
        Me.btnFunc08.Visible = False
        '
        'lblFunc08
        '
        Me.lblFunc08.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.lblFunc08.BackColor = System.Drawing.Color.Silver
        Me.lblFunc08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFunc08.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFunc08.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFunc08.Location = New System.Drawing.Point(588, 40)
        Me.lblFunc08.Name = "lblFunc08"
        Me.lblFunc08.Size = New System.Drawing.Size(78, 20)
        Me.lblFunc08.TabIndex = 1003
        Me.lblFunc08.Text = "F8"
        Me.lblFunc08.Visible = False
        '
        'lblMessage
        '
        Me.lblMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblMessage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMessage.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMessage.Location = New System.Drawing.Point(8, 8)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(740, 26)
        Me.lblMessage.TabIndex = 1002
        Me.lblMessage.Text = "処理中です"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFunc09
        '
        Me.lblFunc09.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.lblFunc09.BackColor = System.Drawing.Color.Silver
        Me.lblFunc09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFunc09.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFunc09.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFunc09.Location = New System.Drawing.Point(672, 40)
        Me.lblFunc09.Name = "lblFunc09"
        Me.lblFunc09.Size = New System.Drawing.Size(78, 20)
        Me.lblFunc09.TabIndex = 1001
        Me.lblFunc09.Text = "F9"
        '
        'lblFunc07
        '
        Me.lblFunc07.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.lblFunc07.BackColor = System.Drawing.Color.Silver
        Me.lblFunc07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFunc07.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFunc07.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFunc07.Location = New System.Drawing.Point(504, 40)
        Me.lblFunc07.Name = "lblFunc07"
        Me.lblFunc07.Size = New System.Drawing.Size(78, 20)
        Me.lblFunc07.TabIndex = 1000
        Me.lblFunc07.Text = "F7"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Enabled = False
        Me.ProgressBar1.Location = New System.Drawing.Point(756, 18)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(244, 16)
        Me.ProgressBar1.TabIndex = 999
        '
        'lblFunc11
        '
        Me.lblFunc11.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.lblFunc11.BackColor = System.Drawing.Color.Silver
        Me.lblFunc11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFunc11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFunc11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFunc11.Location = New System.Drawing.Point(840, 40)
        Me.lblFunc11.Name = "lblFunc11"
        Me.lblFunc11.Size = New System.Drawing.Size(78, 20)
        Me.lblFunc11.TabIndex = 25
        Me.lblFunc11.Text = "F11"
        '
        'lblFunc05
        '
        Me.lblFunc05.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.lblFunc05.BackColor = System.Drawing.Color.Silver
        Me.lblFunc05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFunc05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFunc05.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFunc05.Location = New System.Drawing.Point(336, 40)
        Me.lblFunc05.Name = "lblFunc05"
        Me.lblFunc05.Size = New System.Drawing.Size(78, 20)
        Me.lblFunc05.TabIndex = 19
        Me.lblFunc05.Text = "F5"
        '
        'lblFunc04
        '
        Me.lblFunc04.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.lblFunc04.BackColor = System.Drawing.Color.Silver
        Me.lblFunc04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFunc04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFunc04.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFunc04.Location = New System.Drawing.Point(252, 40)
        Me.lblFunc04.Name = "lblFunc04"
        Me.lblFunc04.Size = New System.Drawing.Size(78, 20)
        Me.lblFunc04.TabIndex = 18
        Me.lblFunc04.Text = "F4"
        Me.lblFunc04.Visible = False
        '
        'lblFunc03
        '
        Me.lblFunc03.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.lblFunc03.BackColor = System.Drawing.Color.Silver
        Me.lblFunc03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFunc03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFunc03.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFunc03.Location = New System.Drawing.Point(168, 40)
        Me.lblFunc03.Name = "lblFunc03"
        Me.lblFunc03.Size = New System.Drawing.Size(78, 20)
        Me.lblFunc03.TabIndex = 17
        Me.lblFunc03.Text = "F3"
        '
        'lblFunc02
        '
        Me.lblFunc02.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.lblFunc02.BackColor = System.Drawing.Color.Silver
        Me.lblFunc02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFunc02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFunc02.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFunc02.Location = New System.Drawing.Point(84, 40)
        Me.lblFunc02.Name = "lblFunc02"
        Me.lblFunc02.Size = New System.Drawing.Size(78, 20)
        Me.lblFunc02.TabIndex = 16
        Me.lblFunc02.Text = "F2"
        Me.lblFunc02.Visible = False
        '
        'btnFunc11
        '
        Me.btnFunc11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnFunc11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnFunc11.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnFunc11.Location = New System.Drawing.Point(840, 60)
        Me.btnFunc11.Name = "btnFunc11"
        Me.btnFunc11.Size = New System.Drawing.Size(84, 32)
        Me.btnFunc11.TabIndex = 0
        Me.btnFunc11.TabStop = False
        Me.btnFunc11.Tag = "11"
        Me.btnFunc11.Text = "検索"
        Me.btnFunc11.UseVisualStyleBackColor = False
        Me.btnFunc11.Visible = False
        '
        'btnFunc09
        '
        Me.btnFunc09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnFunc09.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnFunc09.ForeColor = System.Drawing.Color.Red
        Me.btnFunc09.Location = New System.Drawing.Point(672, 60)
        Me.btnFunc09.Name = "btnFunc09"
        Me.btnFunc09.Size = New System.Drawing.Size(84, 32)
        Me.btnFunc09.TabIndex = 0
        Me.btnFunc09.TabStop = False
        Me.btnFunc09.Tag = "9"
        Me.btnFunc09.Text = "完全削除"
        Me.btnFunc09.UseVisualStyleBackColor = False
    End Sub

End Class
