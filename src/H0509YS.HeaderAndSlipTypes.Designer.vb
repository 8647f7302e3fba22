Partial Class H0509YS
    Inherits System.Windows.Forms.Form

#Disable Warning BC42105 ' 関数には、すべてのコード パスに値を返す return ステートメントがありません。
#Disable Warning BC42105 ' 関数には、すべてのコード パスに値を返す return ステートメントがありません。
#Disable Warning BC42105 ' 関数には、すべてのコード パスに値を返す return ステートメントがありません。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeHeaderAndSlipTypes()

        '
        'btnFunc09
        '
        Me.btnFunc09.Visible = False

        '
        'btnFunc07
        '
        Me.btnFunc07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFunc07.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnFunc07.ForeColor = System.Drawing.Color.DeepPink
        Me.btnFunc07.Location = New System.Drawing.Point(504, 60)
        Me.btnFunc07.Name = "btnFunc07"
        Me.btnFunc07.Size = New System.Drawing.Size(84, 32)
        Me.btnFunc07.TabIndex = 0
        Me.btnFunc07.TabStop = False
        Me.btnFunc07.Tag = "7"
        Me.btnFunc07.Text = "ＰＤＦ"
        Me.btnFunc07.UseVisualStyleBackColor = False

        '
        'btnFunc05
        '
        Me.btnFunc05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFunc05.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnFunc05.ForeColor = System.Drawing.Color.Green
        Me.btnFunc05.Location = New System.Drawing.Point(336, 60)
        Me.btnFunc05.Name = "btnFunc05"
        Me.btnFunc05.Size = New System.Drawing.Size(84, 32)
        Me.btnFunc05.TabIndex = 0
        Me.btnFunc05.TabStop = False
        Me.btnFunc05.Tag = "5"
        Me.btnFunc05.Text = "表示"
        Me.btnFunc05.UseVisualStyleBackColor = False

        '
        'btnFunc04
        '
        Me.btnFunc04.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnFunc04.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnFunc04.Location = New System.Drawing.Point(252, 60)
        Me.btnFunc04.Name = "btnFunc04"
        Me.btnFunc04.Size = New System.Drawing.Size(84, 32)
        Me.btnFunc04.TabIndex = 0
        Me.btnFunc04.TabStop = False
        Me.btnFunc04.Tag = "4"
        Me.btnFunc04.Text = "設定"
        Me.btnFunc04.UseVisualStyleBackColor = False
        Me.btnFunc04.Visible = False

        '
        'btnFunc01
        '
        Me.btnFunc01.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnFunc01.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnFunc01.ForeColor = System.Drawing.Color.Black
        Me.btnFunc01.Location = New System.Drawing.Point(4, 60)
        Me.btnFunc01.Name = "btnFunc01"
        Me.btnFunc01.Size = New System.Drawing.Size(80, 32)
        Me.btnFunc01.TabIndex = 0
        Me.btnFunc01.TabStop = False
        Me.btnFunc01.Tag = "1"
        Me.btnFunc01.Text = "終了"
        Me.btnFunc01.UseVisualStyleBackColor = False

        '
        'btnFunc02
        '
        Me.btnFunc02.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnFunc02.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnFunc02.Location = New System.Drawing.Point(84, 60)
        Me.btnFunc02.Name = "btnFunc02"
        Me.btnFunc02.Size = New System.Drawing.Size(84, 32)
        Me.btnFunc02.TabIndex = 0
        Me.btnFunc02.TabStop = False
        Me.btnFunc02.Tag = "2"
        Me.btnFunc02.Text = "履歴消去"
        Me.btnFunc02.UseVisualStyleBackColor = False
        Me.btnFunc02.Visible = False

        '
        'btnFunc03
        '
        Me.btnFunc03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFunc03.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnFunc03.ForeColor = System.Drawing.Color.Red
        Me.btnFunc03.Location = New System.Drawing.Point(168, 60)
        Me.btnFunc03.Name = "btnFunc03"
        Me.btnFunc03.Size = New System.Drawing.Size(84, 32)
        Me.btnFunc03.TabIndex = 0
        Me.btnFunc03.TabStop = False
        Me.btnFunc03.Tag = "3"
        Me.btnFunc03.Text = "中止"
        Me.btnFunc03.UseVisualStyleBackColor = False

        '
        'lblFunc01
        '
        Me.lblFunc01.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.lblFunc01.BackColor = System.Drawing.Color.Silver
        Me.lblFunc01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFunc01.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFunc01.Location = New System.Drawing.Point(4, 40)
        Me.lblFunc01.Name = "lblFunc01"
        Me.lblFunc01.Size = New System.Drawing.Size(78, 20)
        Me.lblFunc01.TabIndex = 4
        Me.lblFunc01.Text = "F1"

        '
        'txt年月日To
        '
        Me.txt年月日To.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt年月日To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt年月日To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt年月日To.Location = New System.Drawing.Point(704, 92)
        Me.txt年月日To.MaxLength = 8
        Me.txt年月日To.Name = "txt年月日To"
        Me.txt年月日To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.DEFAULT
        Me.txt年月日To.NnsDecimal = 0
        Me.txt年月日To.NnsDefault = "0"
        Me.txt年月日To.NnsErrValue = False
        Me.txt年月日To.NnsExitCheck = True
        Me.txt年月日To.NnsFormat = "0000/00/00"
        Me.txt年月日To.NnsMaxByte = 8
        Me.txt年月日To.NnsMaxValue = CType(99999999, Decimal)
        Me.txt年月日To.NnsMinValue = CType(0, Decimal)
        Me.txt年月日To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.DATE
        Me.txt年月日To.NnsMsg = "入力は 日付 です。"
        Me.txt年月日To.NnsNextFocus = True
        Me.txt年月日To.NnsOnlyChar = ""
        Me.txt年月日To.NnsSelAll = True
        Me.txt年月日To.Nnsﾏｲﾅｽ = False
        Me.txt年月日To.Size = New System.Drawing.Size(183, 28)
        Me.txt年月日To.TabIndex = 737
        Me.txt年月日To.Tag = "40"
        Me.txt年月日To.Text = "12345678901234"
        Me.txt年月日To.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt年月日To.Visible = False

        '
        'pnlHeader
        '
        Me.pnlHeader.BackColor = System.Drawing.Color.LightGreen
        Me.pnlHeader.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHeader.Controls.Add(Me.lblMyTenpoCD)
        Me.pnlHeader.Controls.Add(Me.lblMyTanmatuCD)
        Me.pnlHeader.Controls.Add(Me.lblMyTantoCD)
        Me.pnlHeader.Controls.Add(Me.lblMyTanto)
        Me.pnlHeader.Controls.Add(Me.lblMyTanmatu)
        Me.pnlHeader.Controls.Add(Me.lblMyTenpo)
        Me.pnlHeader.Controls.Add(Me.lblDateTime)
        Me.pnlHeader.Controls.Add(Me.lblVersion)
        Me.pnlHeader.Controls.Add(Me.lblProgramID)
        Me.pnlHeader.Controls.Add(Me.lblTitle)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(1012, 80)
        Me.pnlHeader.TabIndex = 738
        '
        'lblMyTenpoCD
        '
        Me.lblMyTenpoCD.AutoSize = True
        Me.lblMyTenpoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMyTenpoCD.ForeColor = System.Drawing.Color.Red
        Me.lblMyTenpoCD.Location = New System.Drawing.Point(944, 24)
        Me.lblMyTenpoCD.Name = "lblMyTenpoCD"
        Me.lblMyTenpoCD.Size = New System.Drawing.Size(47, 15)
        Me.lblMyTenpoCD.TabIndex = 9
        Me.lblMyTenpoCD.Text = "12345"
        Me.lblMyTenpoCD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMyTanmatuCD
        '
        Me.lblMyTanmatuCD.AutoSize = True
        Me.lblMyTanmatuCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMyTanmatuCD.ForeColor = System.Drawing.Color.Red
        Me.lblMyTanmatuCD.Location = New System.Drawing.Point(944, 40)
        Me.lblMyTanmatuCD.Name = "lblMyTanmatuCD"
        Me.lblMyTanmatuCD.Size = New System.Drawing.Size(47, 15)
        Me.lblMyTanmatuCD.TabIndex = 8
        Me.lblMyTanmatuCD.Text = "12345"
        Me.lblMyTanmatuCD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMyTantoCD
        '
        Me.lblMyTantoCD.AutoSize = True
        Me.lblMyTantoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMyTantoCD.ForeColor = System.Drawing.Color.Red
        Me.lblMyTantoCD.Location = New System.Drawing.Point(944, 56)
        Me.lblMyTantoCD.Name = "lblMyTantoCD"
        Me.lblMyTantoCD.Size = New System.Drawing.Size(47, 15)
        Me.lblMyTantoCD.TabIndex = 7
        Me.lblMyTantoCD.Text = "12345"
        Me.lblMyTantoCD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMyTanto
        '
        Me.lblMyTanto.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMyTanto.ForeColor = System.Drawing.Color.Red
        Me.lblMyTanto.Location = New System.Drawing.Point(868, 56)
        Me.lblMyTanto.Name = "lblMyTanto"
        Me.lblMyTanto.Size = New System.Drawing.Size(80, 13)
        Me.lblMyTanto.TabIndex = 6
        Me.lblMyTanto.Text = "担当者　："
        '
        'lblMyTanmatu
        '
        Me.lblMyTanmatu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMyTanmatu.ForeColor = System.Drawing.Color.Red
        Me.lblMyTanmatu.Location = New System.Drawing.Point(868, 40)
        Me.lblMyTanmatu.Name = "lblMyTanmatu"
        Me.lblMyTanmatu.Size = New System.Drawing.Size(77, 13)
        Me.lblMyTanmatu.TabIndex = 5
        Me.lblMyTanmatu.Text = "端末番号："
        '
        'lblMyTenpo
        '
        Me.lblMyTenpo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMyTenpo.ForeColor = System.Drawing.Color.Red
        Me.lblMyTenpo.Location = New System.Drawing.Point(868, 24)
        Me.lblMyTenpo.Name = "lblMyTenpo"
        Me.lblMyTenpo.Size = New System.Drawing.Size(77, 13)
        Me.lblMyTenpo.TabIndex = 4
        Me.lblMyTenpo.Text = "店舗番号："
        '
        'lblDateTime
        '
        Me.lblDateTime.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDateTime.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblDateTime.Location = New System.Drawing.Point(792, 4)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(216, 15)
        Me.lblDateTime.TabIndex = 3
        Me.lblDateTime.Text = "2018年 11月 21日 12:34:56"
        Me.lblDateTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblVersion.Location = New System.Drawing.Point(24, 20)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(103, 15)
        Me.lblVersion.TabIndex = 2
        Me.lblVersion.Text = "Ver 11.0.0.0"
        '
        'lblProgramID
        '
        Me.lblProgramID.AutoSize = True
        Me.lblProgramID.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProgramID.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblProgramID.Location = New System.Drawing.Point(12, 4)
        Me.lblProgramID.Name = "lblProgramID"
        Me.lblProgramID.Size = New System.Drawing.Size(63, 15)
        Me.lblProgramID.TabIndex = 1
        Me.lblProgramID.Text = "H0610MT"
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.ForestGreen
        Me.lblTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(300, 20)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(440, 40)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "納品書 受領書  印 刷"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000

        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox1.Controls.Add(Me.chk控え)
        Me.GroupBox1.Controls.Add(Me.chk受領書)
        Me.GroupBox1.Controls.Add(Me.chk納品書)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(308, 524)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(428, 72)
        Me.GroupBox1.TabIndex = 739
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "　印刷種別　"
        '
        'chk受領書
        '
        Me.chk受領書.AutoSize = True
        Me.chk受領書.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk受領書.Location = New System.Drawing.Point(312, 32)
        Me.chk受領書.Name = "chk受領書"
        Me.chk受領書.Size = New System.Drawing.Size(85, 23)
        Me.chk受領書.TabIndex = 1
        Me.chk受領書.Text = "受領書"
        Me.chk受領書.UseVisualStyleBackColor = True
        '
        'chk納品書
        '
        Me.chk納品書.AutoSize = True
        Me.chk納品書.Checked = True
        Me.chk納品書.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk納品書.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk納品書.Location = New System.Drawing.Point(36, 32)
        Me.chk納品書.Name = "chk納品書"
        Me.chk納品書.Size = New System.Drawing.Size(85, 23)
        Me.chk納品書.TabIndex = 0
        Me.chk納品書.Text = "納品書"
        Me.chk納品書.UseVisualStyleBackColor = True
        '
        'chk控え
        '
        Me.chk控え.AutoSize = True
        Me.chk控え.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk控え.Location = New System.Drawing.Point(152, 32)
        Me.chk控え.Name = "chk控え"
        Me.chk控え.Size = New System.Drawing.Size(124, 23)
        Me.chk控え.TabIndex = 2
        Me.chk控え.Text = "納品書（控）"
        Me.chk控え.UseVisualStyleBackColor = True
        '
        'H0509YS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1012, 743)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.lbl年月日NmTo)
        Me.Controls.Add(Me.txt年月日To)
        Me.Controls.Add(Me.pnlFunc)
        Me.Controls.Add(Me.lblクラスNmTo)
        Me.Controls.Add(Me.lbl担当者NmTo)
        Me.Controls.Add(Me.lbl得意先NmTo)
        Me.Controls.Add(Me.lbl商品NmTo)
        Me.Controls.Add(Me.lbl商品NmFrom)
        Me.Controls.Add(Me.lbl年月NmTo)
        Me.Controls.Add(Me.lbl年月日NmFrom)
        Me.Controls.Add(Me.lblメーカーNmTo)
        Me.Controls.Add(Me.lblメーカーNmFrom)
        Me.Controls.Add(Me.lbl仕入先NmTo)
        Me.Controls.Add(Me.lbl仕入先NmFrom)
        Me.Controls.Add(Me.lbl部門NmTo)
        Me.Controls.Add(Me.lbl部門NmFrom)
        Me.Controls.Add(Me.lbl分類NmTo)
        Me.Controls.Add(Me.lbl分類NmFrom)
        Me.Controls.Add(Me.lbl大分類NmTo)
        Me.Controls.Add(Me.lbl大分類NmFrom)
        Me.Controls.Add(Me.lbl日付NmTo)
        Me.Controls.Add(Me.lbl店舗NmTo)
        Me.Controls.Add(Me.cbo商品From)
        Me.Controls.Add(Me.lblクラス)
        Me.Controls.Add(Me.cbo年月日To)
        Me.Controls.Add(Me.lbl年月日)
        Me.Controls.Add(Me.cbo年月日From)
        Me.Controls.Add(Me.lbl年月日から)
        Me.Controls.Add(Me.txt年月日From)
        Me.Controls.Add(Me.lbl年月日note)
        Me.Controls.Add(Me.lbl季節NmTo)
        Me.Controls.Add(Me.lbl季節NmFrom)
        Me.Controls.Add(Me.cbo季節To)
        Me.Controls.Add(Me.cbo季節From)
        Me.Controls.Add(Me.txt季節To)
        Me.Controls.Add(Me.lbl季節から)
        Me.Controls.Add(Me.lbl季節)
        Me.Controls.Add(Me.txt季節From)
        Me.Controls.Add(Me.lbl季節note)
        Me.Controls.Add(Me.lblサイズNmFrom)
        Me.Controls.Add(Me.lblサイズNmTo)
        Me.Controls.Add(Me.cboサイズTo)
        Me.Controls.Add(Me.cboサイズFrom)
        Me.Controls.Add(Me.txtサイズTo)
        Me.Controls.Add(Me.lblサイズから)
        Me.Controls.Add(Me.lblサイズ)
        Me.Controls.Add(Me.txtサイズFrom)
        Me.Controls.Add(Me.lblサイズNote)
        Me.Controls.Add(Me.lblカラーNmTo)
        Me.Controls.Add(Me.lblカラーNmFrom)
        Me.Controls.Add(Me.cboカラーTo)
        Me.Controls.Add(Me.cboカラーFrom)
        Me.Controls.Add(Me.txtカラーTo)
        Me.Controls.Add(Me.lblカラーから)
        Me.Controls.Add(Me.lblカラー)
        Me.Controls.Add(Me.txtカラーFrom)
        Me.Controls.Add(Me.lbl品番NmTo)
        Me.Controls.Add(Me.lbl品番NmFrom)
        Me.Controls.Add(Me.cbo品番To)
        Me.Controls.Add(Me.cbo品番From)
        Me.Controls.Add(Me.txt品番to)
        Me.Controls.Add(Me.lbl品番から)
        Me.Controls.Add(Me.lbl品番)
        Me.Controls.Add(Me.txt品番From)
        Me.Controls.Add(Me.lbl品番Note)
        Me.Controls.Add(Me.lblレジNmTo)
        Me.Controls.Add(Me.lblレジNmFrom)
        Me.Controls.Add(Me.txtレジTo)
        Me.Controls.Add(Me.lblレジから)
        Me.Controls.Add(Me.lblレジ)
        Me.Controls.Add(Me.txtレジFrom)
        Me.Controls.Add(Me.lblレジNote)
        Me.Controls.Add(Me.txtレポートTo)
        Me.Controls.Add(Me.lblレポートから)
        Me.Controls.Add(Me.lblレポート)
        Me.Controls.Add(Me.txtレポートFrom)
        Me.Controls.Add(Me.lblレポートNote)
        Me.Controls.Add(Me.lblクラスNote)
        Me.Controls.Add(Me.txt委託To)
        Me.Controls.Add(Me.lbl委託から)
        Me.Controls.Add(Me.lbl委託)
        Me.Controls.Add(Me.txt委託From)
        Me.Controls.Add(Me.lbl委託Note)
        Me.Controls.Add(Me.txtクラスTo)
        Me.Controls.Add(Me.lblクラスから)
        Me.Controls.Add(Me.lblクラスNmFrom)
        Me.Controls.Add(Me.txtクラスFrom)
        Me.Controls.Add(Me.cboクラスTo)
        Me.Controls.Add(Me.cboクラスFrom)
        Me.Controls.Add(Me.txt担当者To)
        Me.Controls.Add(Me.lbl担当者から)
        Me.Controls.Add(Me.lbl担当者NmFrom)
        Me.Controls.Add(Me.lbl担当者)
        Me.Controls.Add(Me.txt担当者From)
        Me.Controls.Add(Me.lbl担当者Note)
        Me.Controls.Add(Me.cbo担当者To)
        Me.Controls.Add(Me.cbo担当者From)
        Me.Controls.Add(Me.txt得意先To)
        Me.Controls.Add(Me.lbl得意先から)
        Me.Controls.Add(Me.lbl得意先NmFrom)
        Me.Controls.Add(Me.lbl得意先)
        Me.Controls.Add(Me.txt得意先From)
        Me.Controls.Add(Me.lbl得意先Note)
        Me.Controls.Add(Me.cbo得意先to)
        Me.Controls.Add(Me.cbo得意先From)
        Me.Controls.Add(Me.txt商品To)
        Me.Controls.Add(Me.lbl商品から)
        Me.Controls.Add(Me.lbl商品)
        Me.Controls.Add(Me.txt商品From)
        Me.Controls.Add(Me.lbl商品Note)
        Me.Controls.Add(Me.cbo商品To)
        Me.Controls.Add(Me.cbo日付To)
        Me.Controls.Add(Me.cbo部門To)
        Me.Controls.Add(Me.cbo分類To)
        Me.Controls.Add(Me.cbo大分類To)
        Me.Controls.Add(Me.cbo店舗To)
        Me.Controls.Add(Me.lbl分類Note)
        Me.Controls.Add(Me.lbl大分類Note)
        Me.Controls.Add(Me.lbl店舗NmFrom)
        Me.Controls.Add(Me.lbl日付NmFrom)
        Me.Controls.Add(Me.lbl部門から)
        Me.Controls.Add(Me.lbl分類から)
        Me.Controls.Add(Me.lbl大分類から)
        Me.Controls.Add(Me.lbl店舗から)
        Me.Controls.Add(Me.txt部門To)
        Me.Controls.Add(Me.txt分類To)
        Me.Controls.Add(Me.txt大分類To)
        Me.Controls.Add(Me.txt店舗To)
        Me.Controls.Add(Me.lbl日付)
        Me.Controls.Add(Me.txt日付From)
        Me.Controls.Add(Me.lbl部門)
        Me.Controls.Add(Me.txt部門From)
        Me.Controls.Add(Me.lbl分類)
        Me.Controls.Add(Me.txt分類From)
        Me.Controls.Add(Me.lbl大分類)
        Me.Controls.Add(Me.txt大分類From)
        Me.Controls.Add(Me.lbl店舗)
        Me.Controls.Add(Me.txt店舗From)
        Me.Controls.Add(Me.cbo部門From)
        Me.Controls.Add(Me.cbo分類From)
        Me.Controls.Add(Me.cbo大分類From)
        Me.Controls.Add(Me.cbo店舗From)
        Me.Controls.Add(Me.cbo日付From)
        Me.Controls.Add(Me.lblメーカーから)
        Me.Controls.Add(Me.txtメーカーTo)
        Me.Controls.Add(Me.lblメーカー)
        Me.Controls.Add(Me.txtメーカーFrom)
        Me.Controls.Add(Me.cboメーカーFrom)
        Me.Controls.Add(Me.lbl仕入先Note)
        Me.Controls.Add(Me.lbl仕入先から)
        Me.Controls.Add(Me.txt仕入先To)
        Me.Controls.Add(Me.lbl仕入先)
        Me.Controls.Add(Me.txt仕入先From)
        Me.Controls.Add(Me.cbo仕入先from)
        Me.Controls.Add(Me.cboメーカーTo)
        Me.Controls.Add(Me.cbo仕入先To)
        Me.Controls.Add(Me.lbl日付から)
        Me.Controls.Add(Me.txt日付To)
        Me.Controls.Add(Me.lbl日付Note)
        Me.Controls.Add(Me.txt年月To)
        Me.Controls.Add(Me.lbl年月から)
        Me.Controls.Add(Me.lbl年月NmFrom)
        Me.Controls.Add(Me.lbl年月)
        Me.Controls.Add(Me.txt年月From)
        Me.Controls.Add(Me.lbl年月Note)
        Me.Controls.Add(Me.cbo年月To)
        Me.Controls.Add(Me.cbo年月From)
        Me.Controls.Add(Me.lbl部門Note)
        Me.Controls.Add(Me.txt部門Free)
        Me.Controls.Add(Me.lblメーカーNote)
        Me.Controls.Add(Me.lbl店舗Note)
        Me.Controls.Add(Me.lblカラーNote)
        Me.KeyPreview = True
        Me.Name = "H0509YS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.pnlFunc.ResumeLayout(False)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlHeader.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#Enable Warning BC42105 ' 関数には、すべてのコード パスに値を返す return ステートメントがありません。
#Enable Warning BC42105 ' 関数には、すべてのコード パスに値を返す return ステートメントがありません。
#Enable Warning BC42105 ' 関数には、すべてのコード パスに値を返す return ステートメントがありません。


End Class
