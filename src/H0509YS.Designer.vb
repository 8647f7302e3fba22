Partial Class H0509YS
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.cbo商品From = New System.Windows.Forms.ComboBox()
        Me.lblクラス = New System.Windows.Forms.Label()
        Me.cbo年月日To = New System.Windows.Forms.ComboBox()
        Me.lbl年月日NmFrom = New System.Windows.Forms.Label()
        Me.lbl年月日 = New System.Windows.Forms.Label()
        Me.cbo年月日From = New System.Windows.Forms.ComboBox()
        Me.lbl年月日から = New System.Windows.Forms.Label()
        Me.txt年月日From = New NnsTextBox.NnsTextBox()
        Me.lbl年月日note = New System.Windows.Forms.Label()
        Me.lbl年月日NmTo = New System.Windows.Forms.Label()
        Me.lbl季節NmTo = New System.Windows.Forms.Label()
        Me.lbl季節NmFrom = New System.Windows.Forms.Label()
        Me.cbo季節To = New System.Windows.Forms.ComboBox()
        Me.cbo季節From = New System.Windows.Forms.ComboBox()
        Me.txt季節To = New NnsTextBox.NnsTextBox()
        Me.lbl季節から = New System.Windows.Forms.Label()
        Me.lbl季節 = New System.Windows.Forms.Label()
        Me.txt季節From = New NnsTextBox.NnsTextBox()
        Me.lbl季節note = New System.Windows.Forms.Label()
        Me.lblサイズNmFrom = New System.Windows.Forms.Label()
        Me.lblサイズNmTo = New System.Windows.Forms.Label()
        Me.cboサイズTo = New System.Windows.Forms.ComboBox()
        Me.cboサイズFrom = New System.Windows.Forms.ComboBox()
        Me.txtサイズTo = New NnsTextBox.NnsTextBox()
        Me.lblサイズから = New System.Windows.Forms.Label()
        Me.lblサイズ = New System.Windows.Forms.Label()
        Me.txtサイズFrom = New NnsTextBox.NnsTextBox()
        Me.lblサイズNote = New System.Windows.Forms.Label()
        Me.lblカラーNmTo = New System.Windows.Forms.Label()
        Me.lblカラーNmFrom = New System.Windows.Forms.Label()
        Me.cboカラーTo = New System.Windows.Forms.ComboBox()
        Me.cboカラーFrom = New System.Windows.Forms.ComboBox()
        Me.txtカラーTo = New NnsTextBox.NnsTextBox()
        Me.lblカラーから = New System.Windows.Forms.Label()
        Me.lblカラー = New System.Windows.Forms.Label()
        Me.txtカラーFrom = New NnsTextBox.NnsTextBox()
        Me.lbl品番NmTo = New System.Windows.Forms.Label()
        Me.lbl品番NmFrom = New System.Windows.Forms.Label()
        Me.cbo品番To = New System.Windows.Forms.ComboBox()
        Me.cbo品番From = New System.Windows.Forms.ComboBox()
        Me.txt品番to = New NnsTextBox.NnsTextBox()
        Me.lbl品番から = New System.Windows.Forms.Label()
        Me.lbl品番 = New System.Windows.Forms.Label()
        Me.txt品番From = New NnsTextBox.NnsTextBox()
        Me.lbl品番Note = New System.Windows.Forms.Label()
        Me.lblレジNmTo = New System.Windows.Forms.Label()
        Me.lblレジNmFrom = New System.Windows.Forms.Label()
        Me.txtレジTo = New NnsTextBox.NnsTextBox()
        Me.lblレジから = New System.Windows.Forms.Label()
        Me.lblレジ = New System.Windows.Forms.Label()
        Me.txtレジFrom = New NnsTextBox.NnsTextBox()
        Me.lblレジNote = New System.Windows.Forms.Label()
        Me.txtレポートTo = New NnsTextBox.NnsTextBox()
        Me.lblレポートから = New System.Windows.Forms.Label()
        Me.lblレポート = New System.Windows.Forms.Label()
        Me.txtレポートFrom = New NnsTextBox.NnsTextBox()
        Me.lblレポートNote = New System.Windows.Forms.Label()
        Me.lblクラスNote = New System.Windows.Forms.Label()
        Me.txt委託To = New NnsTextBox.NnsTextBox()
        Me.lbl委託から = New System.Windows.Forms.Label()
        Me.lbl委託 = New System.Windows.Forms.Label()
        Me.txt委託From = New NnsTextBox.NnsTextBox()
        Me.lbl委託Note = New System.Windows.Forms.Label()
        Me.txtクラスTo = New NnsTextBox.NnsTextBox()
        Me.lblクラスNmTo = New System.Windows.Forms.Label()
        Me.lblクラスから = New System.Windows.Forms.Label()
        Me.lblクラスNmFrom = New System.Windows.Forms.Label()
        Me.txtクラスFrom = New NnsTextBox.NnsTextBox()
        Me.cboクラスTo = New System.Windows.Forms.ComboBox()
        Me.cboクラスFrom = New System.Windows.Forms.ComboBox()
        Me.txt担当者To = New NnsTextBox.NnsTextBox()
        Me.lbl担当者NmTo = New System.Windows.Forms.Label()
        Me.lbl担当者から = New System.Windows.Forms.Label()
        Me.lbl担当者NmFrom = New System.Windows.Forms.Label()
        Me.lbl担当者 = New System.Windows.Forms.Label()
        Me.txt担当者From = New NnsTextBox.NnsTextBox()
        Me.lbl担当者Note = New System.Windows.Forms.Label()
        Me.cbo担当者To = New System.Windows.Forms.ComboBox()
        Me.cbo担当者From = New System.Windows.Forms.ComboBox()
        Me.txt得意先To = New NnsTextBox.NnsTextBox()
        Me.lbl得意先NmTo = New System.Windows.Forms.Label()
        Me.lbl得意先から = New System.Windows.Forms.Label()
        Me.lbl得意先NmFrom = New System.Windows.Forms.Label()
        Me.lbl得意先 = New System.Windows.Forms.Label()
        Me.txt得意先From = New NnsTextBox.NnsTextBox()
        Me.lbl得意先Note = New System.Windows.Forms.Label()
        Me.cbo得意先to = New System.Windows.Forms.ComboBox()
        Me.cbo得意先From = New System.Windows.Forms.ComboBox()
        Me.txt商品To = New NnsTextBox.NnsTextBox()
        Me.lbl商品NmTo = New System.Windows.Forms.Label()
        Me.lbl商品から = New System.Windows.Forms.Label()
        Me.lbl商品NmFrom = New System.Windows.Forms.Label()
        Me.lbl商品 = New System.Windows.Forms.Label()
        Me.txt商品From = New NnsTextBox.NnsTextBox()
        Me.lbl商品Note = New System.Windows.Forms.Label()
        Me.cbo商品To = New System.Windows.Forms.ComboBox()
        Me.cbo日付To = New System.Windows.Forms.ComboBox()
        Me.cbo部門To = New System.Windows.Forms.ComboBox()
        Me.cbo分類To = New System.Windows.Forms.ComboBox()
        Me.cbo大分類To = New System.Windows.Forms.ComboBox()
        Me.cbo店舗To = New System.Windows.Forms.ComboBox()
        Me.lbl分類Note = New System.Windows.Forms.Label()
        Me.lbl大分類Note = New System.Windows.Forms.Label()
        Me.lbl部門NmTo = New System.Windows.Forms.Label()
        Me.lbl分類NmTo = New System.Windows.Forms.Label()
        Me.lbl大分類NmTo = New System.Windows.Forms.Label()
        Me.lbl店舗NmTo = New System.Windows.Forms.Label()
        Me.lbl部門NmFrom = New System.Windows.Forms.Label()
        Me.lbl分類NmFrom = New System.Windows.Forms.Label()
        Me.lbl大分類NmFrom = New System.Windows.Forms.Label()
        Me.lbl店舗NmFrom = New System.Windows.Forms.Label()
        Me.lbl日付NmFrom = New System.Windows.Forms.Label()
        Me.lbl部門から = New System.Windows.Forms.Label()
        Me.lbl分類から = New System.Windows.Forms.Label()
        Me.lbl大分類から = New System.Windows.Forms.Label()
        Me.lbl店舗から = New System.Windows.Forms.Label()
        Me.txt部門To = New NnsTextBox.NnsTextBox()
        Me.txt分類To = New NnsTextBox.NnsTextBox()
        Me.txt大分類To = New NnsTextBox.NnsTextBox()
        Me.txt店舗To = New NnsTextBox.NnsTextBox()
        Me.lbl日付 = New System.Windows.Forms.Label()
        Me.txt日付From = New NnsTextBox.NnsTextBox()
        Me.lbl部門 = New System.Windows.Forms.Label()
        Me.txt部門From = New NnsTextBox.NnsTextBox()
        Me.lbl分類 = New System.Windows.Forms.Label()
        Me.txt分類From = New NnsTextBox.NnsTextBox()
        Me.lbl大分類 = New System.Windows.Forms.Label()
        Me.txt大分類From = New NnsTextBox.NnsTextBox()
        Me.lbl店舗 = New System.Windows.Forms.Label()
        Me.txt店舗From = New NnsTextBox.NnsTextBox()
        Me.cbo部門From = New System.Windows.Forms.ComboBox()
        Me.cbo分類From = New System.Windows.Forms.ComboBox()
        Me.cbo大分類From = New System.Windows.Forms.ComboBox()
        Me.cbo店舗From = New System.Windows.Forms.ComboBox()
        Me.cbo日付From = New System.Windows.Forms.ComboBox()
        Me.lblメーカーNmTo = New System.Windows.Forms.Label()
        Me.lblメーカーNmFrom = New System.Windows.Forms.Label()
        Me.lblメーカーから = New System.Windows.Forms.Label()
        Me.txtメーカーTo = New NnsTextBox.NnsTextBox()
        Me.lblメーカー = New System.Windows.Forms.Label()
        Me.txtメーカーFrom = New NnsTextBox.NnsTextBox()
        Me.cboメーカーFrom = New System.Windows.Forms.ComboBox()
        Me.lbl仕入先Note = New System.Windows.Forms.Label()
        Me.lbl仕入先NmTo = New System.Windows.Forms.Label()
        Me.lbl仕入先NmFrom = New System.Windows.Forms.Label()
        Me.lbl仕入先から = New System.Windows.Forms.Label()
        Me.txt仕入先To = New NnsTextBox.NnsTextBox()
        Me.lbl仕入先 = New System.Windows.Forms.Label()
        Me.txt仕入先From = New NnsTextBox.NnsTextBox()
        Me.cbo仕入先from = New System.Windows.Forms.ComboBox()
        Me.cboメーカーTo = New System.Windows.Forms.ComboBox()
        Me.cbo仕入先To = New System.Windows.Forms.ComboBox()
        Me.lbl日付から = New System.Windows.Forms.Label()
        Me.txt日付To = New NnsTextBox.NnsTextBox()
        Me.lbl日付Note = New System.Windows.Forms.Label()
        Me.lbl日付NmTo = New System.Windows.Forms.Label()
        Me.txt年月To = New NnsTextBox.NnsTextBox()
        Me.lbl年月NmTo = New System.Windows.Forms.Label()
        Me.lbl年月から = New System.Windows.Forms.Label()
        Me.lbl年月NmFrom = New System.Windows.Forms.Label()
        Me.lbl年月 = New System.Windows.Forms.Label()
        Me.txt年月From = New NnsTextBox.NnsTextBox()
        Me.lbl年月Note = New System.Windows.Forms.Label()
        Me.cbo年月To = New System.Windows.Forms.ComboBox()
        Me.cbo年月From = New System.Windows.Forms.ComboBox()
        Me.lbl店舗Note = New System.Windows.Forms.Label()
        Me.lbl部門Note = New System.Windows.Forms.Label()
        Me.txt部門Free = New NnsTextBox.NnsTextBox()
        Me.lblメーカーNote = New System.Windows.Forms.Label()
        Me.lblカラーNote = New System.Windows.Forms.Label()
        Me.pnlFunc = New System.Windows.Forms.Panel()
        Me.lblFunc10 = New System.Windows.Forms.Label()
        Me.btnFunc10 = New System.Windows.Forms.Button()
        Me.lblFunc06 = New System.Windows.Forms.Label()
        Me.btnFunc06 = New System.Windows.Forms.Button()
        Me.lblFunc12 = New System.Windows.Forms.Label()
        Me.btnFunc12 = New System.Windows.Forms.Button()
        Me.btnFunc08 = New System.Windows.Forms.Button()
        Me.lblFunc08 = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lblFunc09 = New System.Windows.Forms.Label()
        Me.lblFunc07 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.lblFunc11 = New System.Windows.Forms.Label()
        Me.lblFunc05 = New System.Windows.Forms.Label()
        Me.lblFunc04 = New System.Windows.Forms.Label()
        Me.lblFunc03 = New System.Windows.Forms.Label()
        Me.lblFunc02 = New System.Windows.Forms.Label()
        Me.btnFunc11 = New System.Windows.Forms.Button()
        Me.btnFunc09 = New System.Windows.Forms.Button()
        Me.btnFunc07 = New System.Windows.Forms.Button()
        Me.btnFunc05 = New System.Windows.Forms.Button()
        Me.btnFunc04 = New System.Windows.Forms.Button()
        Me.btnFunc01 = New System.Windows.Forms.Button()
        Me.btnFunc02 = New System.Windows.Forms.Button()
        Me.btnFunc03 = New System.Windows.Forms.Button()
        Me.lblFunc01 = New System.Windows.Forms.Label()
        Me.txt年月日To = New NnsTextBox.NnsTextBox()
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.lblMyTenpoCD = New System.Windows.Forms.Label()
        Me.lblMyTanmatuCD = New System.Windows.Forms.Label()
        Me.lblMyTantoCD = New System.Windows.Forms.Label()
        Me.lblMyTanto = New System.Windows.Forms.Label()
        Me.lblMyTanmatu = New System.Windows.Forms.Label()
        Me.lblMyTenpo = New System.Windows.Forms.Label()
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblProgramID = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chk受領書 = New System.Windows.Forms.CheckBox()
        Me.chk納品書 = New System.Windows.Forms.CheckBox()
        Me.chk控え = New System.Windows.Forms.CheckBox()
        Me.pnlFunc.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbo商品From
        '
        Me.cbo商品From.BackColor = System.Drawing.SystemColors.Window
        Me.cbo商品From.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo商品From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo商品From.FormattingEnabled = True
        Me.cbo商品From.IntegralHeight = False
        Me.cbo商品From.Location = New System.Drawing.Point(904, 188)
        Me.cbo商品From.Name = "cbo商品From"
        Me.cbo商品From.Size = New System.Drawing.Size(20, 28)
        Me.cbo商品From.TabIndex = 725
        Me.cbo商品From.TabStop = False
        Me.cbo商品From.Visible = False
        '
        'lblクラス
        '
        Me.lblクラス.BackColor = System.Drawing.Color.Transparent
        Me.lblクラス.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblクラス.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblクラス.Location = New System.Drawing.Point(568, 388)
        Me.lblクラス.Name = "lblクラス"
        Me.lblクラス.Size = New System.Drawing.Size(150, 28)
        Me.lblクラス.TabIndex = 613
        Me.lblクラス.Tag = "3"
        Me.lblクラス.Text = "クラス:"
        Me.lblクラス.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblクラス.Visible = False
        '
        'cbo年月日To
        '
        Me.cbo年月日To.BackColor = System.Drawing.SystemColors.Window
        Me.cbo年月日To.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo年月日To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo年月日To.FormattingEnabled = True
        Me.cbo年月日To.IntegralHeight = False
        Me.cbo年月日To.Location = New System.Drawing.Point(1136, 108)
        Me.cbo年月日To.Name = "cbo年月日To"
        Me.cbo年月日To.Size = New System.Drawing.Size(20, 28)
        Me.cbo年月日To.TabIndex = 681
        Me.cbo年月日To.TabStop = False
        Me.cbo年月日To.Tag = "40"
        Me.cbo年月日To.Visible = False
        '
        'lbl年月日NmFrom
        '
        Me.lbl年月日NmFrom.AutoEllipsis = True
        Me.lbl年月日NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月日NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月日NmFrom.Location = New System.Drawing.Point(720, 100)
        Me.lbl年月日NmFrom.Name = "lbl年月日NmFrom"
        Me.lbl年月日NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl年月日NmFrom.TabIndex = 677
        Me.lbl年月日NmFrom.Text = "　"
        Me.lbl年月日NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月日NmFrom.Visible = False
        '
        'lbl年月日
        '
        Me.lbl年月日.BackColor = System.Drawing.Color.Transparent
        Me.lbl年月日.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日.Location = New System.Drawing.Point(568, 92)
        Me.lbl年月日.Name = "lbl年月日"
        Me.lbl年月日.Size = New System.Drawing.Size(150, 28)
        Me.lbl年月日.TabIndex = 676
        Me.lbl年月日.Tag = "3"
        Me.lbl年月日.Text = "年月日:"
        Me.lbl年月日.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl年月日.Visible = False
        '
        'cbo年月日From
        '
        Me.cbo年月日From.BackColor = System.Drawing.SystemColors.Window
        Me.cbo年月日From.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo年月日From.DropDownWidth = 19
        Me.cbo年月日From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo年月日From.FormattingEnabled = True
        Me.cbo年月日From.IntegralHeight = False
        Me.cbo年月日From.Location = New System.Drawing.Point(904, 92)
        Me.cbo年月日From.Name = "cbo年月日From"
        Me.cbo年月日From.Size = New System.Drawing.Size(20, 28)
        Me.cbo年月日From.TabIndex = 678
        Me.cbo年月日From.TabStop = False
        Me.cbo年月日From.Tag = "39"
        Me.cbo年月日From.Visible = False
        '
        'lbl年月日から
        '
        Me.lbl年月日から.BackColor = System.Drawing.Color.Transparent
        Me.lbl年月日から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日から.Enabled = False
        Me.lbl年月日から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日から.Location = New System.Drawing.Point(924, 92)
        Me.lbl年月日から.Name = "lbl年月日から"
        Me.lbl年月日から.Size = New System.Drawing.Size(30, 28)
        Me.lbl年月日から.TabIndex = 680
        Me.lbl年月日から.Text = "～～"
        Me.lbl年月日から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl年月日から.Visible = False
        '
        'txt年月日From
        '
        Me.txt年月日From.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt年月日From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt年月日From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt年月日From.Location = New System.Drawing.Point(456, 90)
        Me.txt年月日From.MaxLength = 8
        Me.txt年月日From.Name = "txt年月日From"
        Me.txt年月日From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角のみ入力可
        Me.txt年月日From.NnsDecimal = 0
        Me.txt年月日From.NnsDefault = "0"
        Me.txt年月日From.NnsErrValue = False
        Me.txt年月日From.NnsExitCheck = True
        Me.txt年月日From.NnsFormat = "0000/00/00"
        Me.txt年月日From.NnsMaxByte = 8
        Me.txt年月日From.NnsMaxValue = CType(99999999, Long)
        Me.txt年月日From.NnsMinValue = CType(0, Long)
        Me.txt年月日From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txt年月日From.NnsMsg = "入力は 日付 です。"
        Me.txt年月日From.NnsNextFocus = True
        Me.txt年月日From.NnsOnlyChar = ""
        Me.txt年月日From.NnsSelAll = True
        Me.txt年月日From.Nnsﾏｲﾅｽ = False
        Me.txt年月日From.Size = New System.Drawing.Size(183, 28)
        Me.txt年月日From.TabIndex = 675
        Me.txt年月日From.Tag = "39"
        Me.txt年月日From.Text = "12345678901234"
        Me.txt年月日From.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt年月日From.Visible = False
        '
        'lbl年月日note
        '
        Me.lbl年月日note.AutoEllipsis = True
        Me.lbl年月日note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl年月日note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月日note.Location = New System.Drawing.Point(720, 116)
        Me.lbl年月日note.Name = "lbl年月日note"
        Me.lbl年月日note.Size = New System.Drawing.Size(436, 20)
        Me.lbl年月日note.TabIndex = 679
        Me.lbl年月日note.Text = "lbl年月日note"
        Me.lbl年月日note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月日note.Visible = False
        '
        'lbl年月日NmTo
        '
        Me.lbl年月日NmTo.AutoEllipsis = True
        Me.lbl年月日NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl年月日NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl年月日NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl年月日NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl年月日NmTo.Location = New System.Drawing.Point(952, 100)
        Me.lbl年月日NmTo.Name = "lbl年月日NmTo"
        Me.lbl年月日NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl年月日NmTo.TabIndex = 682
        Me.lbl年月日NmTo.Text = "　"
        Me.lbl年月日NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl年月日NmTo.Visible = False
        '
        'lbl季節NmTo
        '
        Me.lbl季節NmTo.AutoEllipsis = True
        Me.lbl季節NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl季節NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl季節NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl季節NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl季節NmTo.Location = New System.Drawing.Point(956, 540)
        Me.lbl季節NmTo.Name = "lbl季節NmTo"
        Me.lbl季節NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl季節NmTo.TabIndex = 673
        Me.lbl季節NmTo.Text = "　"
        Me.lbl季節NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl季節NmTo.Visible = False
        '
        'lbl季節NmFrom
        '
        Me.lbl季節NmFrom.AutoEllipsis = True
        Me.lbl季節NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl季節NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl季節NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl季節NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl季節NmFrom.Location = New System.Drawing.Point(720, 540)
        Me.lbl季節NmFrom.Name = "lbl季節NmFrom"
        Me.lbl季節NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl季節NmFrom.TabIndex = 672
        Me.lbl季節NmFrom.Text = "　"
        Me.lbl季節NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl季節NmFrom.Visible = False
        '
        'cbo季節To
        '
        Me.cbo季節To.BackColor = System.Drawing.SystemColors.Window
        Me.cbo季節To.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo季節To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo季節To.FormattingEnabled = True
        Me.cbo季節To.IntegralHeight = False
        Me.cbo季節To.Location = New System.Drawing.Point(956, 532)
        Me.cbo季節To.Name = "cbo季節To"
        Me.cbo季節To.Size = New System.Drawing.Size(20, 28)
        Me.cbo季節To.TabIndex = 670
        Me.cbo季節To.TabStop = False
        Me.cbo季節To.Tag = "22"
        Me.cbo季節To.Visible = False
        '
        'cbo季節From
        '
        Me.cbo季節From.BackColor = System.Drawing.SystemColors.Window
        Me.cbo季節From.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo季節From.DropDownWidth = 19
        Me.cbo季節From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo季節From.FormattingEnabled = True
        Me.cbo季節From.IntegralHeight = False
        Me.cbo季節From.Location = New System.Drawing.Point(904, 532)
        Me.cbo季節From.Name = "cbo季節From"
        Me.cbo季節From.Size = New System.Drawing.Size(20, 28)
        Me.cbo季節From.TabIndex = 671
        Me.cbo季節From.TabStop = False
        Me.cbo季節From.Tag = "21"
        Me.cbo季節From.Visible = False
        '
        'txt季節To
        '
        Me.txt季節To.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt季節To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt季節To.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt季節To.Location = New System.Drawing.Point(704, 530)
        Me.txt季節To.MaxLength = 9
        Me.txt季節To.Name = "txt季節To"
        Me.txt季節To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角のみ入力可
        Me.txt季節To.NnsDecimal = 0
        Me.txt季節To.NnsDefault = "0"
        Me.txt季節To.NnsErrValue = False
        Me.txt季節To.NnsExitCheck = True
        Me.txt季節To.NnsFormat = "###0"
        Me.txt季節To.NnsMaxByte = 1
        Me.txt季節To.NnsMaxValue = CType(9, Long)
        Me.txt季節To.NnsMinValue = CType(0, Long)
        Me.txt季節To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt季節To.NnsMsg = "入力は 0-9 です。"
        Me.txt季節To.NnsNextFocus = True
        Me.txt季節To.NnsOnlyChar = ""
        Me.txt季節To.NnsSelAll = True
        Me.txt季節To.Nnsﾏｲﾅｽ = False
        Me.txt季節To.Size = New System.Drawing.Size(183, 28)
        Me.txt季節To.TabIndex = 666
        Me.txt季節To.Tag = "36"
        Me.txt季節To.Text = "12345678901234"
        Me.txt季節To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt季節To.Visible = False
        '
        'lbl季節から
        '
        Me.lbl季節から.BackColor = System.Drawing.Color.Transparent
        Me.lbl季節から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl季節から.Enabled = False
        Me.lbl季節から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl季節から.Location = New System.Drawing.Point(924, 532)
        Me.lbl季節から.Name = "lbl季節から"
        Me.lbl季節から.Size = New System.Drawing.Size(30, 28)
        Me.lbl季節から.TabIndex = 669
        Me.lbl季節から.Text = "～～"
        Me.lbl季節から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl季節から.Visible = False
        '
        'lbl季節
        '
        Me.lbl季節.BackColor = System.Drawing.Color.Transparent
        Me.lbl季節.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl季節.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl季節.Location = New System.Drawing.Point(568, 532)
        Me.lbl季節.Name = "lbl季節"
        Me.lbl季節.Size = New System.Drawing.Size(150, 28)
        Me.lbl季節.TabIndex = 667
        Me.lbl季節.Tag = "3"
        Me.lbl季節.Text = "シーズン:"
        Me.lbl季節.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl季節.Visible = False
        '
        'txt季節From
        '
        Me.txt季節From.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt季節From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt季節From.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt季節From.Location = New System.Drawing.Point(456, 530)
        Me.txt季節From.MaxLength = 9
        Me.txt季節From.Name = "txt季節From"
        Me.txt季節From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角のみ入力可
        Me.txt季節From.NnsDecimal = 0
        Me.txt季節From.NnsDefault = "0"
        Me.txt季節From.NnsErrValue = False
        Me.txt季節From.NnsExitCheck = True
        Me.txt季節From.NnsFormat = "###0"
        Me.txt季節From.NnsMaxByte = 1
        Me.txt季節From.NnsMaxValue = CType(9, Long)
        Me.txt季節From.NnsMinValue = CType(0, Long)
        Me.txt季節From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt季節From.NnsMsg = "入力は 0-9 です。"
        Me.txt季節From.NnsNextFocus = True
        Me.txt季節From.NnsOnlyChar = ""
        Me.txt季節From.NnsSelAll = True
        Me.txt季節From.Nnsﾏｲﾅｽ = False
        Me.txt季節From.Size = New System.Drawing.Size(183, 28)
        Me.txt季節From.TabIndex = 665
        Me.txt季節From.Tag = "35"
        Me.txt季節From.Text = "12345678901234"
        Me.txt季節From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt季節From.Visible = False
        '
        'lbl季節note
        '
        Me.lbl季節note.AutoEllipsis = True
        Me.lbl季節note.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbl季節note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl季節note.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl季節note.Location = New System.Drawing.Point(720, 560)
        Me.lbl季節note.Name = "lbl季節note"
        Me.lbl季節note.Size = New System.Drawing.Size(436, 20)
        Me.lbl季節note.TabIndex = 668
        Me.lbl季節note.Text = "lbl季節note"
        Me.lbl季節note.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl季節note.Visible = False
        '
        'lblサイズNmFrom
        '
        Me.lblサイズNmFrom.AutoEllipsis = True
        Me.lblサイズNmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblサイズNmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblサイズNmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblサイズNmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblサイズNmFrom.Location = New System.Drawing.Point(120, 536)
        Me.lblサイズNmFrom.Name = "lblサイズNmFrom"
        Me.lblサイズNmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lblサイズNmFrom.TabIndex = 664
        Me.lblサイズNmFrom.Text = "　"
        Me.lblサイズNmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblサイズNmFrom.Visible = False
        '
        'lblサイズNmTo
        '
        Me.lblサイズNmTo.AutoEllipsis = True
        Me.lblサイズNmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblサイズNmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblサイズNmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblサイズNmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblサイズNmTo.Location = New System.Drawing.Point(356, 536)
        Me.lblサイズNmTo.Name = "lblサイズNmTo"
        Me.lblサイズNmTo.Size = New System.Drawing.Size(202, 20)
        Me.lblサイズNmTo.TabIndex = 663
        Me.lblサイズNmTo.Text = "　"
        Me.lblサイズNmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblサイズNmTo.Visible = False
        '
        'cboサイズTo
        '
        Me.cboサイズTo.BackColor = System.Drawing.SystemColors.Window
        Me.cboサイズTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboサイズTo.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboサイズTo.FormattingEnabled = True
        Me.cboサイズTo.IntegralHeight = False
        Me.cboサイズTo.Location = New System.Drawing.Point(540, 524)
        Me.cboサイズTo.Name = "cboサイズTo"
        Me.cboサイズTo.Size = New System.Drawing.Size(20, 28)
        Me.cboサイズTo.TabIndex = 661
        Me.cboサイズTo.TabStop = False
        Me.cboサイズTo.Tag = "22"
        Me.cboサイズTo.Visible = False
        '
        'cboサイズFrom
        '
        Me.cboサイズFrom.BackColor = System.Drawing.SystemColors.Window
        Me.cboサイズFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboサイズFrom.DropDownWidth = 19
        Me.cboサイズFrom.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboサイズFrom.FormattingEnabled = True
        Me.cboサイズFrom.IntegralHeight = False
        Me.cboサイズFrom.Location = New System.Drawing.Point(304, 524)
        Me.cboサイズFrom.Name = "cboサイズFrom"
        Me.cboサイズFrom.Size = New System.Drawing.Size(20, 28)
        Me.cboサイズFrom.TabIndex = 662
        Me.cboサイズFrom.TabStop = False
        Me.cboサイズFrom.Tag = "21"
        Me.cboサイズFrom.Visible = False
        '
        'txtサイズTo
        '
        Me.txtサイズTo.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtサイズTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtサイズTo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtサイズTo.Location = New System.Drawing.Point(112, 522)
        Me.txtサイズTo.MaxLength = 9
        Me.txtサイズTo.Name = "txtサイズTo"
        Me.txtサイズTo.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角のみ入力可
        Me.txtサイズTo.NnsDecimal = 0
        Me.txtサイズTo.NnsDefault = "0"
        Me.txtサイズTo.NnsErrValue = False
        Me.txtサイズTo.NnsExitCheck = True
        Me.txtサイズTo.NnsFormat = "###0"
        Me.txtサイズTo.NnsMaxByte = 2
        Me.txtサイズTo.NnsMaxValue = CType(99, Long)
        Me.txtサイズTo.NnsMinValue = CType(0, Long)
        Me.txtサイズTo.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtサイズTo.NnsMsg = "入力は 0-99 です。"
        Me.txtサイズTo.NnsNextFocus = True
        Me.txtサイズTo.NnsOnlyChar = ""
        Me.txtサイズTo.NnsSelAll = True
        Me.txtサイズTo.Nnsﾏｲﾅｽ = False
        Me.txtサイズTo.Size = New System.Drawing.Size(183, 28)
        Me.txtサイズTo.TabIndex = 657
        Me.txtサイズTo.Tag = "34"
        Me.txtサイズTo.Text = "12345678901234"
        Me.txtサイズTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtサイズTo.Visible = False
        '
        'lblサイズから
        '
        Me.lblサイズから.BackColor = System.Drawing.Color.Transparent
        Me.lblサイズから.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblサイズから.Enabled = False
        Me.lblサイズから.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblサイズから.Location = New System.Drawing.Point(324, 524)
        Me.lblサイズから.Name = "lblサイズから"
        Me.lblサイズから.Size = New System.Drawing.Size(30, 28)
        Me.lblサイズから.TabIndex = 660
        Me.lblサイズから.Text = "～～"
        Me.lblサイズから.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblサイズから.Visible = False
        '
        'lblサイズ
        '
        Me.lblサイズ.BackColor = System.Drawing.Color.Transparent
        Me.lblサイズ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblサイズ.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblサイズ.Location = New System.Drawing.Point(-32, 524)
        Me.lblサイズ.Name = "lblサイズ"
        Me.lblサイズ.Size = New System.Drawing.Size(150, 28)
        Me.lblサイズ.TabIndex = 658
        Me.lblサイズ.Tag = "3"
        Me.lblサイズ.Text = "サイズ:"
        Me.lblサイズ.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblサイズ.Visible = False
        '
        'txtサイズFrom
        '
        Me.txtサイズFrom.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtサイズFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtサイズFrom.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtサイズFrom.Location = New System.Drawing.Point(-144, 522)
        Me.txtサイズFrom.MaxLength = 9
        Me.txtサイズFrom.Name = "txtサイズFrom"
        Me.txtサイズFrom.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角のみ入力可
        Me.txtサイズFrom.NnsDecimal = 0
        Me.txtサイズFrom.NnsDefault = "0"
        Me.txtサイズFrom.NnsErrValue = False
        Me.txtサイズFrom.NnsExitCheck = True
        Me.txtサイズFrom.NnsFormat = "###0"
        Me.txtサイズFrom.NnsMaxByte = 3
        Me.txtサイズFrom.NnsMaxValue = CType(99, Long)
        Me.txtサイズFrom.NnsMinValue = CType(0, Long)
        Me.txtサイズFrom.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtサイズFrom.NnsMsg = "入力は 0-99 です。"
        Me.txtサイズFrom.NnsNextFocus = True
        Me.txtサイズFrom.NnsOnlyChar = ""
        Me.txtサイズFrom.NnsSelAll = True
        Me.txtサイズFrom.Nnsﾏｲﾅｽ = False
        Me.txtサイズFrom.Size = New System.Drawing.Size(183, 28)
        Me.txtサイズFrom.TabIndex = 656
        Me.txtサイズFrom.Tag = "33"
        Me.txtサイズFrom.Text = "12345678901234"
        Me.txtサイズFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtサイズFrom.Visible = False
        '
        'lblサイズNote
        '
        Me.lblサイズNote.AutoEllipsis = True
        Me.lblサイズNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblサイズNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblサイズNote.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblサイズNote.Location = New System.Drawing.Point(120, 552)
        Me.lblサイズNote.Name = "lblサイズNote"
        Me.lblサイズNote.Size = New System.Drawing.Size(436, 20)
        Me.lblサイズNote.TabIndex = 659
        Me.lblサイズNote.Text = "lblサイズNote"
        Me.lblサイズNote.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblサイズNote.Visible = False
        '
        'lblカラーNmTo
        '
        Me.lblカラーNmTo.AutoEllipsis = True
        Me.lblカラーNmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblカラーNmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblカラーNmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblカラーNmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblカラーNmTo.Location = New System.Drawing.Point(356, 496)
        Me.lblカラーNmTo.Name = "lblカラーNmTo"
        Me.lblカラーNmTo.Size = New System.Drawing.Size(202, 20)
        Me.lblカラーNmTo.TabIndex = 655
        Me.lblカラーNmTo.Text = "　"
        Me.lblカラーNmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblカラーNmTo.Visible = False
        '
        'lblカラーNmFrom
        '
        Me.lblカラーNmFrom.AutoEllipsis = True
        Me.lblカラーNmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblカラーNmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblカラーNmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblカラーNmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblカラーNmFrom.Location = New System.Drawing.Point(120, 496)
        Me.lblカラーNmFrom.Name = "lblカラーNmFrom"
        Me.lblカラーNmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lblカラーNmFrom.TabIndex = 654
        Me.lblカラーNmFrom.Text = "　"
        Me.lblカラーNmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lblカラーNmFrom.Visible = False
        '
        'cboカラーTo
        '
        Me.cboカラーTo.BackColor = System.Drawing.SystemColors.Window
        Me.cboカラーTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboカラーTo.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboカラーTo.FormattingEnabled = True
        Me.cboカラーTo.IntegralHeight = False
        Me.cboカラーTo.Location = New System.Drawing.Point(540, 488)
        Me.cboカラーTo.Name = "cboカラーTo"
        Me.cboカラーTo.Size = New System.Drawing.Size(20, 28)
        Me.cboカラーTo.TabIndex = 652
        Me.cboカラーTo.TabStop = False
        Me.cboカラーTo.Tag = "22"
        Me.cboカラーTo.Visible = False
        '
        'cboカラーFrom
        '
        Me.cboカラーFrom.BackColor = System.Drawing.SystemColors.Window
        Me.cboカラーFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboカラーFrom.DropDownWidth = 19
        Me.cboカラーFrom.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboカラーFrom.FormattingEnabled = True
        Me.cboカラーFrom.IntegralHeight = False
        Me.cboカラーFrom.Location = New System.Drawing.Point(304, 488)
        Me.cboカラーFrom.Name = "cboカラーFrom"
        Me.cboカラーFrom.Size = New System.Drawing.Size(20, 28)
        Me.cboカラーFrom.TabIndex = 653
        Me.cboカラーFrom.TabStop = False
        Me.cboカラーFrom.Tag = "21"
        Me.cboカラーFrom.Visible = False
        '
        'txtカラーTo
        '
        Me.txtカラーTo.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtカラーTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtカラーTo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtカラーTo.Location = New System.Drawing.Point(112, 486)
        Me.txtカラーTo.MaxLength = 9
        Me.txtカラーTo.Name = "txtカラーTo"
        Me.txtカラーTo.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角のみ入力可
        Me.txtカラーTo.NnsDecimal = 0
        Me.txtカラーTo.NnsDefault = "0"
        Me.txtカラーTo.NnsErrValue = False
        Me.txtカラーTo.NnsExitCheck = True
        Me.txtカラーTo.NnsFormat = "###0"
        Me.txtカラーTo.NnsMaxByte = 4
        Me.txtカラーTo.NnsMaxValue = CType(999, Long)
        Me.txtカラーTo.NnsMinValue = CType(0, Long)
        Me.txtカラーTo.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtカラーTo.NnsMsg = "入力は 0-999 です。"
        Me.txtカラーTo.NnsNextFocus = True
        Me.txtカラーTo.NnsOnlyChar = ""
        Me.txtカラーTo.NnsSelAll = True
        Me.txtカラーTo.Nnsﾏｲﾅｽ = False
        Me.txtカラーTo.Size = New System.Drawing.Size(183, 28)
        Me.txtカラーTo.TabIndex = 648
        Me.txtカラーTo.Tag = "32"
        Me.txtカラーTo.Text = "12345678901234"
        Me.txtカラーTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtカラーTo.Visible = False
        '
        'lblカラーから
        '
        Me.lblカラーから.BackColor = System.Drawing.Color.Transparent
        Me.lblカラーから.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblカラーから.Enabled = False
        Me.lblカラーから.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblカラーから.Location = New System.Drawing.Point(324, 488)
        Me.lblカラーから.Name = "lblカラーから"
        Me.lblカラーから.Size = New System.Drawing.Size(30, 28)
        Me.lblカラーから.TabIndex = 651
        Me.lblカラーから.Text = "～～"
        Me.lblカラーから.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblカラーから.Visible = False
        '
        'lblカラー
        '
        Me.lblカラー.BackColor = System.Drawing.Color.Transparent
        Me.lblカラー.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblカラー.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblカラー.Location = New System.Drawing.Point(-32, 488)
        Me.lblカラー.Name = "lblカラー"
        Me.lblカラー.Size = New System.Drawing.Size(150, 28)
        Me.lblカラー.TabIndex = 649
        Me.lblカラー.Tag = "3"
        Me.lblカラー.Text = "カラー:"
        Me.lblカラー.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lblカラー.Visible = False
        '
        'txtカラーFrom
        '
        Me.txtカラーFrom.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtカラーFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtカラーFrom.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtカラーFrom.Location = New System.Drawing.Point(-144, 487)
        Me.txtカラーFrom.MaxLength = 9
        Me.txtカラーFrom.Name = "txtカラーFrom"
        Me.txtカラーFrom.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角のみ入力可
        Me.txtカラーFrom.NnsDecimal = 0
        Me.txtカラーFrom.NnsDefault = "0"
        Me.txtカラーFrom.NnsErrValue = False
        Me.txtカラーFrom.NnsExitCheck = True
        Me.txtカラーFrom.NnsFormat = "###0"
        Me.txtカラーFrom.NnsMaxByte = 4
        Me.txtカラーFrom.NnsMaxValue = CType(999, Long)
        Me.txtカラーFrom.NnsMinValue = CType(0, Long)
        Me.txtカラーFrom.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtカラーFrom.NnsMsg = "入力は 0-999 です。"
        Me.txtカラーFrom.NnsNextFocus = True
        Me.txtカラーFrom.NnsOnlyChar = ""
        Me.txtカラーFrom.NnsSelAll = True
        Me.txtカラーFrom.Nnsﾏｲﾅｽ = False
        Me.txtカラーFrom.Size = New System.Drawing.Size(183, 28)
        Me.txtカラーFrom.TabIndex = 647
        Me.txtカラーFrom.Tag = "31"
        Me.txtカラーFrom.Text = "12345678901234"
        Me.txtカラーFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtカラーFrom.Visible = False
        '
        'lbl品番NmTo
        '
        Me.lbl品番NmTo.AutoEllipsis = True
        Me.lbl品番NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl品番NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl品番NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl品番NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl品番NmTo.Location = New System.Drawing.Point(356, 444)
        Me.lbl品番NmTo.Name = "lbl品番NmTo"
        Me.lbl品番NmTo.Size = New System.Drawing.Size(202, 20)
        Me.lbl品番NmTo.TabIndex = 646
        Me.lbl品番NmTo.Text = "　"
        Me.lbl品番NmTo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl品番NmTo.Visible = False
        '
        'lbl品番NmFrom
        '
        Me.lbl品番NmFrom.AutoEllipsis = True
        Me.lbl品番NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl品番NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl品番NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl品番NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl品番NmFrom.Location = New System.Drawing.Point(120, 444)
        Me.lbl品番NmFrom.Name = "lbl品番NmFrom"
        Me.lbl品番NmFrom.Size = New System.Drawing.Size(202, 20)
        Me.lbl品番NmFrom.TabIndex = 645
        Me.lbl品番NmFrom.Text = "　"
        Me.lbl品番NmFrom.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.lbl品番NmFrom.Visible = False
        '
        'cbo品番To
        '
        Me.cbo品番To.BackColor = System.Drawing.SystemColors.Window
        Me.cbo品番To.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo品番To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo品番To.FormattingEnabled = True
        Me.cbo品番To.IntegralHeight = False
        Me.cbo品番To.Location = New System.Drawing.Point(540, 432)
        Me.cbo品番To.Name = "cbo品番To"
        Me.cbo品番To.Size = New System.Drawing.Size(20, 28)
        Me.cbo品番To.TabIndex = 643
        Me.cbo品番To.TabStop = False
        Me.cbo品番To.Tag = "22"
        Me.cbo品番To.Visible = False
        '
        'cbo品番From
        '
        Me.cbo品番From.BackColor = System.Drawing.SystemColors.Window
        Me.cbo品番From.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo品番From.DropDownWidth = 19
        Me.cbo品番From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo品番From.FormattingEnabled = True
        Me.cbo品番From.IntegralHeight = False
        Me.cbo品番From.Location = New System.Drawing.Point(304, 433)
        Me.cbo品番From.Name = "cbo品番From"
        Me.cbo品番From.Size = New System.Drawing.Size(20, 28)
        Me.cbo品番From.TabIndex = 644
        Me.cbo品番From.TabStop = False
        Me.cbo品番From.Tag = "21"
        Me.cbo品番From.Visible = False
        '
        'txt品番to
        '
        Me.txt品番to.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt品番to.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt品番to.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt品番to.Location = New System.Drawing.Point(112, 430)
        Me.txt品番to.MaxLength = 9
        Me.txt品番to.Name = "txt品番to"
        Me.InitializeCodeRows()
        Me.InitializeProductAndStoreRows()
        Me.InitializeMonthRowsAndKeys()
        Me.InitializeHeaderAndSlipTypes()
    End Sub
End Class
