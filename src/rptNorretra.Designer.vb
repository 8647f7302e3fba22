<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptNorretra
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ: 以下のプロシージャはデザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupHeader5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupHeader6 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.GroupFooter6 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupFooter5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtTITLE = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lineTITLE = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblZIP = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtKMF_ZIPCD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtKMF_ADDR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtKMF_NM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl敬称 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lineKMF_NM = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lblKMF_TEL = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtKMF_TEL = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblDDATE = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDDATE = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblDENP = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDENP = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblKUBN_NM = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtKUBN_NM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTENPO_NM = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTENPO_NM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTANTO_NM = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTANTO_NM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lbl会社名 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl会社住所1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl会社住所2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lbl会社TEL = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblHRNUM = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtRNUM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHJAN = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtJAN = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHJAN_NM = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtJAN_NM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHKOSU = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtKOSU = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHURKIN_N = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtURKIN_N = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblHURKEI_N = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtURKEI_N = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTKOSU = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTKOSU = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTURIAGE = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTURIAGE = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblS_NEBK = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtS_NEBK = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTAX = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTAX = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblUTIZEI = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtUTIZEI = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblMEMO1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtMEMO1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblTAXLINES = New GrapeCity.ActiveReports.SectionReportModel.Label()
        '
        'GroupHeader1
        '
        Me.GroupHeader1.DataField = "KUBN"
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.DataField = "TENPO"
        Me.GroupHeader2.Height = 0.0!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupHeader3
        '
        Me.GroupHeader3.DataField = "KYAKU"
        Me.GroupHeader3.Height = 0.0!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'GroupHeader4
        '
        Me.GroupHeader4.DataField = "DDATE"
        Me.GroupHeader4.Height = 0.0!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'GroupHeader5
        '
        Me.GroupHeader5.DataField = "DENP"
        Me.GroupHeader5.Height = 0.0!
        Me.GroupHeader5.Name = "GroupHeader5"
        '
        'GroupHeader6
        '
        Me.GroupHeader6.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTITLE, Me.lineTITLE, Me.lblZIP, Me.txtKMF_ZIPCD, Me.txtKMF_ADDR, Me.txtKMF_NM, Me.lbl敬称, Me.lineKMF_NM, Me.lblKMF_TEL, Me.txtKMF_TEL, Me.lblDDATE, Me.txtDDATE, Me.lblDENP, Me.txtDENP, Me.lblKUBN_NM, Me.txtKUBN_NM, Me.lblTENPO_NM, Me.txtTENPO_NM, Me.lblTANTO_NM, Me.txtTANTO_NM, Me.lbl会社名, Me.lbl会社住所1, Me.lbl会社住所2, Me.lbl会社TEL, Me.lblHRNUM, Me.lblHJAN, Me.lblHJAN_NM, Me.lblHKOSU, Me.lblHURKIN_N, Me.lblHURKEI_N})
        Me.GroupHeader6.DataField = "DENP_TYPE"
        Me.GroupHeader6.Height = 3.15!
        Me.GroupHeader6.Name = "GroupHeader6"
        Me.GroupHeader6.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtRNUM, Me.txtJAN, Me.txtJAN_NM, Me.txtKOSU, Me.txtURKIN_N, Me.txtURKEI_N})
        Me.Detail.Height = 0.25!
        Me.Detail.Name = "Detail"
        '
        'GroupFooter6
        '
        Me.GroupFooter6.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblTKOSU, Me.txtTKOSU, Me.lblTURIAGE, Me.txtTURIAGE, Me.lblS_NEBK, Me.txtS_NEBK, Me.lblTAX, Me.txtTAX, Me.lblUTIZEI, Me.txtUTIZEI, Me.lblMEMO1, Me.txtMEMO1, Me.lblTAXLINES})
        Me.GroupFooter6.Height = 1.4!
        Me.GroupFooter6.Name = "GroupFooter6"
        '
        'GroupFooter5
        '
        Me.GroupFooter5.Height = 0.0!
        Me.GroupFooter5.Name = "GroupFooter5"
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Height = 0.0!
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0.0!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'txtTITLE
        '
        Me.txtTITLE.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Center
        Me.txtTITLE.DataField = "TITLE"
        Me.txtTITLE.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTITLE.Height = 0.5!
        Me.txtTITLE.Left = 0.0!
        Me.txtTITLE.Name = "txtTITLE"
        Me.txtTITLE.Top = 0.0!
        Me.txtTITLE.Width = 7.47!
        '
        'lineTITLE
        '
        Me.lineTITLE.Height = 0.0!
        Me.lineTITLE.Left = 2.3!
        Me.lineTITLE.LineWeight = 1.5!
        Me.lineTITLE.Name = "lineTITLE"
        Me.lineTITLE.Top = 0.52!
        Me.lineTITLE.Width = 2.87!
        '
        'lblZIP
        '
        Me.lblZIP.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZIP.Height = 0.22!
        Me.lblZIP.Left = 0.0!
        Me.lblZIP.Name = "lblZIP"
        Me.lblZIP.Text = "〒"
        Me.lblZIP.Top = 0.7!
        Me.lblZIP.Width = 0.3!
        '
        'txtKMF_ZIPCD
        '
        Me.txtKMF_ZIPCD.DataField = "KMF_ZIPCD"
        Me.txtKMF_ZIPCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKMF_ZIPCD.Height = 0.22!
        Me.txtKMF_ZIPCD.Left = 0.3!
        Me.txtKMF_ZIPCD.Name = "txtKMF_ZIPCD"
        Me.txtKMF_ZIPCD.Top = 0.7!
        Me.txtKMF_ZIPCD.Width = 1.5!
        '
        'txtKMF_ADDR
        '
        Me.txtKMF_ADDR.DataField = "KMF_ADDR"
        Me.txtKMF_ADDR.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKMF_ADDR.Height = 0.22!
        Me.txtKMF_ADDR.Left = 0.0!
        Me.txtKMF_ADDR.Name = "txtKMF_ADDR"
        Me.txtKMF_ADDR.Top = 0.95!
        Me.txtKMF_ADDR.Width = 4.2!
        '
        'txtKMF_NM
        '
        Me.txtKMF_NM.DataField = "KMF_NM"
        Me.txtKMF_NM.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKMF_NM.Height = 0.32!
        Me.txtKMF_NM.Left = 0.0!
        Me.txtKMF_NM.Name = "txtKMF_NM"
        Me.txtKMF_NM.Top = 1.25!
        Me.txtKMF_NM.Width = 3.6!
        '
        'lbl敬称
        '
        Me.lbl敬称.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl敬称.Height = 0.32!
        Me.lbl敬称.Left = 3.6!
        Me.lbl敬称.Name = "lbl敬称"
        Me.lbl敬称.Text = "様"
        Me.lbl敬称.Top = 1.25!
        Me.lbl敬称.Width = 0.6!
        '
        'lineKMF_NM
        '
        Me.lineKMF_NM.Height = 0.0!
        Me.lineKMF_NM.Left = 0.0!
        Me.lineKMF_NM.LineWeight = 1.0!
        Me.lineKMF_NM.Name = "lineKMF_NM"
        Me.lineKMF_NM.Top = 1.58!
        Me.lineKMF_NM.Width = 4.2!
        '
        'lblKMF_TEL
        '
        Me.lblKMF_TEL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKMF_TEL.Height = 0.22!
        Me.lblKMF_TEL.Left = 0.0!
        Me.lblKMF_TEL.Name = "lblKMF_TEL"
        Me.lblKMF_TEL.Text = "TEL"
        Me.lblKMF_TEL.Top = 1.65!
        Me.lblKMF_TEL.Width = 0.4!
        '
        'txtKMF_TEL
        '
        Me.txtKMF_TEL.DataField = "KMF_TEL"
        Me.txtKMF_TEL.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKMF_TEL.Height = 0.22!
        Me.txtKMF_TEL.Left = 0.4!
        Me.txtKMF_TEL.Name = "txtKMF_TEL"
        Me.txtKMF_TEL.Top = 1.65!
        Me.txtKMF_TEL.Width = 2.0!
        '
        'lblDDATE
        '
        Me.lblDDATE.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDDATE.Height = 0.22!
        Me.lblDDATE.Left = 4.7!
        Me.lblDDATE.Name = "lblDDATE"
        Me.lblDDATE.Text = "伝票日付"
        Me.lblDDATE.Top = 0.7!
        Me.lblDDATE.Width = 0.9!
        '
        'txtDDATE
        '
        Me.txtDDATE.DataField = "DDATE"
        Me.txtDDATE.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDDATE.Height = 0.22!
        Me.txtDDATE.Left = 5.6!
        Me.txtDDATE.Name = "txtDDATE"
        Me.txtDDATE.OutputFormat = "0000/00/00"
        Me.txtDDATE.Top = 0.7!
        Me.txtDDATE.Width = 1.87!
        '
        'lblDENP
        '
        Me.lblDENP.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDENP.Height = 0.22!
        Me.lblDENP.Left = 4.7!
        Me.lblDENP.Name = "lblDENP"
        Me.lblDENP.Text = "伝票番号"
        Me.lblDENP.Top = 0.92!
        Me.lblDENP.Width = 0.9!
        '
        'txtDENP
        '
        Me.txtDENP.DataField = "DENP"
        Me.txtDENP.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDENP.Height = 0.22!
        Me.txtDENP.Left = 5.6!
        Me.txtDENP.Name = "txtDENP"
        Me.txtDENP.Top = 0.92!
        Me.txtDENP.Width = 1.87!
        '
        'lblKUBN_NM
        '
        Me.lblKUBN_NM.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKUBN_NM.Height = 0.22!
        Me.lblKUBN_NM.Left = 4.7!
        Me.lblKUBN_NM.Name = "lblKUBN_NM"
        Me.lblKUBN_NM.Text = "区分"
        Me.lblKUBN_NM.Top = 1.14!
        Me.lblKUBN_NM.Width = 0.9!
        '
        'txtKUBN_NM
        '
        Me.txtKUBN_NM.DataField = "KUBN_NM"
        Me.txtKUBN_NM.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKUBN_NM.Height = 0.22!
        Me.txtKUBN_NM.Left = 5.6!
        Me.txtKUBN_NM.Name = "txtKUBN_NM"
        Me.txtKUBN_NM.Top = 1.14!
        Me.txtKUBN_NM.Width = 1.87!
        '
        'lblTENPO_NM
        '
        Me.lblTENPO_NM.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTENPO_NM.Height = 0.22!
        Me.lblTENPO_NM.Left = 4.7!
        Me.lblTENPO_NM.Name = "lblTENPO_NM"
        Me.lblTENPO_NM.Text = "店舗"
        Me.lblTENPO_NM.Top = 1.36!
        Me.lblTENPO_NM.Width = 0.9!
        '
        'txtTENPO_NM
        '
        Me.txtTENPO_NM.DataField = "TENPO_NM"
        Me.txtTENPO_NM.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTENPO_NM.Height = 0.22!
        Me.txtTENPO_NM.Left = 5.6!
        Me.txtTENPO_NM.Name = "txtTENPO_NM"
        Me.txtTENPO_NM.Top = 1.36!
        Me.txtTENPO_NM.Width = 1.87!
        '
        'lblTANTO_NM
        '
        Me.lblTANTO_NM.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTANTO_NM.Height = 0.22!
        Me.lblTANTO_NM.Left = 4.7!
        Me.lblTANTO_NM.Name = "lblTANTO_NM"
        Me.lblTANTO_NM.Text = "担当者"
        Me.lblTANTO_NM.Top = 1.58!
        Me.lblTANTO_NM.Width = 0.9!
        '
        'txtTANTO_NM
        '
        Me.txtTANTO_NM.DataField = "TANTO_NM"
        Me.txtTANTO_NM.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTANTO_NM.Height = 0.22!
        Me.txtTANTO_NM.Left = 5.6!
        Me.txtTANTO_NM.Name = "txtTANTO_NM"
        Me.txtTANTO_NM.Top = 1.58!
        Me.txtTANTO_NM.Width = 1.87!
        '
        'lbl会社名
        '
        Me.lbl会社名.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl会社名.Height = 0.25!
        Me.lbl会社名.Left = 4.7!
        Me.lbl会社名.Name = "lbl会社名"
        Me.lbl会社名.Text = ""
        Me.lbl会社名.Top = 1.9!
        Me.lbl会社名.Width = 2.77!
        '
        'lbl会社住所1
        '
        Me.lbl会社住所1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl会社住所1.Height = 0.2!
        Me.lbl会社住所1.Left = 4.7!
        Me.lbl会社住所1.Name = "lbl会社住所1"
        Me.lbl会社住所1.Text = ""
        Me.lbl会社住所1.Top = 2.15!
        Me.lbl会社住所1.Width = 2.77!
        '
        'lbl会社住所2
        '
        Me.lbl会社住所2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl会社住所2.Height = 0.2!
        Me.lbl会社住所2.Left = 4.7!
        Me.lbl会社住所2.Name = "lbl会社住所2"
        Me.lbl会社住所2.Text = ""
        Me.lbl会社住所2.Top = 2.35!
        Me.lbl会社住所2.Width = 2.77!
        '
        'lbl会社TEL
        '
        Me.lbl会社TEL.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl会社TEL.Height = 0.2!
        Me.lbl会社TEL.Left = 4.7!
        Me.lbl会社TEL.Name = "lbl会社TEL"
        Me.lbl会社TEL.Text = ""
        Me.lbl会社TEL.Top = 2.55!
        Me.lbl会社TEL.Width = 2.77!
        '
        'lblHRNUM
        '
        Me.lblHRNUM.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Center
        Me.lblHRNUM.Border = True
        Me.lblHRNUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHRNUM.Height = 0.25!
        Me.lblHRNUM.Left = 0.0!
        Me.lblHRNUM.Name = "lblHRNUM"
        Me.lblHRNUM.Text = "No"
        Me.lblHRNUM.Top = 2.85!
        Me.lblHRNUM.Width = 0.4!
        '
        'txtRNUM
        '
        Me.txtRNUM.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Right
        Me.txtRNUM.Border = True
        Me.txtRNUM.DataField = "RNUM"
        Me.txtRNUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRNUM.Height = 0.25!
        Me.txtRNUM.Left = 0.0!
        Me.txtRNUM.Name = "txtRNUM"
        Me.txtRNUM.Top = 0.0!
        Me.txtRNUM.Width = 0.4!
        '
        'lblHJAN
        '
        Me.lblHJAN.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Center
        Me.lblHJAN.Border = True
        Me.lblHJAN.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHJAN.Height = 0.25!
        Me.lblHJAN.Left = 0.4!
        Me.lblHJAN.Name = "lblHJAN"
        Me.lblHJAN.Text = "JANコード"
        Me.lblHJAN.Top = 2.85!
        Me.lblHJAN.Width = 1.5!
        '
        'txtJAN
        '
        Me.txtJAN.Border = True
        Me.txtJAN.DataField = "JAN"
        Me.txtJAN.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJAN.Height = 0.25!
        Me.txtJAN.Left = 0.4!
        Me.txtJAN.Name = "txtJAN"
        Me.txtJAN.Top = 0.0!
        Me.txtJAN.Width = 1.5!
        '
        'lblHJAN_NM
        '
        Me.lblHJAN_NM.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Center
        Me.lblHJAN_NM.Border = True
        Me.lblHJAN_NM.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHJAN_NM.Height = 0.25!
        Me.lblHJAN_NM.Left = 1.9!
        Me.lblHJAN_NM.Name = "lblHJAN_NM"
        Me.lblHJAN_NM.Text = "品名"
        Me.lblHJAN_NM.Top = 2.85!
        Me.lblHJAN_NM.Width = 2.8!
        '
        'txtJAN_NM
        '
        Me.txtJAN_NM.Border = True
        Me.txtJAN_NM.DataField = "JAN_NM"
        Me.txtJAN_NM.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJAN_NM.Height = 0.25!
        Me.txtJAN_NM.Left = 1.9!
        Me.txtJAN_NM.Name = "txtJAN_NM"
        Me.txtJAN_NM.Top = 0.0!
        Me.txtJAN_NM.Width = 2.8!
        '
        'lblHKOSU
        '
        Me.lblHKOSU.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Center
        Me.lblHKOSU.Border = True
        Me.lblHKOSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHKOSU.Height = 0.25!
        Me.lblHKOSU.Left = 4.7!
        Me.lblHKOSU.Name = "lblHKOSU"
        Me.lblHKOSU.Text = "数量"
        Me.lblHKOSU.Top = 2.85!
        Me.lblHKOSU.Width = 0.8!
        '
        'txtKOSU
        '
        Me.txtKOSU.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Right
        Me.txtKOSU.Border = True
        Me.txtKOSU.DataField = "KOSU"
        Me.txtKOSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKOSU.Height = 0.25!
        Me.txtKOSU.Left = 4.7!
        Me.txtKOSU.Name = "txtKOSU"
        Me.txtKOSU.OutputFormat = "#,##0"
        Me.txtKOSU.Top = 0.0!
        Me.txtKOSU.Width = 0.8!
        '
        'lblHURKIN_N
        '
        Me.lblHURKIN_N.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Center
        Me.lblHURKIN_N.Border = True
        Me.lblHURKIN_N.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHURKIN_N.Height = 0.25!
        Me.lblHURKIN_N.Left = 5.5!
        Me.lblHURKIN_N.Name = "lblHURKIN_N"
        Me.lblHURKIN_N.Text = "単価"
        Me.lblHURKIN_N.Top = 2.85!
        Me.lblHURKIN_N.Width = 0.9!
        '
        'txtURKIN_N
        '
        Me.txtURKIN_N.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Right
        Me.txtURKIN_N.Border = True
        Me.txtURKIN_N.DataField = "URKIN_N"
        Me.txtURKIN_N.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtURKIN_N.Height = 0.25!
        Me.txtURKIN_N.Left = 5.5!
        Me.txtURKIN_N.Name = "txtURKIN_N"
        Me.txtURKIN_N.OutputFormat = "#,##0"
        Me.txtURKIN_N.Top = 0.0!
        Me.txtURKIN_N.Width = 0.9!
        '
        'lblHURKEI_N
        '
        Me.lblHURKEI_N.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Center
        Me.lblHURKEI_N.Border = True
        Me.lblHURKEI_N.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHURKEI_N.Height = 0.25!
        Me.lblHURKEI_N.Left = 6.4!
        Me.lblHURKEI_N.Name = "lblHURKEI_N"
        Me.lblHURKEI_N.Text = "金額"
        Me.lblHURKEI_N.Top = 2.85!
        Me.lblHURKEI_N.Width = 1.07!
        '
        'txtURKEI_N
        '
        Me.txtURKEI_N.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Right
        Me.txtURKEI_N.Border = True
        Me.txtURKEI_N.DataField = "URKEI_N"
        Me.txtURKEI_N.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtURKEI_N.Height = 0.25!
        Me.txtURKEI_N.Left = 6.4!
        Me.txtURKEI_N.Name = "txtURKEI_N"
        Me.txtURKEI_N.OutputFormat = "#,##0"
        Me.txtURKEI_N.Top = 0.0!
        Me.txtURKEI_N.Width = 1.07!
        '
        'lblTKOSU
        '
        Me.lblTKOSU.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Center
        Me.lblTKOSU.Border = True
        Me.lblTKOSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTKOSU.Height = 0.25!
        Me.lblTKOSU.Left = 4.7!
        Me.lblTKOSU.Name = "lblTKOSU"
        Me.lblTKOSU.Text = "合計数量"
        Me.lblTKOSU.Top = 0.1!
        Me.lblTKOSU.Width = 1.0!
        '
        'txtTKOSU
        '
        Me.txtTKOSU.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Right
        Me.txtTKOSU.Border = True
        Me.txtTKOSU.DataField = "TKOSU"
        Me.txtTKOSU.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTKOSU.Height = 0.25!
        Me.txtTKOSU.Left = 5.7!
        Me.txtTKOSU.Name = "txtTKOSU"
        Me.txtTKOSU.OutputFormat = "#,##0"
        Me.txtTKOSU.Top = 0.1!
        Me.txtTKOSU.Width = 1.77!
        '
        'lblTURIAGE
        '
        Me.lblTURIAGE.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Center
        Me.lblTURIAGE.Border = True
        Me.lblTURIAGE.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTURIAGE.Height = 0.25!
        Me.lblTURIAGE.Left = 4.7!
        Me.lblTURIAGE.Name = "lblTURIAGE"
        Me.lblTURIAGE.Text = "売上金額"
        Me.lblTURIAGE.Top = 0.35!
        Me.lblTURIAGE.Width = 1.0!
        '
        'txtTURIAGE
        '
        Me.txtTURIAGE.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Right
        Me.txtTURIAGE.Border = True
        Me.txtTURIAGE.DataField = "TURIAGE"
        Me.txtTURIAGE.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTURIAGE.Height = 0.25!
        Me.txtTURIAGE.Left = 5.7!
        Me.txtTURIAGE.Name = "txtTURIAGE"
        Me.txtTURIAGE.OutputFormat = "#,##0"
        Me.txtTURIAGE.Top = 0.35!
        Me.txtTURIAGE.Width = 1.77!
        '
        'lblS_NEBK
        '
        Me.lblS_NEBK.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Center
        Me.lblS_NEBK.Border = True
        Me.lblS_NEBK.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblS_NEBK.Height = 0.25!
        Me.lblS_NEBK.Left = 4.7!
        Me.lblS_NEBK.Name = "lblS_NEBK"
        Me.lblS_NEBK.Text = "値引"
        Me.lblS_NEBK.Top = 0.6!
        Me.lblS_NEBK.Width = 1.0!
        '
        'txtS_NEBK
        '
        Me.txtS_NEBK.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Right
        Me.txtS_NEBK.Border = True
        Me.txtS_NEBK.DataField = "S_NEBK"
        Me.txtS_NEBK.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtS_NEBK.Height = 0.25!
        Me.txtS_NEBK.Left = 5.7!
        Me.txtS_NEBK.Name = "txtS_NEBK"
        Me.txtS_NEBK.OutputFormat = "#,##0"
        Me.txtS_NEBK.Top = 0.6!
        Me.txtS_NEBK.Width = 1.77!
        '
        'lblTAX
        '
        Me.lblTAX.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Center
        Me.lblTAX.Border = True
        Me.lblTAX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTAX.Height = 0.25!
        Me.lblTAX.Left = 4.7!
        Me.lblTAX.Name = "lblTAX"
        Me.lblTAX.Text = "消費税"
        Me.lblTAX.Top = 0.85!
        Me.lblTAX.Width = 1.0!
        '
        'txtTAX
        '
        Me.txtTAX.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Right
        Me.txtTAX.Border = True
        Me.txtTAX.DataField = "TAX"
        Me.txtTAX.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTAX.Height = 0.25!
        Me.txtTAX.Left = 5.7!
        Me.txtTAX.Name = "txtTAX"
        Me.txtTAX.OutputFormat = "#,##0"
        Me.txtTAX.Top = 0.85!
        Me.txtTAX.Width = 1.77!
        '
        'lblUTIZEI
        '
        Me.lblUTIZEI.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Center
        Me.lblUTIZEI.Border = True
        Me.lblUTIZEI.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUTIZEI.Height = 0.25!
        Me.lblUTIZEI.Left = 4.7!
        Me.lblUTIZEI.Name = "lblUTIZEI"
        Me.lblUTIZEI.Text = "内税"
        Me.lblUTIZEI.Top = 1.1!
        Me.lblUTIZEI.Width = 1.0!
        '
        'txtUTIZEI
        '
        Me.txtUTIZEI.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Right
        Me.txtUTIZEI.Border = True
        Me.txtUTIZEI.DataField = "UTIZEI"
        Me.txtUTIZEI.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUTIZEI.Height = 0.25!
        Me.txtUTIZEI.Left = 5.7!
        Me.txtUTIZEI.Name = "txtUTIZEI"
        Me.txtUTIZEI.OutputFormat = "#,##0"
        Me.txtUTIZEI.Top = 1.1!
        Me.txtUTIZEI.Width = 1.77!
        '
        'lblMEMO1
        '
        Me.lblMEMO1.Alignment = GrapeCity.ActiveReports.SectionReportModel.TextAlignment.Center
        Me.lblMEMO1.Border = True
        Me.lblMEMO1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMEMO1.Height = 0.25!
        Me.lblMEMO1.Left = 0.0!
        Me.lblMEMO1.Name = "lblMEMO1"
        Me.lblMEMO1.Text = "備考"
        Me.lblMEMO1.Top = 0.1!
        Me.lblMEMO1.Width = 0.6!
        '
        'txtMEMO1
        '
        Me.txtMEMO1.Border = True
        Me.txtMEMO1.DataField = "MEMO1"
        Me.txtMEMO1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMEMO1.Height = 0.25!
        Me.txtMEMO1.Left = 0.6!
        Me.txtMEMO1.Name = "txtMEMO1"
        Me.txtMEMO1.Top = 0.1!
        Me.txtMEMO1.Width = 3.8!
        '
        'lblTAXLINES
        '
        Me.lblTAXLINES.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTAXLINES.Height = 0.8!
        Me.lblTAXLINES.Left = 0.0!
        Me.lblTAXLINES.Name = "lblTAXLINES"
        Me.lblTAXLINES.Text = ""
        Me.lblTAXLINES.Top = 0.45!
        Me.lblTAXLINES.Width = 4.4!
        '
        'rptNorretra
        '
        Me.PageSettings.MarginLeft = 0.4!
        Me.PageSettings.MarginTop = 0.4!
        Me.PageSettings.MarginBottom = 0.4!
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.GroupHeader4)
        Me.Sections.Add(Me.GroupHeader5)
        Me.Sections.Add(Me.GroupHeader6)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter6)
        Me.Sections.Add(Me.GroupFooter5)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
    End Sub

    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupHeader4 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupHeader5 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupHeader6 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupFooter6 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupFooter5 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupFooter4 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtTITLE As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lineTITLE As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblZIP As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtKMF_ZIPCD As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKMF_ADDR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtKMF_NM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl敬称 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lineKMF_NM As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lblKMF_TEL As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtKMF_TEL As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblDDATE As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDDATE As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblDENP As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtDENP As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblKUBN_NM As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtKUBN_NM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblTENPO_NM As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtTENPO_NM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblTANTO_NM As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtTANTO_NM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lbl会社名 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl会社住所1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl会社住所2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lbl会社TEL As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblHRNUM As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtRNUM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHJAN As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtJAN As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHJAN_NM As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtJAN_NM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHKOSU As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtKOSU As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHURKIN_N As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtURKIN_N As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblHURKEI_N As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtURKEI_N As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblTKOSU As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtTKOSU As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblTURIAGE As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtTURIAGE As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblS_NEBK As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtS_NEBK As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblTAX As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtTAX As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblUTIZEI As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtUTIZEI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblMEMO1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtMEMO1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblTAXLINES As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
