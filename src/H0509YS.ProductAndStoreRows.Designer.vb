Partial Class H0509YS
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeProductAndStoreRows()
        '
        'lbl得意先Note
        '
        Me.lbl得意先Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl得意先Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl得意先Note.Location = New System.Drawing.Point(724, 264)
        Me.lbl得意先Note.Name = "lbl得意先Note"
        Me.lbl得意先Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl得意先Note.TabIndex = 599
        Me.lbl得意先Note.Text = "lbl得意先Note"
        Me.lbl得意先Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl得意先Note.Visible = False
        '
        'cbo得意先to
        '
        Me.cbo得意先to.BackColor = System.Drawing.SystemColors.Window
        Me.cbo得意先to.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo得意先to.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo得意先to.FormattingEnabled = True
        Me.cbo得意先to.IntegralHeight = False
        Me.cbo得意先to.Location = New System.Drawing.Point(956, 240)
        Me.cbo得意先to.Name = "cbo得意先to"
        Me.cbo得意先to.Size = New System.Drawing.Size(20, 28)
        Me.cbo得意先to.TabIndex = 595
        Me.cbo得意先to.TabStop = False
        Me.cbo得意先to.Tag = "20"
        Me.cbo得意先to.Visible = False
        '
        'cbo得意先From
        '
        Me.cbo得意先From.BackColor = System.Drawing.SystemColors.Window
        Me.cbo得意先From.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo得意先From.DropDownWidth = 19
        Me.cbo得意先From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo得意先From.FormattingEnabled = True
        Me.cbo得意先From.IntegralHeight = False
        Me.cbo得意先From.Location = New System.Drawing.Point(904, 239)
        Me.cbo得意先From.Name = "cbo得意先From"
        Me.cbo得意先From.Size = New System.Drawing.Size(20, 28)
        Me.cbo得意先From.TabIndex = 596
        Me.cbo得意先From.TabStop = False
        Me.cbo得意先From.Tag = "19"
        Me.cbo得意先From.Visible = False
        '
        'txt商品To
        '
        Me.txt商品To.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt商品To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt商品To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt商品To.Location = New System.Drawing.Point(704, 186)
        Me.txt商品To.MaxLength = 9
        Me.txt商品To.Name = "txt商品To"
        Me.txt商品To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_Char
        Me.txt商品To.NnsDecimal = 0
        Me.txt商品To.NnsDefault = "0"
        Me.txt商品To.NnsErrValue = False
        Me.txt商品To.NnsExitCheck = True
        Me.txt商品To.NnsFormat = "############0"
        Me.txt商品To.NnsMaxByte = 13
        Me.txt商品To.NnsMaxValue = CType(9999999999999, Long)
        Me.txt商品To.NnsMinValue = CType(0, Long)
        Me.txt商品To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only_0_9
        Me.txt商品To.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt商品To.NnsNextFocus = True
        Me.txt商品To.NnsOnlyChar = ""
        Me.txt商品To.NnsSelAll = True
        Me.txt商品To.Nnsﾏｲﾅｽ = False
        Me.txt商品To.Size = New System.Drawing.Size(183, 28)
        Me.txt商品To.TabIndex = 528
        Me.txt商品To.Tag = "18"
        Me.txt商品To.Text = "12345678901234"
        Me.txt商品To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt商品To.Visible = False
        '
        'lbl商品NmTo
        '
        Me.lbl商品NmTo.AutoEllipsis = True
        Me.lbl商品NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl商品NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl商品NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商品NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl商品NmTo.Location = New System.Drawing.Point(964, 196)
        Me.lbl商品NmTo.Name = "lbl商品NmTo"
        Me.lbl商品NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl商品NmTo.TabIndex = 594
        Me.lbl商品NmTo.Text = "　"
        Me.lbl商品NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl商品NmTo.Visible = False
        '
        'lbl商品から
        '
        Me.lbl商品から.BackColor = System.Drawing.Color.Transparent
        Me.lbl商品から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl商品から.Enabled = False
        Me.lbl商品から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商品から.Location = New System.Drawing.Point(924, 188)
        Me.lbl商品から.Name = "lbl商品から"
        Me.lbl商品から.Size = New System.Drawing.Size(30, 28)
        Me.lbl商品から.TabIndex = 593
        Me.lbl商品から.Text = "～～"
        Me.lbl商品から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl商品から.Visible = False
        '
        'lbl商品NmFrom
        '
        Me.lbl商品NmFrom.AutoEllipsis = True
        Me.lbl商品NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl商品NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl商品NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商品NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl商品NmFrom.Location = New System.Drawing.Point(720, 196)
        Me.lbl商品NmFrom.Name = "lbl商品NmFrom"
        Me.lbl商品NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl商品NmFrom.TabIndex = 591
        Me.lbl商品NmFrom.Text = "　"
        Me.lbl商品NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl商品NmFrom.Visible = False
        '
        'lbl商品
        '
        Me.lbl商品.BackColor = System.Drawing.Color.Transparent
        Me.lbl商品.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl商品.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商品.Location = New System.Drawing.Point(568, 187)
        Me.lbl商品.Name = "lbl商品"
        Me.lbl商品.Size = New System.Drawing.Size(150, 28)
        Me.lbl商品.TabIndex = 590
        Me.lbl商品.Tag = "3"
        Me.lbl商品.Text = "商品:"
        Me.lbl商品.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl商品.Visible = False
        '
        'txt商品From
        '
        Me.txt商品From.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt商品From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt商品From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt商品From.Location = New System.Drawing.Point(456, 186)
        Me.txt商品From.MaxLength = 9
        Me.txt商品From.Name = "txt商品From"
        Me.txt商品From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_Char
        Me.txt商品From.NnsDecimal = 0
        Me.txt商品From.NnsDefault = "0"
        Me.txt商品From.NnsErrValue = False
        Me.txt商品From.NnsExitCheck = True
        Me.txt商品From.NnsFormat = "############0"
        Me.txt商品From.NnsMaxByte = 13
        Me.txt商品From.NnsMaxValue = CType(9999999999999, Long)
        Me.txt商品From.NnsMinValue = CType(0, Long)
        Me.txt商品From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only_0_9
        Me.txt商品From.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt商品From.NnsNextFocus = True
        Me.txt商品From.NnsOnlyChar = ""
        Me.txt商品From.NnsSelAll = True
        Me.txt商品From.Nnsﾏｲﾅｽ = False
        Me.txt商品From.Size = New System.Drawing.Size(183, 28)
        Me.txt商品From.TabIndex = 527
        Me.txt商品From.Tag = "17"
        Me.txt商品From.Text = "12345678901234"
        Me.txt商品From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt商品From.Visible = False
        '
        'lbl商品Note
        '
        Me.lbl商品Note.AutoEllipsis = True
        Me.lbl商品Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl商品Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商品Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl商品Note.Location = New System.Drawing.Point(724, 212)
        Me.lbl商品Note.Name = "lbl商品Note"
        Me.lbl商品Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl商品Note.TabIndex = 592
        Me.lbl商品Note.Text = "lbl商品Note"
        Me.lbl商品Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl商品Note.Visible = False
        '
        'cbo商品To
        '
        Me.cbo商品To.BackColor = System.Drawing.SystemColors.Window
        Me.cbo商品To.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo商品To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo商品To.FormattingEnabled = True
        Me.cbo商品To.IntegralHeight = False
        Me.cbo商品To.Location = New System.Drawing.Point(956, 188)
        Me.cbo商品To.Name = "cbo商品To"
        Me.cbo商品To.Size = New System.Drawing.Size(20, 28)
        Me.cbo商品To.TabIndex = 589
        Me.cbo商品To.TabStop = False
        Me.cbo商品To.Tag = " "
        Me.cbo商品To.Visible = False
        '
        'cbo日付To
        '
        Me.cbo日付To.BackColor = System.Drawing.SystemColors.Window
        Me.cbo日付To.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo日付To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo日付To.FormattingEnabled = True
        Me.cbo日付To.IntegralHeight = False
        Me.cbo日付To.Location = New System.Drawing.Point(540, 140)
        Me.cbo日付To.Name = "cbo日付To"
        Me.cbo日付To.Size = New System.Drawing.Size(20, 28)
        Me.cbo日付To.TabIndex = 582
        Me.cbo日付To.TabStop = False
        Me.cbo日付To.Tag = "6"
        Me.cbo日付To.Visible = False
        '
        'cbo部門To
        '
        Me.cbo部門To.BackColor = System.Drawing.SystemColors.Window
        Me.cbo部門To.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo部門To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo部門To.FormattingEnabled = True
        Me.cbo部門To.IntegralHeight = False
        Me.cbo部門To.Location = New System.Drawing.Point(540, 288)
        Me.cbo部門To.Name = "cbo部門To"
        Me.cbo部門To.Size = New System.Drawing.Size(20, 28)
        Me.cbo部門To.TabIndex = 560
        Me.cbo部門To.TabStop = False
        Me.cbo部門To.Visible = False
        '
        'cbo分類To
        '
        Me.cbo分類To.BackColor = System.Drawing.SystemColors.Window
        Me.cbo分類To.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo分類To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo分類To.FormattingEnabled = True
        Me.cbo分類To.IntegralHeight = False
        Me.cbo分類To.Location = New System.Drawing.Point(540, 240)
        Me.cbo分類To.Name = "cbo分類To"
        Me.cbo分類To.Size = New System.Drawing.Size(20, 28)
        Me.cbo分類To.TabIndex = 559
        Me.cbo分類To.TabStop = False
        Me.cbo分類To.Visible = False
        '
        'cbo大分類To
        '
        Me.cbo大分類To.BackColor = System.Drawing.SystemColors.Window
        Me.cbo大分類To.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo大分類To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo大分類To.FormattingEnabled = True
        Me.cbo大分類To.IntegralHeight = False
        Me.cbo大分類To.Location = New System.Drawing.Point(540, 191)
        Me.cbo大分類To.Name = "cbo大分類To"
        Me.cbo大分類To.Size = New System.Drawing.Size(20, 28)
        Me.cbo大分類To.TabIndex = 558
        Me.cbo大分類To.TabStop = False
        Me.cbo大分類To.Visible = False
        '
        'cbo店舗To
        '
        Me.cbo店舗To.BackColor = System.Drawing.SystemColors.Window
        Me.cbo店舗To.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo店舗To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo店舗To.FormattingEnabled = True
        Me.cbo店舗To.IntegralHeight = False
        Me.cbo店舗To.Location = New System.Drawing.Point(540, 92)
        Me.cbo店舗To.Name = "cbo店舗To"
        Me.cbo店舗To.Size = New System.Drawing.Size(20, 28)
        Me.cbo店舗To.TabIndex = 557
        Me.cbo店舗To.TabStop = False
        Me.cbo店舗To.Visible = False
        '
        'lbl分類Note
        '
        Me.lbl分類Note.AutoEllipsis = True
        Me.lbl分類Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl分類Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl分類Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl分類Note.Location = New System.Drawing.Point(120, 264)
        Me.lbl分類Note.Name = "lbl分類Note"
        Me.lbl分類Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl分類Note.TabIndex = 565
        Me.lbl分類Note.Text = "lbl分類Note"
        Me.lbl分類Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl分類Note.Visible = False
        '
        'lbl大分類Note
        '
        Me.lbl大分類Note.AutoEllipsis = True
        Me.lbl大分類Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl大分類Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl大分類Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl大分類Note.Location = New System.Drawing.Point(120, 216)
        Me.lbl大分類Note.Name = "lbl大分類Note"
        Me.lbl大分類Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl大分類Note.TabIndex = 564
        Me.lbl大分類Note.Text = "lbl大分類Note"
        Me.lbl大分類Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl大分類Note.Visible = False
        '
        'lbl部門NmTo
        '
        Me.lbl部門NmTo.AutoEllipsis = True
        Me.lbl部門NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl部門NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl部門NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl部門NmTo.Location = New System.Drawing.Point(356, 300)
        Me.lbl部門NmTo.Name = "lbl部門NmTo"
        Me.lbl部門NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl部門NmTo.TabIndex = 552
        Me.lbl部門NmTo.Text = "　"
        Me.lbl部門NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl部門NmTo.Visible = False
        '
        'lbl分類NmTo
        '
        Me.lbl分類NmTo.AutoEllipsis = True
        Me.lbl分類NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl分類NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl分類NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl分類NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl分類NmTo.Location = New System.Drawing.Point(356, 252)
        Me.lbl分類NmTo.Name = "lbl分類NmTo"
        Me.lbl分類NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl分類NmTo.TabIndex = 551
        Me.lbl分類NmTo.Text = "　"
        Me.lbl分類NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl分類NmTo.Visible = False
        '
        'lbl大分類NmTo
        '
        Me.lbl大分類NmTo.AutoEllipsis = True
        Me.lbl大分類NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl大分類NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl大分類NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl大分類NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl大分類NmTo.Location = New System.Drawing.Point(356, 204)
        Me.lbl大分類NmTo.Name = "lbl大分類NmTo"
        Me.lbl大分類NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl大分類NmTo.TabIndex = 550
        Me.lbl大分類NmTo.Text = "　"
        Me.lbl大分類NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl大分類NmTo.Visible = False
        '
        'lbl店舗NmTo
        '
        Me.lbl店舗NmTo.AutoEllipsis = True
        Me.lbl店舗NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl店舗NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl店舗NmTo.Location = New System.Drawing.Point(356, 100)
        Me.lbl店舗NmTo.Name = "lbl店舗NmTo"
        Me.lbl店舗NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl店舗NmTo.TabIndex = 549
        Me.lbl店舗NmTo.Text = "　"
        Me.lbl店舗NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl店舗NmTo.Visible = False
        '
        'lbl部門NmFrom
        '
        Me.lbl部門NmFrom.AutoEllipsis = True
        Me.lbl部門NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl部門NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl部門NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl部門NmFrom.Location = New System.Drawing.Point(120, 299)
        Me.lbl部門NmFrom.Name = "lbl部門NmFrom"
        Me.lbl部門NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl部門NmFrom.TabIndex = 548
        Me.lbl部門NmFrom.Text = "　"
        Me.lbl部門NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl部門NmFrom.Visible = False
        '
        'lbl分類NmFrom
        '
        Me.lbl分類NmFrom.AutoEllipsis = True
        Me.lbl分類NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl分類NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl分類NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl分類NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl分類NmFrom.Location = New System.Drawing.Point(120, 251)
        Me.lbl分類NmFrom.Name = "lbl分類NmFrom"
        Me.lbl分類NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl分類NmFrom.TabIndex = 547
        Me.lbl分類NmFrom.Text = "　"
        Me.lbl分類NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl分類NmFrom.Visible = False
        '
        'lbl大分類NmFrom
        '
        Me.lbl大分類NmFrom.AutoEllipsis = True
        Me.lbl大分類NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl大分類NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl大分類NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl大分類NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl大分類NmFrom.Location = New System.Drawing.Point(120, 203)
        Me.lbl大分類NmFrom.Name = "lbl大分類NmFrom"
        Me.lbl大分類NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl大分類NmFrom.TabIndex = 546
        Me.lbl大分類NmFrom.Text = "　"
        Me.lbl大分類NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl大分類NmFrom.Visible = False
        '
        'lbl店舗NmFrom
        '
        Me.lbl店舗NmFrom.AutoEllipsis = True
        Me.lbl店舗NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl店舗NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl店舗NmFrom.Location = New System.Drawing.Point(120, 100)
        Me.lbl店舗NmFrom.Name = "lbl店舗NmFrom"
        Me.lbl店舗NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl店舗NmFrom.TabIndex = 545
        Me.lbl店舗NmFrom.Text = "　"
        Me.lbl店舗NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl店舗NmFrom.Visible = False
        '
        'lbl日付NmFrom
        '
        Me.lbl日付NmFrom.AutoEllipsis = True
        Me.lbl日付NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl日付NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl日付NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl日付NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl日付NmFrom.Location = New System.Drawing.Point(120, 152)
        Me.lbl日付NmFrom.Name = "lbl日付NmFrom"
        Me.lbl日付NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl日付NmFrom.TabIndex = 544
        Me.lbl日付NmFrom.Text = "　"
        Me.lbl日付NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl日付NmFrom.Visible = False
        '
        'lbl部門から
        '
        Me.lbl部門から.BackColor = System.Drawing.Color.Transparent
        Me.lbl部門から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl部門から.Enabled = False
        Me.lbl部門から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門から.Location = New System.Drawing.Point(324, 287)
        Me.lbl部門から.Name = "lbl部門から"
        Me.lbl部門から.Size = New System.Drawing.Size(30, 28)
        Me.lbl部門から.TabIndex = 542
        Me.lbl部門から.Text = "～"
        Me.lbl部門から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl部門から.Visible = False
        '
        'lbl分類から
        '
        Me.lbl分類から.BackColor = System.Drawing.Color.Transparent
        Me.lbl分類から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl分類から.Enabled = False
        Me.lbl分類から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl分類から.Location = New System.Drawing.Point(324, 239)
        Me.lbl分類から.Name = "lbl分類から"
        Me.lbl分類から.Size = New System.Drawing.Size(30, 28)
        Me.lbl分類から.TabIndex = 540
        Me.lbl分類から.Text = "～"
        Me.lbl分類から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl分類から.Visible = False
        '
        'lbl大分類から
        '
        Me.lbl大分類から.BackColor = System.Drawing.Color.Transparent
        Me.lbl大分類から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl大分類から.Enabled = False
        Me.lbl大分類から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl大分類から.Location = New System.Drawing.Point(324, 190)
        Me.lbl大分類から.Name = "lbl大分類から"
        Me.lbl大分類から.Size = New System.Drawing.Size(30, 28)
        Me.lbl大分類から.TabIndex = 539
        Me.lbl大分類から.Text = "～"
        Me.lbl大分類から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl大分類から.Visible = False
        '
        'lbl店舗から
        '
        Me.lbl店舗から.BackColor = System.Drawing.Color.Transparent
        Me.lbl店舗から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗から.Enabled = False
        Me.lbl店舗から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗から.Location = New System.Drawing.Point(324, 91)
        Me.lbl店舗から.Name = "lbl店舗から"
        Me.lbl店舗から.Size = New System.Drawing.Size(30, 28)
        Me.lbl店舗から.TabIndex = 541
        Me.lbl店舗から.Text = "～～"
        Me.lbl店舗から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl店舗から.Visible = False
        '
        'txt部門To
        '
        Me.txt部門To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt部門To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt部門To.Location = New System.Drawing.Point(356, 288)
        Me.txt部門To.MaxLength = 5
        Me.txt部門To.Name = "txt部門To"
        Me.txt部門To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_Char
        Me.txt部門To.NnsDecimal = 0
        Me.txt部門To.NnsDefault = "0"
        Me.txt部門To.NnsErrValue = False
        Me.txt部門To.NnsExitCheck = True
        Me.txt部門To.NnsFormat = "###0"
        Me.txt部門To.NnsMaxByte = 4
        Me.txt部門To.NnsMaxValue = CType(9999, Long)
        Me.txt部門To.NnsMinValue = CType(0, Long)
        Me.txt部門To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only_0_9
        Me.txt部門To.NnsMsg = "入力は 0-9999 です。"
        Me.txt部門To.NnsNextFocus = True
        Me.txt部門To.NnsOnlyChar = ""
        Me.txt部門To.NnsSelAll = True
        Me.txt部門To.Nnsﾏｲﾅｽ = False
        Me.txt部門To.Size = New System.Drawing.Size(183, 28)
        Me.txt部門To.TabIndex = 522
        Me.txt部門To.Tag = "12"
        Me.txt部門To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt部門To.Visible = False
        '
        'txt分類To
        '
        Me.txt分類To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt分類To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt分類To.Location = New System.Drawing.Point(356, 240)
        Me.txt分類To.MaxLength = 4
        Me.txt分類To.Name = "txt分類To"
        Me.txt分類To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_Char
        Me.txt分類To.NnsDecimal = 0
        Me.txt分類To.NnsDefault = "0"
        Me.txt分類To.NnsErrValue = False
        Me.txt分類To.NnsExitCheck = True
        Me.txt分類To.NnsFormat = "###0"
        Me.txt分類To.NnsMaxByte = 4
        Me.txt分類To.NnsMaxValue = CType(9999, Long)
        Me.txt分類To.NnsMinValue = CType(0, Long)
        Me.txt分類To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only_0_9
        Me.txt分類To.NnsMsg = "入力は 0-9999 です。"
        Me.txt分類To.NnsNextFocus = True
        Me.txt分類To.NnsOnlyChar = ""
        Me.txt分類To.NnsSelAll = True
        Me.txt分類To.Nnsﾏｲﾅｽ = False
        Me.txt分類To.Size = New System.Drawing.Size(183, 28)
        Me.txt分類To.TabIndex = 520
        Me.txt分類To.Tag = "10"
        Me.txt分類To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt分類To.Visible = False
        '
        'txt大分類To
        '
        Me.txt大分類To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt大分類To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt大分類To.Location = New System.Drawing.Point(356, 191)
        Me.txt大分類To.MaxLength = 5
        Me.txt大分類To.Name = "txt大分類To"
        Me.txt大分類To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_Char
        Me.txt大分類To.NnsDecimal = 0
        Me.txt大分類To.NnsDefault = "0"
        Me.txt大分類To.NnsErrValue = False
        Me.txt大分類To.NnsExitCheck = True
        Me.txt大分類To.NnsFormat = "###0"
        Me.txt大分類To.NnsMaxByte = 4
        Me.txt大分類To.NnsMaxValue = CType(9999, Long)
        Me.txt大分類To.NnsMinValue = CType(0, Long)
        Me.txt大分類To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only_0_9
        Me.txt大分類To.NnsMsg = "入力は 0-9999 です。"
        Me.txt大分類To.NnsNextFocus = True
        Me.txt大分類To.NnsOnlyChar = ""
        Me.txt大分類To.NnsSelAll = True
        Me.txt大分類To.Nnsﾏｲﾅｽ = False
        Me.txt大分類To.Size = New System.Drawing.Size(183, 28)
        Me.txt大分類To.TabIndex = 517
        Me.txt大分類To.Tag = "8"
        Me.txt大分類To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt大分類To.Visible = False
        '
        'txt店舗To
        '
        Me.txt店舗To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt店舗To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt店舗To.Location = New System.Drawing.Point(356, 92)
        Me.txt店舗To.MaxLength = 5
        Me.txt店舗To.Name = "txt店舗To"
        Me.txt店舗To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_Char
        Me.txt店舗To.NnsDecimal = 0
        Me.txt店舗To.NnsDefault = "0"
        Me.txt店舗To.NnsErrValue = False
        Me.txt店舗To.NnsExitCheck = True
        Me.txt店舗To.NnsFormat = "####0"
        Me.txt店舗To.NnsMaxByte = 5
        Me.txt店舗To.NnsMaxValue = CType(99999, Long)
        Me.txt店舗To.NnsMinValue = CType(0, Long)
        Me.txt店舗To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only_0_9
        Me.txt店舗To.NnsMsg = "入力は 0-99999 です。"
        Me.txt店舗To.NnsNextFocus = True
        Me.txt店舗To.NnsOnlyChar = ""
        Me.txt店舗To.NnsSelAll = True
        Me.txt店舗To.Nnsﾏｲﾅｽ = False
        Me.txt店舗To.Size = New System.Drawing.Size(183, 28)
        Me.txt店舗To.TabIndex = 511
        Me.txt店舗To.Tag = "2"
        Me.txt店舗To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt店舗To.Visible = False
        '
        'lbl日付
        '
        Me.lbl日付.BackColor = System.Drawing.Color.Transparent
        Me.lbl日付.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl日付.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl日付.Location = New System.Drawing.Point(-32, 139)
        Me.lbl日付.Name = "lbl日付"
        Me.lbl日付.Size = New System.Drawing.Size(150, 28)
        Me.lbl日付.TabIndex = 538
        Me.lbl日付.Tag = "3"
        Me.lbl日付.Text = "日付:"
        Me.lbl日付.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl日付.Visible = False
        '
        'txt日付From
        '
        Me.txt日付From.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt日付From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt日付From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt日付From.Location = New System.Drawing.Point(-144, 138)
        Me.txt日付From.MaxLength = 8
        Me.txt日付From.Name = "txt日付From"
        Me.txt日付From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_Char
        Me.txt日付From.NnsDecimal = 0
        Me.txt日付From.NnsDefault = ""
        Me.txt日付From.NnsErrValue = False
        Me.txt日付From.NnsExitCheck = True
        Me.txt日付From.NnsFormat = "0000/00/00"
        Me.txt日付From.NnsMaxByte = 8
        Me.txt日付From.NnsMaxValue = CType(88888888, Long)
        Me.txt日付From.NnsMinValue = CType(0, Long)
        Me.txt日付From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only_Date
        Me.txt日付From.NnsMsg = "入力は 日付 です。"
        Me.txt日付From.NnsNextFocus = True
        Me.txt日付From.NnsOnlyChar = ""
        Me.txt日付From.NnsSelAll = True
        Me.txt日付From.Nnsﾏｲﾅｽ = False
        Me.txt日付From.Size = New System.Drawing.Size(183, 28)
        Me.txt日付From.TabIndex = 514
        Me.txt日付From.Tag = "5"
        Me.txt日付From.Text = "12345678901234"
        Me.txt日付From.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt日付From.Visible = False
        '
        'lbl部門
        '
        Me.lbl部門.BackColor = System.Drawing.Color.Transparent
        Me.lbl部門.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl部門.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門.Location = New System.Drawing.Point(-32, 287)
        Me.lbl部門.Name = "lbl部門"
        Me.lbl部門.Size = New System.Drawing.Size(150, 28)
        Me.lbl部門.TabIndex = 518
        Me.lbl部門.Tag = "11"
        Me.lbl部門.Text = "部門:"
        Me.lbl部門.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl部門.Visible = False
        '
        'txt部門From
        '
        Me.txt部門From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt部門From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt部門From.Location = New System.Drawing.Point(120, 287)
        Me.txt部門From.MaxLength = 4
        Me.txt部門From.Name = "txt部門From"
        Me.txt部門From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_Char
        Me.txt部門From.NnsDecimal = 0
        Me.txt部門From.NnsDefault = "0"
        Me.txt部門From.NnsErrValue = False
        Me.txt部門From.NnsExitCheck = True
        Me.txt部門From.NnsFormat = "###0"
        Me.txt部門From.NnsMaxByte = 4
        Me.txt部門From.NnsMaxValue = CType(9999, Long)
        Me.txt部門From.NnsMinValue = CType(0, Long)
        Me.txt部門From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only_0_9
        Me.txt部門From.NnsMsg = "入力は 0-9999 です。"
        Me.txt部門From.NnsNextFocus = True
        Me.txt部門From.NnsOnlyChar = ""
        Me.txt部門From.NnsSelAll = True
        Me.txt部門From.Nnsﾏｲﾅｽ = False
        Me.txt部門From.Size = New System.Drawing.Size(183, 28)
        Me.txt部門From.TabIndex = 521
        Me.txt部門From.Tag = "11"
        Me.txt部門From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt部門From.Visible = False
        '
        'lbl分類
        '
        Me.lbl分類.BackColor = System.Drawing.Color.Transparent
        Me.lbl分類.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl分類.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl分類.Location = New System.Drawing.Point(-32, 239)
        Me.lbl分類.Name = "lbl分類"
        Me.lbl分類.Size = New System.Drawing.Size(150, 28)
        Me.lbl分類.TabIndex = 507
        Me.lbl分類.Tag = "9"
        Me.lbl分類.Text = "分類:"
        Me.lbl分類.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl分類.Visible = False
        '
        'txt分類From
        '
        Me.txt分類From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt分類From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt分類From.Location = New System.Drawing.Point(120, 239)
        Me.txt分類From.MaxLength = 4
        Me.txt分類From.Name = "txt分類From"
        Me.txt分類From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_Char
        Me.txt分類From.NnsDecimal = 0
        Me.txt分類From.NnsDefault = "0"
        Me.txt分類From.NnsErrValue = False
        Me.txt分類From.NnsExitCheck = True
        Me.txt分類From.NnsFormat = "###0"
        Me.txt分類From.NnsMaxByte = 4
        Me.txt分類From.NnsMaxValue = CType(9999, Long)
        Me.txt分類From.NnsMinValue = CType(0, Long)
        Me.txt分類From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only_0_9
        Me.txt分類From.NnsMsg = "入力は 0-9999 です。"
        Me.txt分類From.NnsNextFocus = True
        Me.txt分類From.NnsOnlyChar = ""
        Me.txt分類From.NnsSelAll = True
        Me.txt分類From.Nnsﾏｲﾅｽ = False
        Me.txt分類From.Size = New System.Drawing.Size(183, 28)
        Me.txt分類From.TabIndex = 519
        Me.txt分類From.Tag = "9"
        Me.txt分類From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt分類From.Visible = False
        '
        'lbl大分類
        '
        Me.lbl大分類.BackColor = System.Drawing.Color.Transparent
        Me.lbl大分類.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl大分類.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl大分類.Location = New System.Drawing.Point(-32, 190)
        Me.lbl大分類.Name = "lbl大分類"
        Me.lbl大分類.Size = New System.Drawing.Size(150, 28)
        Me.lbl大分類.TabIndex = 504
        Me.lbl大分類.Tag = "5"
        Me.lbl大分類.Text = "大分類:"
        Me.lbl大分類.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl大分類.Visible = False
        '
        'txt大分類From
        '
        Me.txt大分類From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt大分類From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt大分類From.Location = New System.Drawing.Point(120, 190)
        Me.txt大分類From.MaxLength = 4
        Me.txt大分類From.Name = "txt大分類From"
        Me.txt大分類From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_Char
        Me.txt大分類From.NnsDecimal = 0
        Me.txt大分類From.NnsDefault = "0"
        Me.txt大分類From.NnsErrValue = False
        Me.txt大分類From.NnsExitCheck = True
        Me.txt大分類From.NnsFormat = "###0"
        Me.txt大分類From.NnsMaxByte = 4
        Me.txt大分類From.NnsMaxValue = CType(9999, Long)
        Me.txt大分類From.NnsMinValue = CType(0, Long)
        Me.txt大分類From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only_0_9
        Me.txt大分類From.NnsMsg = "入力は 0-9999 です。"
        Me.txt大分類From.NnsNextFocus = True
        Me.txt大分類From.NnsOnlyChar = ""
        Me.txt大分類From.NnsSelAll = True
        Me.txt大分類From.Nnsﾏｲﾅｽ = False
        Me.txt大分類From.Size = New System.Drawing.Size(183, 28)
        Me.txt大分類From.TabIndex = 516
        Me.txt大分類From.Tag = "7"
        Me.txt大分類From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt大分類From.Visible = False
        '
        'lbl店舗
        '
        Me.lbl店舗.BackColor = System.Drawing.Color.Transparent
        Me.lbl店舗.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗.Location = New System.Drawing.Point(-28, 91)
        Me.lbl店舗.Name = "lbl店舗"
        Me.lbl店舗.Size = New System.Drawing.Size(150, 28)
        Me.lbl店舗.TabIndex = 509
        Me.lbl店舗.Text = "店舗:"
        Me.lbl店舗.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl店舗.Visible = False
        '
        'txt店舗From
        '
        Me.txt店舗From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt店舗From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt店舗From.Location = New System.Drawing.Point(120, 91)
        Me.txt店舗From.MaxLength = 5
        Me.txt店舗From.Name = "txt店舗From"
        Me.txt店舗From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All_Char
        Me.txt店舗From.NnsDecimal = 0
        Me.txt店舗From.NnsDefault = "0"
        Me.txt店舗From.NnsErrValue = False
        Me.txt店舗From.NnsExitCheck = True
        Me.txt店舗From.NnsFormat = "####0"
        Me.txt店舗From.NnsMaxByte = 5
        Me.txt店舗From.NnsMaxValue = CType(99999, Long)
        Me.txt店舗From.NnsMinValue = CType(0, Long)
        Me.txt店舗From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only_0_9
        Me.txt店舗From.NnsMsg = "入力は 0-99999 です。"
        Me.txt店舗From.NnsNextFocus = True
        Me.txt店舗From.NnsOnlyChar = ""
        Me.txt店舗From.NnsSelAll = True
        Me.txt店舗From.Nnsﾏｲﾅｽ = False
        Me.txt店舗From.Size = New System.Drawing.Size(183, 28)
        Me.txt店舗From.TabIndex = 510
        Me.txt店舗From.Tag = "1"
        Me.txt店舗From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt店舗From.Visible = False
        '
        'cbo部門From
        '
        Me.cbo部門From.BackColor = System.Drawing.SystemColors.Window
        Me.cbo部門From.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo部門From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo部門From.FormattingEnabled = True
        Me.cbo部門From.IntegralHeight = False
        Me.cbo部門From.Location = New System.Drawing.Point(304, 287)
        Me.cbo部門From.Name = "cbo部門From"
        Me.cbo部門From.Size = New System.Drawing.Size(20, 28)
        Me.cbo部門From.TabIndex = 556
        Me.cbo部門From.TabStop = False
        Me.cbo部門From.Visible = False
        '
        'cbo分類From
        '
        Me.cbo分類From.BackColor = System.Drawing.SystemColors.Window
        Me.cbo分類From.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo分類From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo分類From.FormattingEnabled = True
        Me.cbo分類From.IntegralHeight = False
        Me.cbo分類From.Location = New System.Drawing.Point(304, 239)
        Me.cbo分類From.Name = "cbo分類From"
        Me.cbo分類From.Size = New System.Drawing.Size(20, 28)
        Me.cbo分類From.TabIndex = 555
        Me.cbo分類From.TabStop = False
        Me.cbo分類From.Visible = False
        '
        'cbo大分類From
        '
        Me.cbo大分類From.BackColor = System.Drawing.SystemColors.Window
        Me.cbo大分類From.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo大分類From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo大分類From.FormattingEnabled = True
        Me.cbo大分類From.IntegralHeight = False
        Me.cbo大分類From.Location = New System.Drawing.Point(304, 190)
        Me.cbo大分類From.Name = "cbo大分類From"
        Me.cbo大分類From.Size = New System.Drawing.Size(20, 28)
        Me.cbo大分類From.TabIndex = 554
        Me.cbo大分類From.TabStop = False
        Me.cbo大分類From.Visible = False
        '
        'cbo店舗From
        '
        Me.cbo店舗From.BackColor = System.Drawing.SystemColors.Window
        Me.cbo店舗From.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo店舗From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo店舗From.FormattingEnabled = True
        Me.cbo店舗From.IntegralHeight = False
        Me.cbo店舗From.Location = New System.Drawing.Point(304, 91)
        Me.cbo店舗From.Name = "cbo店舗From"
        Me.cbo店舗From.Size = New System.Drawing.Size(20, 28)
        Me.cbo店舗From.TabIndex = 553
        Me.cbo店舗From.TabStop = False
        Me.cbo店舗From.Visible = False
        '
        'cbo日付From
        '
        Me.cbo日付From.BackColor = System.Drawing.SystemColors.Window
        Me.cbo日付From.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo日付From.DropDownWidth = 19
        Me.cbo日付From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo日付From.FormattingEnabled = True
        Me.cbo日付From.IntegralHeight = False
        Me.cbo日付From.Location = New System.Drawing.Point(304, 140)
        Me.cbo日付From.Name = "cbo日付From"
        Me.cbo日付From.Size = New System.Drawing.Size(20, 28)
        Me.cbo日付From.TabIndex = 561
        Me.cbo日付From.TabStop = False
        Me.cbo日付From.Tag = "5"
        Me.cbo日付From.Visible = False
        '
        'lblメーカーNmTo
        '
        Me.lblメーカーNmTo.AutoEllipsis = True
        Me.lblメーカーNmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblメーカーNmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblメーカーNmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblメーカーNmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblメーカーNmTo.Location = New System.Drawing.Point(356, 396)
        Me.lblメーカーNmTo.Name = "lblメーカーNmTo"
        Me.lblメーカーNmTo.Size = New System.Drawing.Size(202, 20)
        Me.lblメーカーNmTo.TabIndex = 577
        Me.lblメーカーNmTo.Text = "　"
        Me.lblメーカーNmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblメーカーNmTo.Visible = False
        '
        'lblメーカーNmFrom
        '
        Me.lblメーカーNmFrom.AutoEllipsis = True
        Me.lblメーカーNmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))

    End Sub

End Class
