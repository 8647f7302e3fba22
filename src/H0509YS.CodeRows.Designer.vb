Partial Class H0509YS
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeCodeRows()
        '
        'txt品番to
        '
        Me.txt品番to.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txt品番to.NnsDecimal = 0
        Me.txt品番to.NnsDefault = "0"
        Me.txt品番to.NnsErrValue = False
        Me.txt品番to.NnsExitCheck = True
        Me.txt品番to.NnsFormat = ""
        Me.txt品番to.NnsMaxByte = 15
        Me.txt品番to.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt品番to.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt品番to.NnsMode = CType(0, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txt品番to.NnsMsg = ""
        Me.txt品番to.NnsNextFocus = True
        Me.txt品番to.NnsOnlyChar = ""
        Me.txt品番to.NnsSelAll = True
        Me.txt品番to.Nnsﾏｲﾅｽ = False
        Me.txt品番to.Size = New System.Drawing.Size(183, 28)
        Me.txt品番to.TabIndex = 639
        Me.txt品番to.Tag = "30"
        Me.txt品番to.Text = "12345678901234"
        Me.txt品番to.Visible = False
        '
        'lbl品番から
        '
        Me.lbl品番から.BackColor = System.Drawing.Color.Transparent
        Me.lbl品番から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl品番から.Enabled = False
        Me.lbl品番から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl品番から.Location = New System.Drawing.Point(324, 432)
        Me.lbl品番から.Name = "lbl品番から"
        Me.lbl品番から.Size = New System.Drawing.Size(30, 28)
        Me.lbl品番から.TabIndex = 642
        Me.lbl品番から.Text = "～～"
        Me.lbl品番から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl品番から.Visible = False
        '
        'lbl品番
        '
        Me.lbl品番.BackColor = System.Drawing.Color.Transparent
        Me.lbl品番.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl品番.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl品番.Location = New System.Drawing.Point(-32, 432)
        Me.lbl品番.Name = "lbl品番"
        Me.lbl品番.Size = New System.Drawing.Size(150, 28)
        Me.lbl品番.TabIndex = 640
        Me.lbl品番.Tag = "3"
        Me.lbl品番.Text = "品番:"
        Me.lbl品番.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl品番.Visible = False
        '
        'txt品番From
        '
        Me.txt品番From.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt品番From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt品番From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt品番From.Location = New System.Drawing.Point(-144, 431)
        Me.txt品番From.MaxLength = 9
        Me.txt品番From.Name = "txt品番From"
        Me.txt品番From.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txt品番From.NnsDecimal = 0
        Me.txt品番From.NnsDefault = "0"
        Me.txt品番From.NnsErrValue = False
        Me.txt品番From.NnsExitCheck = True
        Me.txt品番From.NnsFormat = "###0"
        Me.txt品番From.NnsMaxByte = 4
        Me.txt品番From.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt品番From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt品番From.NnsMode = CType(0, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txt品番From.NnsMsg = ""
        Me.txt品番From.NnsNextFocus = True
        Me.txt品番From.NnsOnlyChar = ""
        Me.txt品番From.NnsSelAll = True
        Me.txt品番From.Nnsﾏｲﾅｽ = False
        Me.txt品番From.Size = New System.Drawing.Size(183, 28)
        Me.txt品番From.TabIndex = 638
        Me.txt品番From.Tag = "29"
        Me.txt品番From.Text = "12345678901234"
        Me.txt品番From.Visible = False
        '
        'lbl品番Note
        '
        Me.lbl品番Note.AutoEllipsis = True
        Me.lbl品番Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl品番Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl品番Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl品番Note.Location = New System.Drawing.Point(120, 460)
        Me.lbl品番Note.Name = "lbl品番Note"
        Me.lbl品番Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl品番Note.TabIndex = 641
        Me.lbl品番Note.Text = "lbl品番Note"
        Me.lbl品番Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl品番Note.Visible = False
        '
        'lblレジNmTo
        '
        Me.lblレジNmTo.AutoEllipsis = True
        Me.lblレジNmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblレジNmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblレジNmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblレジNmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblレジNmTo.Location = New System.Drawing.Point(956, 492)
        Me.lblレジNmTo.Name = "lblレジNmTo"
        Me.lblレジNmTo.Size = New System.Drawing.Size(202, 20)
        Me.lblレジNmTo.TabIndex = 637
        Me.lblレジNmTo.Text = "　"
        Me.lblレジNmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblレジNmTo.Visible = False
        '
        'lblレジNmFrom
        '
        Me.lblレジNmFrom.AutoEllipsis = True
        Me.lblレジNmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblレジNmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblレジNmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblレジNmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblレジNmFrom.Location = New System.Drawing.Point(720, 492)
        Me.lblレジNmFrom.Name = "lblレジNmFrom"
        Me.lblレジNmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lblレジNmFrom.TabIndex = 636
        Me.lblレジNmFrom.Text = "　"
        Me.lblレジNmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblレジNmFrom.Visible = False
        '
        'txtレジTo
        '
        Me.txtレジTo.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtレジTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtレジTo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtレジTo.Location = New System.Drawing.Point(704, 482)
        Me.txtレジTo.MaxLength = 9
        Me.txtレジTo.Name = "txtレジTo"
        Me.txtレジTo.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtレジTo.NnsDecimal = 0
        Me.txtレジTo.NnsDefault = "0"
        Me.txtレジTo.NnsErrValue = False
        Me.txtレジTo.NnsExitCheck = True
        Me.txtレジTo.NnsFormat = "###0"
        Me.txtレジTo.NnsMaxByte = 4
        Me.txtレジTo.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtレジTo.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtレジTo.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtレジTo.NnsMsg = "入力は 0-9999 です。"
        Me.txtレジTo.NnsNextFocus = True
        Me.txtレジTo.NnsOnlyChar = ""
        Me.txtレジTo.NnsSelAll = True
        Me.txtレジTo.Nnsﾏｲﾅｽ = False
        Me.txtレジTo.Size = New System.Drawing.Size(183, 28)
        Me.txtレジTo.TabIndex = 630
        Me.txtレジTo.Tag = "30"
        Me.txtレジTo.Text = "12345678901234"
        Me.txtレジTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtレジTo.Visible = False
        '
        'lblレジから
        '
        Me.lblレジから.BackColor = System.Drawing.Color.Transparent
        Me.lblレジから.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblレジから.Enabled = False
        Me.lblレジから.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblレジから.Location = New System.Drawing.Point(924, 484)
        Me.lblレジから.Name = "lblレジから"
        Me.lblレジから.Size = New System.Drawing.Size(30, 28)
        Me.lblレジから.TabIndex = 633
        Me.lblレジから.Text = "～～"
        Me.lblレジから.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblレジから.Visible = False
        '
        'lblレジ
        '
        Me.lblレジ.BackColor = System.Drawing.Color.Transparent
        Me.lblレジ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblレジ.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblレジ.Location = New System.Drawing.Point(568, 484)
        Me.lblレジ.Name = "lblレジ"
        Me.lblレジ.Size = New System.Drawing.Size(150, 28)
        Me.lblレジ.TabIndex = 631
        Me.lblレジ.Tag = "3"
        Me.lblレジ.Text = "レジ番号:"
        Me.lblレジ.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblレジ.Visible = False
        '
        'txtレジFrom
        '
        Me.txtレジFrom.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtレジFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtレジFrom.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtレジFrom.Location = New System.Drawing.Point(456, 482)
        Me.txtレジFrom.MaxLength = 9
        Me.txtレジFrom.Name = "txtレジFrom"
        Me.txtレジFrom.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtレジFrom.NnsDecimal = 0
        Me.txtレジFrom.NnsDefault = "0"
        Me.txtレジFrom.NnsErrValue = False
        Me.txtレジFrom.NnsExitCheck = True
        Me.txtレジFrom.NnsFormat = "###0"
        Me.txtレジFrom.NnsMaxByte = 4
        Me.txtレジFrom.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtレジFrom.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtレジFrom.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtレジFrom.NnsMsg = "入力は 0-9999 です。"
        Me.txtレジFrom.NnsNextFocus = True
        Me.txtレジFrom.NnsOnlyChar = ""
        Me.txtレジFrom.NnsSelAll = True
        Me.txtレジFrom.Nnsﾏｲﾅｽ = False
        Me.txtレジFrom.Size = New System.Drawing.Size(183, 28)
        Me.txtレジFrom.TabIndex = 629
        Me.txtレジFrom.Tag = "29"
        Me.txtレジFrom.Text = "12345678901234"
        Me.txtレジFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtレジFrom.Visible = False
        '
        'lblレジNote
        '
        Me.lblレジNote.AutoEllipsis = True
        Me.lblレジNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblレジNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblレジNote.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblレジNote.Location = New System.Drawing.Point(720, 508)
        Me.lblレジNote.Name = "lblレジNote"
        Me.lblレジNote.Size = New System.Drawing.Size(436, 20)
        Me.lblレジNote.TabIndex = 632
        Me.lblレジNote.Text = "lblレジNote"
        Me.lblレジNote.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblレジNote.Visible = False
        '
        'txtレポートTo
        '
        Me.txtレポートTo.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtレポートTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtレポートTo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtレポートTo.Location = New System.Drawing.Point(704, 438)
        Me.txtレポートTo.MaxLength = 9
        Me.txtレポートTo.Name = "txtレポートTo"
        Me.txtレポートTo.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtレポートTo.NnsDecimal = 0
        Me.txtレポートTo.NnsDefault = "0"
        Me.txtレポートTo.NnsErrValue = False
        Me.txtレポートTo.NnsExitCheck = True
        Me.txtレポートTo.NnsFormat = "###0"
        Me.txtレポートTo.NnsMaxByte = 4
        Me.txtレポートTo.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtレポートTo.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtレポートTo.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtレポートTo.NnsMsg = "入力桁数エラーです。"
        Me.txtレポートTo.NnsNextFocus = True
        Me.txtレポートTo.NnsOnlyChar = ""
        Me.txtレポートTo.NnsSelAll = True
        Me.txtレポートTo.Nnsﾏｲﾅｽ = False
        Me.txtレポートTo.Size = New System.Drawing.Size(183, 28)
        Me.txtレポートTo.TabIndex = 625
        Me.txtレポートTo.Tag = "28"
        Me.txtレポートTo.Text = "12345678901234"
        Me.txtレポートTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtレポートTo.Visible = False
        '
        'lblレポートから
        '
        Me.lblレポートから.BackColor = System.Drawing.Color.Transparent
        Me.lblレポートから.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblレポートから.Enabled = False
        Me.lblレポートから.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblレポートから.Location = New System.Drawing.Point(924, 440)
        Me.lblレポートから.Name = "lblレポートから"
        Me.lblレポートから.Size = New System.Drawing.Size(30, 28)
        Me.lblレポートから.TabIndex = 628
        Me.lblレポートから.Text = "～～"
        Me.lblレポートから.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblレポートから.Visible = False
        '
        'lblレポート
        '
        Me.lblレポート.BackColor = System.Drawing.Color.Transparent
        Me.lblレポート.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblレポート.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblレポート.Location = New System.Drawing.Point(568, 436)
        Me.lblレポート.Name = "lblレポート"
        Me.lblレポート.Size = New System.Drawing.Size(150, 28)
        Me.lblレポート.TabIndex = 626
        Me.lblレポート.Tag = "3"
        Me.lblレポート.Text = "レポート:"
        Me.lblレポート.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblレポート.Visible = False
        '
        'txtレポートFrom
        '
        Me.txtレポートFrom.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtレポートFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtレポートFrom.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtレポートFrom.Location = New System.Drawing.Point(456, 434)
        Me.txtレポートFrom.MaxLength = 9
        Me.txtレポートFrom.Name = "txtレポートFrom"
        Me.txtレポートFrom.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtレポートFrom.NnsDecimal = 0
        Me.txtレポートFrom.NnsDefault = "0"
        Me.txtレポートFrom.NnsErrValue = False
        Me.txtレポートFrom.NnsExitCheck = True
        Me.txtレポートFrom.NnsFormat = "###0"
        Me.txtレポートFrom.NnsMaxByte = 4
        Me.txtレポートFrom.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtレポートFrom.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtレポートFrom.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtレポートFrom.NnsMsg = "入力桁数エラーです。"
        Me.txtレポートFrom.NnsNextFocus = True
        Me.txtレポートFrom.NnsOnlyChar = ""
        Me.txtレポートFrom.NnsSelAll = True
        Me.txtレポートFrom.Nnsﾏｲﾅｽ = False
        Me.txtレポートFrom.Size = New System.Drawing.Size(183, 28)
        Me.txtレポートFrom.TabIndex = 624
        Me.txtレポートFrom.Tag = "27"
        Me.txtレポートFrom.Text = "12345678901234"
        Me.txtレポートFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtレポートFrom.Visible = False
        '
        'lblレポートNote
        '
        Me.lblレポートNote.AutoEllipsis = True
        Me.lblレポートNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblレポートNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblレポートNote.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblレポートNote.Location = New System.Drawing.Point(720, 460)
        Me.lblレポートNote.Name = "lblレポートNote"
        Me.lblレポートNote.Size = New System.Drawing.Size(436, 20)
        Me.lblレポートNote.TabIndex = 627
        Me.lblレポートNote.Text = "lblレポートNote"
        Me.lblレポートNote.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblレポートNote.Visible = False
        '
        'lblクラスNote
        '
        Me.lblクラスNote.AutoEllipsis = True
        Me.lblクラスNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblクラスNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblクラスNote.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblクラスNote.Location = New System.Drawing.Point(724, 412)
        Me.lblクラスNote.Name = "lblクラスNote"
        Me.lblクラスNote.Size = New System.Drawing.Size(436, 20)
        Me.lblクラスNote.TabIndex = 623
        Me.lblクラスNote.Text = "lblクラスNote"
        Me.lblクラスNote.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblクラスNote.Visible = False
        '
        'txt委託To
        '
        Me.txt委託To.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt委託To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt委託To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt委託To.Location = New System.Drawing.Point(704, 334)
        Me.txt委託To.MaxLength = 9
        Me.txt委託To.Name = "txt委託To"
        Me.txt委託To.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txt委託To.NnsDecimal = 0
        Me.txt委託To.NnsDefault = "0"
        Me.txt委託To.NnsErrValue = False
        Me.txt委託To.NnsExitCheck = True
        Me.txt委託To.NnsFormat = "0"
        Me.txt委託To.NnsMaxByte = 1
        Me.txt委託To.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt委託To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt委託To.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txt委託To.NnsMsg = "入力桁数エラーです。"
        Me.txt委託To.NnsNextFocus = True
        Me.txt委託To.NnsOnlyChar = ""
        Me.txt委託To.NnsSelAll = True
        Me.txt委託To.Nnsﾏｲﾅｽ = False
        Me.txt委託To.Size = New System.Drawing.Size(183, 28)
        Me.txt委託To.TabIndex = 619
        Me.txt委託To.Tag = "26"
        Me.txt委託To.Text = "12345678901234"
        Me.txt委託To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt委託To.Visible = False
        '
        'lbl委託から
        '
        Me.lbl委託から.BackColor = System.Drawing.Color.Transparent
        Me.lbl委託から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl委託から.Enabled = False
        Me.lbl委託から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl委託から.Location = New System.Drawing.Point(924, 336)
        Me.lbl委託から.Name = "lbl委託から"
        Me.lbl委託から.Size = New System.Drawing.Size(30, 28)
        Me.lbl委託から.TabIndex = 622
        Me.lbl委託から.Text = "～～"
        Me.lbl委託から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl委託から.Visible = False
        '
        'lbl委託
        '
        Me.lbl委託.BackColor = System.Drawing.Color.Transparent
        Me.lbl委託.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl委託.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl委託.Location = New System.Drawing.Point(568, 336)
        Me.lbl委託.Name = "lbl委託"
        Me.lbl委託.Size = New System.Drawing.Size(150, 28)
        Me.lbl委託.TabIndex = 620
        Me.lbl委託.Tag = "3"
        Me.lbl委託.Text = "委託:"
        Me.lbl委託.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl委託.Visible = False
        '
        'txt委託From
        '
        Me.txt委託From.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt委託From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt委託From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt委託From.Location = New System.Drawing.Point(456, 334)
        Me.txt委託From.MaxLength = 9
        Me.txt委託From.Name = "txt委託From"
        Me.txt委託From.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txt委託From.NnsDecimal = 0
        Me.txt委託From.NnsDefault = "0"
        Me.txt委託From.NnsErrValue = False
        Me.txt委託From.NnsExitCheck = True
        Me.txt委託From.NnsFormat = "0"
        Me.txt委託From.NnsMaxByte = 1
        Me.txt委託From.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt委託From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt委託From.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txt委託From.NnsMsg = "入力桁数エラーです。"
        Me.txt委託From.NnsNextFocus = True
        Me.txt委託From.NnsOnlyChar = ""
        Me.txt委託From.NnsSelAll = True
        Me.txt委託From.Nnsﾏｲﾅｽ = False
        Me.txt委託From.Size = New System.Drawing.Size(183, 28)
        Me.txt委託From.TabIndex = 618
        Me.txt委託From.Tag = "25"
        Me.txt委託From.Text = "12345678901234"
        Me.txt委託From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt委託From.Visible = False
        '
        'lbl委託Note
        '
        Me.lbl委託Note.AutoEllipsis = True
        Me.lbl委託Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl委託Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl委託Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl委託Note.Location = New System.Drawing.Point(724, 360)
        Me.lbl委託Note.Name = "lbl委託Note"
        Me.lbl委託Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl委託Note.TabIndex = 621
        Me.lbl委託Note.Text = "lbl委託Note"
        Me.lbl委託Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl委託Note.Visible = False
        '
        'txtクラスTo
        '
        Me.txtクラスTo.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtクラスTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtクラスTo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtクラスTo.Location = New System.Drawing.Point(704, 386)
        Me.txtクラスTo.MaxLength = 9
        Me.txtクラスTo.Name = "txtクラスTo"
        Me.txtクラスTo.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtクラスTo.NnsDecimal = 0
        Me.txtクラスTo.NnsDefault = "0"
        Me.txtクラスTo.NnsErrValue = False
        Me.txtクラスTo.NnsExitCheck = True
        Me.txtクラスTo.NnsFormat = "###0"
        Me.txtクラスTo.NnsMaxByte = 4
        Me.txtクラスTo.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtクラスTo.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtクラスTo.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtクラスTo.NnsMsg = "入力は 0-9999 です。"
        Me.txtクラスTo.NnsNextFocus = True
        Me.txtクラスTo.NnsOnlyChar = ""
        Me.txtクラスTo.NnsSelAll = True
        Me.txtクラスTo.Nnsﾏｲﾅｽ = False
        Me.txtクラスTo.Size = New System.Drawing.Size(183, 28)
        Me.txtクラスTo.TabIndex = 610
        Me.txtクラスTo.Tag = "24"
        Me.txtクラスTo.Text = "12345678901234"
        Me.txtクラスTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtクラスTo.Visible = False
        '
        'lblクラスNmTo
        '
        Me.lblクラスNmTo.AutoEllipsis = True
        Me.lblクラスNmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblクラスNmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblクラスNmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblクラスNmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblクラスNmTo.Location = New System.Drawing.Point(956, 396)
        Me.lblクラスNmTo.Name = "lblクラスNmTo"
        Me.lblクラスNmTo.Size = New System.Drawing.Size(202, 20)
        Me.lblクラスNmTo.TabIndex = 617
        Me.lblクラスNmTo.Text = "　"
        Me.lblクラスNmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblクラスNmTo.Visible = False
        '
        'lblクラスから
        '
        Me.lblクラスから.BackColor = System.Drawing.Color.Transparent
        Me.lblクラスから.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblクラスから.Enabled = False
        Me.lblクラスから.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblクラスから.Location = New System.Drawing.Point(924, 388)
        Me.lblクラスから.Name = "lblクラスから"
        Me.lblクラスから.Size = New System.Drawing.Size(30, 28)
        Me.lblクラスから.TabIndex = 616
        Me.lblクラスから.Text = "～～"
        Me.lblクラスから.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblクラスから.Visible = False
        '
        'lblクラスNmFrom
        '
        Me.lblクラスNmFrom.AutoEllipsis = True
        Me.lblクラスNmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblクラスNmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblクラスNmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblクラスNmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblクラスNmFrom.Location = New System.Drawing.Point(720, 396)
        Me.lblクラスNmFrom.Name = "lblクラスNmFrom"
        Me.lblクラスNmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lblクラスNmFrom.TabIndex = 614
        Me.lblクラスNmFrom.Text = "　"
        Me.lblクラスNmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblクラスNmFrom.Visible = False
        '
        'txtクラスFrom
        '
        Me.txtクラスFrom.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtクラスFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtクラスFrom.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtクラスFrom.Location = New System.Drawing.Point(456, 386)
        Me.txtクラスFrom.MaxLength = 9
        Me.txtクラスFrom.Name = "txtクラスFrom"
        Me.txtクラスFrom.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txtクラスFrom.NnsDecimal = 0
        Me.txtクラスFrom.NnsDefault = "0"
        Me.txtクラスFrom.NnsErrValue = False
        Me.txtクラスFrom.NnsExitCheck = True
        Me.txtクラスFrom.NnsFormat = "###0"
        Me.txtクラスFrom.NnsMaxByte = 4
        Me.txtクラスFrom.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtクラスFrom.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtクラスFrom.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txtクラスFrom.NnsMsg = "入力は 0-9999 です。"
        Me.txtクラスFrom.NnsNextFocus = True
        Me.txtクラスFrom.NnsOnlyChar = ""
        Me.txtクラスFrom.NnsSelAll = True
        Me.txtクラスFrom.Nnsﾏｲﾅｽ = False
        Me.txtクラスFrom.Size = New System.Drawing.Size(183, 28)
        Me.txtクラスFrom.TabIndex = 609
        Me.txtクラスFrom.Tag = "23"
        Me.txtクラスFrom.Text = "12345678901234"
        Me.txtクラスFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtクラスFrom.Visible = False
        '
        'cboクラスTo
        '
        Me.cboクラスTo.BackColor = System.Drawing.SystemColors.Window
        Me.cboクラスTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboクラスTo.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboクラスTo.FormattingEnabled = True
        Me.cboクラスTo.IntegralHeight = False
        Me.cboクラスTo.Location = New System.Drawing.Point(956, 388)
        Me.cboクラスTo.Name = "cboクラスTo"
        Me.cboクラスTo.Size = New System.Drawing.Size(20, 28)
        Me.cboクラスTo.TabIndex = 611
        Me.cboクラスTo.TabStop = False
        Me.cboクラスTo.Tag = "22"
        Me.cboクラスTo.Visible = False
        '
        'cboクラスFrom
        '
        Me.cboクラスFrom.BackColor = System.Drawing.SystemColors.Window
        Me.cboクラスFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboクラスFrom.DropDownWidth = 19
        Me.cboクラスFrom.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboクラスFrom.FormattingEnabled = True
        Me.cboクラスFrom.IntegralHeight = False
        Me.cboクラスFrom.Location = New System.Drawing.Point(904, 388)
        Me.cboクラスFrom.Name = "cboクラスFrom"
        Me.cboクラスFrom.Size = New System.Drawing.Size(20, 28)
        Me.cboクラスFrom.TabIndex = 612
        Me.cboクラスFrom.TabStop = False
        Me.cboクラスFrom.Tag = "21"
        Me.cboクラスFrom.Visible = False
        '
        'txt担当者To
        '
        Me.txt担当者To.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt担当者To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt担当者To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt担当者To.Location = New System.Drawing.Point(704, 286)
        Me.txt担当者To.MaxLength = 9
        Me.txt担当者To.Name = "txt担当者To"
        Me.txt担当者To.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txt担当者To.NnsDecimal = 0
        Me.txt担当者To.NnsDefault = "0"
        Me.txt担当者To.NnsErrValue = False
        Me.txt担当者To.NnsExitCheck = True
        Me.txt担当者To.NnsFormat = "############0"
        Me.txt担当者To.NnsMaxByte = 5
        Me.txt担当者To.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt担当者To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt担当者To.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txt担当者To.NnsMsg = "入力は 0-99999 です。"
        Me.txt担当者To.NnsNextFocus = True
        Me.txt担当者To.NnsOnlyChar = ""
        Me.txt担当者To.NnsSelAll = True
        Me.txt担当者To.Nnsﾏｲﾅｽ = False
        Me.txt担当者To.Size = New System.Drawing.Size(183, 28)
        Me.txt担当者To.TabIndex = 532
        Me.txt担当者To.Tag = "22"
        Me.txt担当者To.Text = "12345678901234"
        Me.txt担当者To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt担当者To.Visible = False
        '
        'lbl担当者NmTo
        '
        Me.lbl担当者NmTo.AutoEllipsis = True
        Me.lbl担当者NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl担当者NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl担当者NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl担当者NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl担当者NmTo.Location = New System.Drawing.Point(956, 296)
        Me.lbl担当者NmTo.Name = "lbl担当者NmTo"
        Me.lbl担当者NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl担当者NmTo.TabIndex = 608
        Me.lbl担当者NmTo.Text = "　"
        Me.lbl担当者NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl担当者NmTo.Visible = False
        '
        'lbl担当者から
        '
        Me.lbl担当者から.BackColor = System.Drawing.Color.Transparent
        Me.lbl担当者から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl担当者から.Enabled = False
        Me.lbl担当者から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl担当者から.Location = New System.Drawing.Point(924, 288)
        Me.lbl担当者から.Name = "lbl担当者から"
        Me.lbl担当者から.Size = New System.Drawing.Size(30, 28)
        Me.lbl担当者から.TabIndex = 607
        Me.lbl担当者から.Text = "～～"
        Me.lbl担当者から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl担当者から.Visible = False
        '
        'lbl担当者NmFrom
        '
        Me.lbl担当者NmFrom.AutoEllipsis = True
        Me.lbl担当者NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl担当者NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl担当者NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl担当者NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl担当者NmFrom.Location = New System.Drawing.Point(720, 296)
        Me.lbl担当者NmFrom.Name = "lbl担当者NmFrom"
        Me.lbl担当者NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl担当者NmFrom.TabIndex = 605
        Me.lbl担当者NmFrom.Text = "　"
        Me.lbl担当者NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl担当者NmFrom.Visible = False
        '
        'lbl担当者
        '
        Me.lbl担当者.BackColor = System.Drawing.Color.Transparent
        Me.lbl担当者.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl担当者.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl担当者.Location = New System.Drawing.Point(568, 288)
        Me.lbl担当者.Name = "lbl担当者"
        Me.lbl担当者.Size = New System.Drawing.Size(150, 28)
        Me.lbl担当者.TabIndex = 604
        Me.lbl担当者.Tag = "3"
        Me.lbl担当者.Text = "担当者:"
        Me.lbl担当者.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl担当者.Visible = False
        '
        'txt担当者From
        '
        Me.txt担当者From.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt担当者From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt担当者From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt担当者From.Location = New System.Drawing.Point(456, 286)
        Me.txt担当者From.MaxLength = 9
        Me.txt担当者From.Name = "txt担当者From"
        Me.txt担当者From.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txt担当者From.NnsDecimal = 0
        Me.txt担当者From.NnsDefault = "0"
        Me.txt担当者From.NnsErrValue = False
        Me.txt担当者From.NnsExitCheck = True
        Me.txt担当者From.NnsFormat = "############0"
        Me.txt担当者From.NnsMaxByte = 5
        Me.txt担当者From.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt担当者From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt担当者From.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txt担当者From.NnsMsg = "入力は 0-99999 です。"
        Me.txt担当者From.NnsNextFocus = True
        Me.txt担当者From.NnsOnlyChar = ""
        Me.txt担当者From.NnsSelAll = True
        Me.txt担当者From.Nnsﾏｲﾅｽ = False
        Me.txt担当者From.Size = New System.Drawing.Size(183, 28)
        Me.txt担当者From.TabIndex = 531
        Me.txt担当者From.Tag = "21"
        Me.txt担当者From.Text = "12345678901234"
        Me.txt担当者From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt担当者From.Visible = False
        '
        'lbl担当者Note
        '
        Me.lbl担当者Note.AutoEllipsis = True
        Me.lbl担当者Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl担当者Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl担当者Note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl担当者Note.Location = New System.Drawing.Point(724, 312)
        Me.lbl担当者Note.Name = "lbl担当者Note"
        Me.lbl担当者Note.Size = New System.Drawing.Size(436, 20)
        Me.lbl担当者Note.TabIndex = 606
        Me.lbl担当者Note.Text = "lbl担当者Note"
        Me.lbl担当者Note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl担当者Note.Visible = False
        '
        'cbo担当者To
        '
        Me.cbo担当者To.BackColor = System.Drawing.SystemColors.Window
        Me.cbo担当者To.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo担当者To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo担当者To.FormattingEnabled = True
        Me.cbo担当者To.IntegralHeight = False
        Me.cbo担当者To.Location = New System.Drawing.Point(956, 288)
        Me.cbo担当者To.Name = "cbo担当者To"
        Me.cbo担当者To.Size = New System.Drawing.Size(20, 28)
        Me.cbo担当者To.TabIndex = 602
        Me.cbo担当者To.TabStop = False
        Me.cbo担当者To.Tag = "22"
        Me.cbo担当者To.Visible = False
        '
        'cbo担当者From
        '
        Me.cbo担当者From.BackColor = System.Drawing.SystemColors.Window
        Me.cbo担当者From.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo担当者From.DropDownWidth = 19
        Me.cbo担当者From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo担当者From.FormattingEnabled = True
        Me.cbo担当者From.IntegralHeight = False
        Me.cbo担当者From.Location = New System.Drawing.Point(904, 288)
        Me.cbo担当者From.Name = "cbo担当者From"
        Me.cbo担当者From.Size = New System.Drawing.Size(20, 28)
        Me.cbo担当者From.TabIndex = 603
        Me.cbo担当者From.TabStop = False
        Me.cbo担当者From.Tag = "21"
        Me.cbo担当者From.Visible = False
        '
        'txt得意先To
        '
        Me.txt得意先To.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt得意先To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt得意先To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt得意先To.Location = New System.Drawing.Point(704, 238)
        Me.txt得意先To.MaxLength = 9
        Me.txt得意先To.Name = "txt得意先To"
        Me.txt得意先To.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txt得意先To.NnsDecimal = 0
        Me.txt得意先To.NnsDefault = "0"
        Me.txt得意先To.NnsErrValue = False
        Me.txt得意先To.NnsExitCheck = True
        Me.txt得意先To.NnsFormat = "############0"
        Me.txt得意先To.NnsMaxByte = 13
        Me.txt得意先To.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt得意先To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt得意先To.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txt得意先To.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt得意先To.NnsNextFocus = True
        Me.txt得意先To.NnsOnlyChar = ""
        Me.txt得意先To.NnsSelAll = True
        Me.txt得意先To.Nnsﾏｲﾅｽ = False
        Me.txt得意先To.Size = New System.Drawing.Size(183, 28)
        Me.txt得意先To.TabIndex = 530
        Me.txt得意先To.Tag = "20"
        Me.txt得意先To.Text = "12345678901234"
        Me.txt得意先To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt得意先To.Visible = False
        '
        'lbl得意先NmTo
        '
        Me.lbl得意先NmTo.AutoEllipsis = True
        Me.lbl得意先NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl得意先NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl得意先NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl得意先NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl得意先NmTo.Location = New System.Drawing.Point(956, 248)
        Me.lbl得意先NmTo.Name = "lbl得意先NmTo"
        Me.lbl得意先NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl得意先NmTo.TabIndex = 601
        Me.lbl得意先NmTo.Text = "　"
        Me.lbl得意先NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl得意先NmTo.Visible = False
        '
        'lbl得意先から
        '
        Me.lbl得意先から.BackColor = System.Drawing.Color.Transparent
        Me.lbl得意先から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl得意先から.Enabled = False
        Me.lbl得意先から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl得意先から.Location = New System.Drawing.Point(924, 240)
        Me.lbl得意先から.Name = "lbl得意先から"
        Me.lbl得意先から.Size = New System.Drawing.Size(30, 28)
        Me.lbl得意先から.TabIndex = 600
        Me.lbl得意先から.Text = "～～"
        Me.lbl得意先から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl得意先から.Visible = False
        '
        'lbl得意先NmFrom
        '
        Me.lbl得意先NmFrom.AutoEllipsis = True
        Me.lbl得意先NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl得意先NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl得意先NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl得意先NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl得意先NmFrom.Location = New System.Drawing.Point(720, 248)
        Me.lbl得意先NmFrom.Name = "lbl得意先NmFrom"
        Me.lbl得意先NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl得意先NmFrom.TabIndex = 598
        Me.lbl得意先NmFrom.Text = "　"
        Me.lbl得意先NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl得意先NmFrom.Visible = False
        '
        'lbl得意先
        '
        Me.lbl得意先.BackColor = System.Drawing.Color.Transparent
        Me.lbl得意先.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl得意先.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl得意先.Location = New System.Drawing.Point(568, 239)
        Me.lbl得意先.Name = "lbl得意先"
        Me.lbl得意先.Size = New System.Drawing.Size(150, 28)
        Me.lbl得意先.TabIndex = 597
        Me.lbl得意先.Tag = "3"
        Me.lbl得意先.Text = "得意先:"
        Me.lbl得意先.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl得意先.Visible = False
        '
        'txt得意先From
        '
        Me.txt得意先From.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt得意先From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt得意先From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt得意先From.Location = New System.Drawing.Point(456, 238)
        Me.txt得意先From.MaxLength = 9
        Me.txt得意先From.Name = "txt得意先From"
        Me.txt得意先From.NnsCharMode = CType(0, NnsTextBox.NnsTextBox.CHAR_MODE)
        Me.txt得意先From.NnsDecimal = 0
        Me.txt得意先From.NnsDefault = "0"
        Me.txt得意先From.NnsErrValue = False
        Me.txt得意先From.NnsExitCheck = True
        Me.txt得意先From.NnsFormat = "############0"
        Me.txt得意先From.NnsMaxByte = 13
        Me.txt得意先From.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt得意先From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt得意先From.NnsMode = CType(1, NnsTextBox.NnsTextBox.USE_MODE)
        Me.txt得意先From.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt得意先From.NnsNextFocus = True
        Me.txt得意先From.NnsOnlyChar = ""
        Me.txt得意先From.NnsSelAll = True
        Me.txt得意先From.Nnsﾏｲﾅｽ = False
        Me.txt得意先From.Size = New System.Drawing.Size(183, 28)
        Me.txt得意先From.TabIndex = 529
        Me.txt得意先From.Tag = "19"
        Me.txt得意先From.Text = "12345678901234"
        Me.txt得意先From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt得意先From.Visible = False
        '
        'lbl得意先Note
        '
        Me.lbl得意先Note.AutoEllipsis = True
        Me.lbl得意先Note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    End Sub

End Class
