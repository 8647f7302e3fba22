' Runs a print screen for sales slips, where the user enters From/To ranges and the slips are
' previewed, quick-printed or saved as PDF with ActiveReports. Load reads the XML settings, starts
' the shared gobjCommDB and fills gudt項目Data. Shown then opens the database, wires the
' master-table objects to that one connection and loads company, store-lock and honorific
' settings. The F1–F12 keys and buttons, focus, validation and double-click handlers all work on
' that state, and the three output buttons share CreateReport. FormClosed writes the operator
' settings back and ends the common layer.
Option Explicit On

Imports GrapeCity.ActiveReports

Partial Public Class H0509YS
    Inherits System.Windows.Forms.Form

    '起動パラメータ
    Private mstrPGMID As String = "H0509YS"

    ''' <summary>
    ''' Upper bound source for gudt項目Data; gudt項目Data below is sized to half of it because each
    ''' From/To pair of text boxes shares one entry.
    ''' </summary>
    Private mintMax_項目 As Integer = C_サイズ名称T
    ''' <summary>
    ''' Indexed by (Tag + 1) \ 2, so tags 1 and 2 both read entry 1 and tags 3 and 4 read entry 2;
    ''' the mstrMemo1 of that entry is the help text shown in lblMessage.
    ''' </summary>
    Public gudt項目Data(mintMax_項目 / 2) As 項目

    ''' <summary>
    ''' One shared common-DB object; its mcnnMate connection and itself are handed to every master
    ''' object and to the report, so all of them use a single connection.
    ''' </summary>
    Public gobjCommDB As New clsCommDB.mclsCommDB
    Public gobj日付管理 As New cls共通.mCls日付管理

    '日付パターンで 「複写　From To」対応
    '日付パターンで前後コントローを調べる

    '処理店舗のロック
    '敬称
    Public gint敬称 As Integer = 0

    ''' <summary>
    ''' Holds the text after "/debug=" on the command line, or "" when that argument is absent.
    ''' </summary>
    Public gstrDebug As String = ""

    ''' <summary>
    ''' Height is set after InitializeComponent, so it replaces whatever height the designer gave
    ''' the form.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。


        '受領票追加
        Me.Height = 768

    End Sub

    Private Sub frmTemplate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strXmlFile As String
        Dim strMsgText As String

        ' The XML settings file must load before anything else; on failure the process ends before
        ' the database is touched.
        strXmlFile = System.Windows.Forms.Application.StartupPath & "\INI\H0509YS_売上伝票印刷.xml"
        strMsgText = "設定ファイル " & strXmlFile & " の取得エラー"

        'モジュール(共通)
        If MyLib.Tool.GetXmlFile(Of XmlData)(strXmlFile, gudtMyIni, "Shift_JIS") <> 0 Then
            ' End stops the whole process at once, so FormClosed and its psb共通終了 call do not run
            ' on this path.
            strMsgText = strMsgText & vbCrLf & "  プログラムの起動を中止します。"
            MessageBox.Show(strMsgText, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End
        End If

        'DLLのDataBase接続
        gobjCommDB.mstrPATH = Application.StartupPath
        ' The program ID given to the common layer comes from the assembly's ProductName, not from
        ' mstrPGMID.
        gobjCommDB.mstrPGMID = Me.ProductName

        ' pfc共通開始 has to succeed before Xml初期設定 is read below; if it fails the process ends the
        ' same way as for a missing settings file.
        If gobjCommDB.pfc共通開始(Nothing) = False Then
            strMsgText = "プログラム開始できませんでした。強制終了いたします。"
            MessageBox.Show(strMsgText, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End
        End If

        ' Parsed here so the value is set before any later handler can read it.
        gstrDebug = ParseCommandLineArgs("/debug")

        'Xmlより端末データを取得
        With gobjCommDB
            ' CInt and CLng throw if a setting is blank or not numeric, so each terminal setting
            ' must hold a number.
            gintIni会社 = CInt(.Xml初期設定.Xml会社)
            gintIni店舗 = CInt(.Xml初期設定.Xml店舗)
            gintIni端末 = CInt(.Xml初期設定.Xml端末)
            glngIni担当者 = CLng(.Xml初期設定.Xml担当者)
            gintIni処理店舗 = CInt(.Xml初期設定.Xml処理店舗)
            gintIni週開始曜日 = CInt(.Xml初期設定.Xml週開始曜日)
            gintIni担当Level = CInt(.Xml初期設定.Xml担当Level)

        End With

        ' Must run before any help text is shown, because Shown and txt_GotFocus both index
        ' gudt項目Data by control Tag.
        Call subXml_to_項目Data()

        ' Header setup runs before layout is suspended; only the screen-item setup is wrapped in
        ' Suspend/ResumeLayout.
        Call subInit_HeadPanel()    ' ヘッダー部 初期設定

        Me.SuspendLayout()

        Call sub画面項目セット処理()                  ' 画面項目 初期設定

        ' Cleared on the last input box only, which is also the stop point for the Down-arrow
        ' handling in frmTemplate_KeyDown.
        Me.mtxtBoxLast.NnsNextFocus = False
        '↓↓　受領票追加
        Me.ResumeLayout()
        '↑↑　受領票追加

        Me.Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Database work is kept in Shown rather than Load so the form and its wait message are already
    ''' on screen while data loads.
    ''' </summary>
    Private Sub frmTemplate_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Dim intRCD As Integer
        Dim strMSG As String = ""

        Dim objSname As clsSNAME.mclsSNAME
        Dim objSYSTM As clsSYSTM.mclsSYSTM


        ' Refresh paints the wait text before the blocking database calls that follow.
        lblMessage.Text = " 初期情報の取得中・・・    しばらくお待ち下さい"
        Me.Refresh()

        'DBの状態をコネクト中にする処理 追加22/08/19
        If gobjCommDB.mcnnMate.State = ConnectionState.Closed Then
            ' Opened only when the connection is still closed, so a connection already opened by
            ' pfc共通開始 is reused.
            If gobjCommDB.pfcDBOpen() = False Then
                strMSG = "データベースに接続できませんでした。強制終了いたします。"
                MessageBox.Show(strMSG, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' Close raises FormClosed, which calls psb共通終了 and closes mcnnMate; Exit Sub keeps
                ' the rest of the setup from running on the unopened connection.
                Me.Close()
                Exit Sub
            End If
        End If

        ' The three master objects are created new on each Shown and given the same connection and
        ' common object as gobjCommDB.
        gobjTanto = New clsTANTO.mclsTANTO
        gobjTenpo = New clsTENPO.mclsTENPO
        gobjTaxmf = New clsTAXMF.mclsTAXMF

        'DBコネクション
        gobjTanto.mcnnMate = gobjCommDB.mcnnMate
        gobjTenpo.mcnnMate = gobjCommDB.mcnnMate
        gobjTaxmf.mcnnMate = gobjCommDB.mcnnMate

        'Commに、きまつをセット
        gobjTanto.mobjcommDB = gobjCommDB
        gobjTenpo.mobjcommDB = gobjCommDB
        gobjTaxmf.mobjcommDB = gobjCommDB

        'Systemデータ
        gobjCommDB.pfcGetSysdate()

        'システム情報のセット
        objSYSTM = New clsSYSTM.mclsSYSTM
        ' The system object gets the shared connection, is cleared, and then only mintKAISYA is
        ' set as the lookup key before fncシステム_get.
        objSYSTM.mcnnMate = gobjCommDB.mcnnMate
        objSYSTM.mobjcommDB = gobjCommDB
        objSYSTM.subシステム_Clear_All()

        objSYSTM.mudtSYSTM(0).mintKAISYA = gintIni会社

        '会社情報取得
        objSYSTM.fncシステム_get()

        ' Company fields are copied into gudtSystmInfo, which CreateReport later hands to the
        ' report.
        gudtSystmInfo.mstrNM = objSYSTM.mudtSYSTM(0).mstrNM
        gudtSystmInfo.mstrZIPCD = objSYSTM.mudtSYSTM(0).mstrZIPCD
        gudtSystmInfo.mstrADDR1 = objSYSTM.mudtSYSTM(0).mstrADDR1
        gudtSystmInfo.mstrADDR2 = objSYSTM.mudtSYSTM(0).mstrADDR2
        gudtSystmInfo.mstrTEL = objSYSTM.mudtSYSTM(0).mstrTEL
        gudtSystmInfo.mstrFAX = objSYSTM.mudtSYSTM(0).mstrFAX
        gudtSystmInfo.mintHAJIME = objSYSTM.mudtSYSTM(0).mintHAJIME
        gudtSystmInfo.mintSIME = objSYSTM.mudtSYSTM(0).mintSIME
        gudtSystmInfo.mintSIDENGYO = objSYSTM.mudtSYSTM(0).mintSIDENGYO

        '処理店舗のロック情報取得
        objSname = New clsSNAME.mclsSNAME
        ' One name object serves both lookups; the key fields of entry 0 are overwritten before
        ' each fncその他名_get call.
        objSname.mcnnMate = gobjCommDB.mcnnMate
        objSname.mobjcommDB = gobjCommDB
        With objSname.mudtSNAME(0)
            .mintKAISYA = gintIni会社
            .mintMAIN = 999     'その他名称
            .mlngSUB = 40       '40:処理店舗ロック
        End With
        ' Defaults to 0 and keeps that value whenever the key 999/40 row is not found.
        gintSyohnTenpoLock = 0
        If objSname.fncその他名_get() = True Then
            ' mdecVALUE1 is a decimal; CInt rounds it to an integer.
            gintSyohnTenpoLock = CInt(objSname.mudtSNAME(0).mdecVALUE1)
        End If

        '敬称情報取得
        With objSname.mudtSNAME(0)
            .mintKAISYA = gintIni会社
            .mintMAIN = 999     'その他名称
            .mlngSUB = 64       '64:敬称
        End With
        ' Same pattern with key 999/64; 0 stays when no row is found, and the value travels to the
        ' report as gint敬称.
        gint敬称 = 0
        If objSname.fncその他名_get() = True Then
            gint敬称 = CInt(objSname.mudtSNAME(0).mdecVALUE1)
        End If

        Call subCboデータ設定()   'Combo初期設定

        ' True marks the start-up initialization; F3 calls the same routine with False.
        Call sub画面初期化(True)                  ' 項目初期化処理

        ' Hides every function key, then shows F1, F3, F5, F6 and F7 only.
        Call ReShowFuncBtn("13567")

        ' The previous line computes the entry for the first box the same way txt_GotFocus does,
        ' e.g. Tag 1 gives (1 + 1) \ 2 = 1.
        Me.ActiveControl = mtxtBoxFirst

        '一行目へ
        intRCD = (CInt(mtxtBoxFirst.Tag) + 1) \ 2
        ' mtxtBoxFirst is made active at this point, so its help text has to be set here.
        lblMessage.Text = gudt項目Data(intRCD).mstrMemo1
        lblMessage.Refresh()

    End Sub

    ''' <summary>
    ''' Operator and level are written into Xml初期設定 before psb共通終了, so that call sees the values
    ''' from this session.
    ''' </summary>
    Private Sub frmTemplate_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        gobjCommDB.Xml初期設定.Xml担当者 = glngIni担当者.ToString
        gobjCommDB.Xml初期設定.Xml担当Level = Format(gintIni担当Level, "0")

        gobjCommDB.psb共通終了()
        gobjCommDB.mcnnMate.Close()

    End Sub

    ''' <summary>
    ''' Each F key runs its button handler only while that button is both visible and enabled, so
    ''' keys hidden by ReShowFuncBtn do nothing.
    ''' </summary>
    Private Sub frmTemplate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.F1
                If (Me.btnFunc01.Visible = True) And (Me.btnFunc01.Enabled = True) Then
                    Call btnFunc01_Click(sender, e)
                End If
            Case Keys.F2
                If (Me.btnFunc02.Visible = True) And (Me.btnFunc02.Enabled = True) Then
                    Call btnFunc02_Click(sender, e)
                End If
            Case Keys.F3
                If (Me.btnFunc03.Visible = True) And (Me.btnFunc03.Enabled = True) Then
                    Call btnFunc03_Click(sender, e)
                End If
            Case Keys.F4
                If (Me.btnFunc04.Visible = True) And (Me.btnFunc04.Enabled = True) Then
                    Call btnFunc04_Click(sender, e)
                End If
            Case Keys.F5
                If (Me.btnFunc05.Visible = True) And (Me.btnFunc05.Enabled = True) Then
                    Call btnFunc05_Click(sender, e)
                End If
            Case Keys.F6
                If (Me.btnFunc06.Visible = True) And (Me.btnFunc06.Enabled = True) Then
                    Call btnFunc06_Click(sender, e)
                End If
            Case Keys.F7
                If (Me.btnFunc07.Visible = True) And (Me.btnFunc07.Enabled = True) Then
                    Call btnFunc07_Click(sender, e)
                End If
            Case Keys.F8
                If (Me.btnFunc08.Visible = True) And (Me.btnFunc08.Enabled = True) Then
                    Call btnFunc08_Click(sender, e)
                End If
            Case Keys.F9
                If (Me.btnFunc09.Visible = True) And (Me.btnFunc09.Enabled = True) Then
                    Call btnFunc09_Click(sender, e)
                End If
            Case Keys.F10
                If (Me.btnFunc10.Visible = True) And (Me.btnFunc10.Enabled = True) Then
                    Call btnFunc10_Click(sender, e)
                End If
            Case Keys.F11
                If (Me.btnFunc11.Visible = True) And (Me.btnFunc11.Enabled = True) Then
                    Call btnFunc11_Click(sender, e)
                End If
            Case Keys.F12
                If (Me.btnFunc12.Visible = True) And (Me.btnFunc12.Enabled = True) Then
                    Call btnFunc12_Click(sender, e)
                End If

            Case Keys.ShiftKey
                'なにもしない

            Case Keys.Up
                '↑↑最初のコントロール
                If Me.ActiveControl.Equals(mtxtBoxFirst) = False Then
                    ' Moves backward over tab stops, including nested controls; skipping this on
                    ' mtxtBoxFirst keeps focus from wrapping to the end.
                    Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
                End If

            Case Keys.Down
                '↓↓
                If Me.ActiveControl.Equals(mtxtBoxLast) = False Then
                    ' Moves forward the same way and stops at mtxtBoxLast instead of wrapping to
                    ' the first box.
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If

        End Select

    End Sub

    Private Sub btnFunc01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFunc01.Click
        Me.Close()
    End Sub
    Private Sub btnFunc02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFunc02.Click
    End Sub
    ''' <summary>
    ''' Resets the inputs with the non-start-up flag and clears the progress bar and message left by
    ''' an earlier output.
    ''' </summary>
    Private Sub btnFunc03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFunc03.Click
        Call sub画面初期化(False)

        ProgressBar1.Value = 0

        lblMessage.Text = ""
        Me.Refresh()

    End Sub
    Private Sub btnFunc04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFunc04.Click
    End Sub
    Private Sub btnFunc05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFunc05.Click
        ' CreateReport returns Nothing when no slip type is ticked or no rows match; the cursor
        ' and progress reset below run in both cases.
        Dim rpt As SectionReport = CreateReport()
        If rpt IsNot Nothing Then

            ' The report must be run before its Document is given to the viewer.
            rpt.Run()

            ProgressBar1.Value = ProgressBar1.Maximum
            Me.Cursor = Cursors.Default

            frmView.Viewer1.Document = rpt.Document
            ' The dialog is modal, so the reset below happens only after the preview is closed.
            frmView.ShowDialog()
        End If

        Me.Cursor = Cursors.Default
        ProgressBar1.Value = 0
        lblMessage.Text = ""
        Me.Refresh()
    End Sub
    Private Sub btnFunc06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFunc06.Click
        Dim rpt As SectionReport = CreateReport()
        If rpt IsNot Nothing Then
            ' Goes to the printer without a preview; see PrintQuick for how the printer is chosen.
            PrintQuick(rpt)           'クイック印刷
        End If

        Me.Cursor = Cursors.Default

        ProgressBar1.Value = 0
        lblMessage.Text = ""
        Me.Refresh()
    End Sub
    Private Sub btnFunc07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFunc07.Click
        Dim rpt As SectionReport = CreateReport()
        If rpt IsNot Nothing Then

            ' Asks for the file name before running the report, so a cancelled dialog costs no
            ' report generation.
            Dim strFileName As String = GetPdfFileName()
            If strFileName <> "" Then
                lblMessage.Text = "ＰＤＦデータの編集中・・・"
                lblMessage.Refresh()

                rpt.Run()

                frmView.Viewer1.Document = rpt.Document
                ' The export uses the viewer form's exporter component but does not show that
                ' form.
                frmView.PdfExport1.Export(rpt.Document, strFileName)

                ProgressBar1.Value = ProgressBar1.Maximum
                lblMessage.Text = "ＰＤＦを作成しました"
            Else
                lblMessage.Text = ""
            End If
        Else
            lblMessage.Text = ""
        End If

        Me.Cursor = Cursors.Default

        ' The bar is set to Maximum on success and then reset to 0 here in every case.
        ProgressBar1.Value = 0
        Me.Refresh()
    End Sub
    Private Sub btnFunc08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFunc08.Click
    End Sub
    Private Sub btnFunc09_Click(sender As Object, e As EventArgs) Handles btnFunc09.Click
    End Sub
    Private Sub btnFunc10_Click(sender As Object, e As EventArgs) Handles btnFunc10.Click
    End Sub
    Private Sub btnFunc11_Click(sender As Object, e As EventArgs) Handles btnFunc11.Click
    End Sub
    Private Sub btnFunc12_Click(sender As Object, e As EventArgs) Handles btnFunc12.Click
    End Sub

    ''' <summary>
    ''' Makes two passes. The first pass walks all twelve keys "123456789ABC" with blnVisible False
    ''' and hides every button and its label. The second pass walks strVisible with True, so only
    ''' the listed keys are shown. Letters A–C (either case) stand for F10–F12, and any other
    ''' character is ignored.
    ''' </summary>
    Private Sub ReShowFuncBtn(ByVal strVisible As String)
        Dim i As Integer
        Dim blnVisible As Boolean
        Dim strFuncBtn As String

        blnVisible = False
        strFuncBtn = "123456789ABC"
        For i = 1 To 2
            For Each chrF As Char In strFuncBtn
                Select Case chrF
                    Case "1"c : Me.btnFunc01.Visible = blnVisible : Me.lblFunc01.Visible = blnVisible
                    Case "2"c : Me.btnFunc02.Visible = blnVisible : Me.lblFunc02.Visible = blnVisible
                    Case "3"c : Me.btnFunc03.Visible = blnVisible : Me.lblFunc03.Visible = blnVisible
                    Case "4"c : Me.btnFunc04.Visible = blnVisible : Me.lblFunc04.Visible = blnVisible
                    Case "5"c : Me.btnFunc05.Visible = blnVisible : Me.lblFunc05.Visible = blnVisible
                    Case "6"c : Me.btnFunc06.Visible = blnVisible : Me.lblFunc06.Visible = blnVisible
                    Case "7"c : Me.btnFunc07.Visible = blnVisible : Me.lblFunc07.Visible = blnVisible
                    Case "8"c : Me.btnFunc08.Visible = blnVisible : Me.lblFunc08.Visible = blnVisible
                    Case "9"c : Me.btnFunc09.Visible = blnVisible : Me.lblFunc09.Visible = blnVisible
                    Case "A"c, "a"c : Me.btnFunc10.Visible = blnVisible : Me.lblFunc10.Visible = blnVisible
                    Case "B"c, "b"c : Me.btnFunc11.Visible = blnVisible : Me.lblFunc11.Visible = blnVisible
                    Case "C"c, "c"c : Me.btnFunc12.Visible = blnVisible : Me.lblFunc12.Visible = blnVisible
                End Select
            Next chrF
            ' After the hide pass the loop switches to the caller's list and to visible for the
            ' second pass.
            strFuncBtn = strVisible
            blnVisible = True
        Next i
    End Sub

    ''' <summary>
    ''' Returns Nothing, and shows a message, when none of the three slip-type boxes is ticked.
    ''' Returns Nothing silently when no rows match. It sets the wait cursor itself and leaves it
    ''' set, so every caller restores the default cursor.
    ''' </summary>
    Private Function CreateReport() As SectionReport
        Dim dt As DataTable
        Dim dtSTax As DataTable

        Dim rpt As rptNorretra = Nothing

        If chk受領書.Checked = False _
            And chk納品書.Checked = False _
            And chk控え.Checked = False Then
            MessageBox.Show("印刷種別（納品書 又は 受領書）の指定がありません。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return Nothing
        End If

        Me.Cursor = Cursors.WaitCursor
        lblMessage.Text = "データの抽出中・・・"

        ProgressBar1.Value = 10
        Me.Refresh()

        ' The tax table is built first because GetData takes it as input, and the same table
        ' object is then handed to the report.
        dtSTax = CreateSTaxDataTable()
        dt = GetData(dtSTax)

        If dt.Rows.Count > 0 Then
            ' Progress stays at 10 when no rows match and reaches 50 only once a report is built.
            ProgressBar1.Value = 50
            rpt = New rptNorretra
            With rpt
                ' The report receives the shared DB object, company info, tax master and honorific
                ' flag loaded during Shown.
                .gobjCommDB = gobjCommDB
                .gudtSystmInfo = gudtSystmInfo
                .gobjTaxmf = gobjTaxmf
                .gint敬称 = gint敬称
            End With
            rpt.STaxDt = dtSTax
            rpt.DataSource = dt
        End If
        Return rpt
    End Function
    ''' <summary>
    ''' Fills in the common layer's save-dialog settings and runs pfcCSV_Write_Main. On status 0 it
    ''' returns the chosen path and shows message 29. On status 1, 2 or anything else it shows
    ''' message 21, 22 or 20 and returns "".
    ''' </summary>
    Private Function GetPdfFileName() As String
        Dim strFileName As String
        Dim intRcd As Integer

        gobjCommDB.mstrCSV_Write_Title = lblTitle.Text & "ＰＤＦ書出し"
        gobjCommDB.mstrCSV_Write_Path = gobjCommDB.Xml初期設定.XmlPDF_PATH
        ' Default name removes only half-width spaces from the title, e.g. title "売上 伝票" gives
        ' "売上伝票_" followed by the ProductName and ".PDF".
        gobjCommDB.mstrCSV_Write_Name = Replace(lblTitle.Text, " ", "") _
                                            & "_" & Me.ProductName & ".PDF"
        gobjCommDB.mstrCSV_Write_Filter = "PDFファイル(*.pdf)|*.PDF"
        gobjCommDB.mstrCSV_Write_Filter_Chk = ".PDF"
        gobjCommDB.pfcCSV_Write_Main()

        strFileName = gobjCommDB.mstrCSV_Write_File_Name
        intRcd = gobjCommDB.mintCSV_Write_Status
        If intRcd = 0 Then
            With gobjCommDB
                If .FncGET_MSG(29, 29) = True Then
                    lblMessage.Text = .mstrMsg_1
                End If
            End With

            Return strFileName
        Else
            If intRcd = 1 Then
                With gobjCommDB
                    If .FncGET_MSG(21, 21) = True Then
                        lblMessage.Text = .mstrMsg_1
                    End If
                End With
            ElseIf intRcd = 2 Then
                With gobjCommDB
                    If .FncGET_MSG(22, 22) = True Then
                        lblMessage.Text = .mstrMsg_1
                    End If
                End With
            Else
                With gobjCommDB
                    If .FncGET_MSG(20, 20) = True Then
                        lblMessage.Text = .mstrMsg_1
                    End If
                End With
            End If
            Return ""
        End If
    End Function
    ''' <summary>
    ''' A blank or "NON" printer setting prints with the True, True flags. Otherwise the setting is
    ''' compared exactly with each installed printer name. A match prints to that printer with
    ''' False, False, and no match falls back to the True, True call.
    ''' </summary>
    Private Sub PrintQuick(ByVal rpt As SectionReport)
        Dim blnPrint As Boolean

        blnPrint = False
        Dim strPrint As String = Trim(gobjCommDB.Xml初期設定.Xmlプリンター)
        If strPrint = "" Or strPrint = "NON" Then
            ' Run(False) runs the report synchronously, so the document is complete before it is
            ' printed.
            rpt.Run(False)
            GrapeCity.ActiveReports.PrintExtension.Print(rpt.Document, True, True, False)
        Else
            For Each strPrinter As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
                If strPrinter = strPrint Then
                    ' The printer name is set before Run so the document is laid out for that
                    ' printer.
                    rpt.Document.Printer.PrinterName = strPrint
                    rpt.Run(False)
                    GrapeCity.ActiveReports.PrintExtension.Print(rpt.Document, False, False, False)
                    blnPrint = True
                    Exit For
                End If
            Next
            If blnPrint = False Then
                rpt.Run(False)
                GrapeCity.ActiveReports.PrintExtension.Print(rpt.Document, True, True, False)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Matches "name=" case-insensitively but cuts the value from the original argument, so
    ''' "/DEBUG=On" returns "On". When several arguments match the last one wins, and "" is returned
    ''' when none match.
    ''' </summary>
    Private Function ParseCommandLineArgs(ByVal strParameta As String) As String
        Dim strParam As String = strParameta & "="
        Dim strArgument As String = ""
        For Each strArg As String In My.Application.CommandLineArgs
            Dim strLow As String = strArg.ToLower
            If strLow.StartsWith(strParam) Then
                'デバッグモードフラグ
                strArgument = strArg.Remove(0, strParam.Length)
            End If
        Next strArg
        Return strArgument
    End Function

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Refreshes the clock label on every tick of the timer enabled at the end of Load.
        lblDateTime.Text = Now.ToString("yyyy年 MM月 dd日 HH:mm:ss")
    End Sub
    'Special Methods
    Private Sub txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            txt年月日From.GotFocus, _
            txt年月From.GotFocus, txt年月To.GotFocus, txt日付From.GotFocus, txt日付To.GotFocus, txt店舗From.GotFocus, txt店舗To.GotFocus, txt大分類From.GotFocus, txt大分類To.GotFocus, _
            txt分類From.GotFocus, txt分類To.GotFocus, txt部門From.GotFocus, txt部門To.GotFocus, txt商品From.GotFocus, txt商品To.GotFocus, _
            txt得意先From.GotFocus, txt得意先To.GotFocus, txt担当者From.GotFocus, txt担当者To.GotFocus, txtクラスFrom.GotFocus, txtクラスTo.GotFocus, _
            txt委託From.GotFocus, txt委託To.GotFocus, txtレポートFrom.GotFocus, txtレポートTo.GotFocus, txtレジFrom.GotFocus, txtレジTo.GotFocus, _
            txt品番From.GotFocus, txt品番to.GotFocus, _
            txtカラーFrom.GotFocus, txtカラーTo.GotFocus, txtサイズFrom.GotFocus, txtサイズTo.GotFocus, _
            txt季節From.GotFocus, txt季節To.GotFocus, _
            txt仕入先From.GotFocus, txt仕入先To.GotFocus, _
            txtメーカーFrom.GotFocus, txtメーカーTo.GotFocus

        Dim intRCD As Integer

        ' Each From/To box shows its pair's help text, e.g. Tag 3 or 4 gives (3 + 1) \ 2 = 2. Tag
        ' must hold a number or CInt throws.
        intRCD = (CInt(DirectCast(sender, Control).Tag) + 1) \ 2
        lblMessage.Text = gudt項目Data(intRCD).mstrMemo1
        lblMessage.Refresh()

    End Sub
    Private Sub txt_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            txt委託From.Validated, txt委託To.Validated, _
            txt担当者From.Validated, txt担当者To.Validated, _
            txt得意先From.Validated, txt得意先To.Validated, _
            txt商品From.Validated, txt商品To.Validated, _
            txt大分類From.Validated, txt大分類To.Validated, _
            txt分類From.Validated, txt分類To.Validated, _
            txt部門From.Validated, txt部門To.Validated, _
            txtレポートFrom.Validated, txtレポートTo.Validated, _
            txtレジFrom.Validated, txtレジTo.Validated, _
            txt店舗From.Validated, txt店舗To.Validated, _
            txtクラスFrom.Validated, txtクラスTo.Validated, _
            txt品番From.Validated, txt品番to.Validated, _
            txtカラーFrom.Validated, txtカラーTo.Validated, _
            txtサイズFrom.Validated, txtサイズTo.Validated, _
            txt季節From.Validated, txt季節To.Validated, _
            txt仕入先From.Validated, txt仕入先To.Validated, _
            txtメーカーFrom.Validated, txtメーカーTo.Validated

        ' Called with False here, while the Home key and double-click call it with True; -1 is
        ' passed in all three cases.
        Call SelectFromMasterGet(sender, False, -1)

    End Sub
    Private Sub txtBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
            txt店舗To.KeyDown, txt大分類To.KeyDown, txt分類To.KeyDown, txt部門To.KeyDown, _
            txt店舗From.KeyDown, txt大分類From.KeyDown, txt分類From.KeyDown, txt部門From.KeyDown, _
            txt商品To.KeyDown, txt得意先To.KeyDown, _
            txt商品From.KeyDown, txt得意先From.KeyDown, _
            txt担当者To.KeyDown, txtクラスTo.KeyDown, txt委託To.KeyDown, _
            txt担当者From.KeyDown, txtクラスFrom.KeyDown, txt委託From.KeyDown, _
            txtレポートTo.KeyDown, txtレジTo.KeyDown, txt品番to.KeyDown, _
            txtレポートFrom.KeyDown, txtレジFrom.KeyDown, txt品番From.KeyDown, _
            txtカラーTo.KeyDown, txtサイズTo.KeyDown, _
            txtカラーFrom.KeyDown, txtサイズFrom.KeyDown, _
            txt季節To.KeyDown, txt仕入先To.KeyDown, _
            txt季節From.KeyDown, txt仕入先From.KeyDown, _
            txtメーカーTo.KeyDown, _
            txtメーカーFrom.KeyDown

        ' The sender must be a TextBox or DirectCast throws.
        With DirectCast(sender, TextBox)
            If e.KeyCode = Keys.Enter Then
                '複写
                If 0 < Val(.Text) Then
                    ' Set only on Enter with a positive leading number (Val("12A") = 12, Val("") =
                    ' 0), and this handler never clears it.
                    mblnCopyFromTo = True
                End If
            End If
            If e.KeyCode = Keys.Home Then
                ' Home does the same as a double-click on the box.
                Call SelectFromMasterGet(sender, True, -1)   'Home KEY
            End If
        End With
    End Sub
    Private Sub txtBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            txt店舗To.DoubleClick, txt大分類To.DoubleClick, txt分類To.DoubleClick, txt部門To.DoubleClick, _
            txt店舗From.DoubleClick, txt大分類From.DoubleClick, txt分類From.DoubleClick, txt部門From.DoubleClick, _
            txt商品To.DoubleClick, txt得意先To.DoubleClick, _
            txt商品From.DoubleClick, txt得意先From.DoubleClick, _
            txt担当者To.DoubleClick, txtクラスTo.DoubleClick, txt委託To.DoubleClick, _
            txt担当者From.DoubleClick, txtクラスFrom.DoubleClick, txt委託From.DoubleClick, _
            txtレポートTo.DoubleClick, txtレジTo.DoubleClick, txt品番to.DoubleClick, _
            txtレポートFrom.DoubleClick, txtレジFrom.DoubleClick, txt品番From.DoubleClick, _
            txtカラーTo.DoubleClick, txtサイズTo.DoubleClick, _
            txtカラーFrom.DoubleClick, txtサイズFrom.DoubleClick, _
            txt季節To.DoubleClick, txt仕入先To.DoubleClick, _
            txt季節From.DoubleClick, txt仕入先From.DoubleClick, _
            txtメーカーTo.DoubleClick, _
            txtメーカーFrom.DoubleClick

        ' Same call as the Home key in txtBox_KeyDown, for the same set of From/To boxes.
        Call SelectFromMasterGet(sender, True, -1)

    End Sub

End Class
