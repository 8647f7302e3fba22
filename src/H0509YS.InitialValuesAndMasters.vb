' Lays out and pre-fills the selection fields of a form, and loads master lists from an Oracle
' connection into DataTables bound to pairs of From/To combo boxes. Each layout routine reads the
' item settings in gudt項目Data and, for its field, hides the input controls and turns the From-name
' label into a wide label at the configured position. sub画面初期化 puts the initial values from the
' same settings into the boxes and shows names through fncGetNM_MyTable, which searches the global
' master tables by code. subCboデータ設定 fills those tables through the SetMaster* methods, and each
' of them builds a SQL string for GetToDataTable to run. A combo that a layout routine has hidden
' makes subCboデータ設定 skip its master, so the table may stay Nothing, and name lookups against it
' then return an empty string.
Imports System.Windows.Forms
Imports MyLib
Imports NnsTextBox
Imports GrapeCity.ActiveReports.Document.Section
Imports clsTANTO  'NNST0005版（フォント）
Imports clsTENPO  'NNST0006版（フォント）
Imports clsTAXMF  'NNST0033版（フォント）
Imports System.ComponentModel
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Extensibility.Document

Partial Public Class H0509YS
    Inherits System.Windows.Forms.Form

#Region "設定"
    ''' <summary>
    ''' 各項目セット店舗
    ''' </summary>
    Private Sub Sub画面項目セット店舗_Sub()
        ' The layout changes only when mintFlag is 10 or 11. With any other flag the store
        ' controls keep their designer layout and visibility.
        With gudt項目Data(C_店舗)
            '1：指定有り 
            '3：納品伝票No有り 
            '10:納品先から抽出 
            '11：納品先から抽出　納品伝票No入力有り
            If .mintFlag = 10 Or .mintFlag = 11 Then
                '入力域を非表示にする
                '店舗は入力せず納品先後より抽出する為的な
                txt店舗From.Visible = False
                ' Hiding the From combo also makes subCboデータ設定 skip loading gdtbTenpo, because
                ' that method loads only the masters whose From combo is visible.
                cbo店舗From.Visible = False
                lbl店舗NmFrom.Visible = False
                lbl店舗NmTo.Visible = False

                ''画面項目に次の項目を配置する---------------------
                lbl店舗NmFrom.Top = .mintPosY
                ' The From-name label is first hidden with the others and then shown again here.
                ' It moves to the configured Y position, C_Left_A to the right of the configured
                ' X, and becomes a 438 x 50 top-left-aligned label.
                lbl店舗NmFrom.Left = .mintPosX + C_Left_A
                lbl店舗NmFrom.Width = 438
                lbl店舗NmFrom.Height = 50
                lbl店舗NmFrom.TextAlign = ContentAlignment.TopLeft
                lbl店舗NmFrom.Visible = True
            End If
        End With
    End Sub
    ''' <summary>
    ''' 各項目セット部門
    ''' </summary>
    Private Sub Sub画面項目セット部門_Sub()
        '項目設定
        With gudt項目Data(C_部門)
            '入力域を非表示にする
            txt部門From.Visible = False
            ' Unlike the store routine, this routine has no flag test, so each call hides the
            ' department inputs and repositions the label.
            cbo部門From.Visible = False
            lbl部門NmFrom.Visible = False
            lbl部門NmTo.Visible = False
            ''画面項目に次の項目を配置する---------------------
            lbl部門NmFrom.Top = .mintPosY
            lbl部門NmFrom.Left = .mintPosX + C_Left_A
            lbl部門NmFrom.Width = 438
            lbl部門NmFrom.Height = 50
            lbl部門NmFrom.TextAlign = ContentAlignment.TopLeft
            lbl部門NmFrom.Visible = True
            ' The department field also turns on txt部門Free as an editable box in the tab order,
            ' next to the relocated name label.
            txt部門Free.Visible = True
            txt部門Free.ReadOnly = False
            txt部門Free.TabStop = True
        End With
    End Sub
    ''' <summary>
    ''' 各項目セット仕入先
    ''' </summary>
    Private Sub Sub画面項目セット仕入先_Sub()
        '項目設定
        With gudt項目Data(C_仕入先)
            '入力域を非表示にする
            txt仕入先From.Visible = False
            ' Hiding cbo仕入先from stops subCboデータ設定 from querying the supplier master.
            cbo仕入先from.Visible = False
            lbl仕入先NmFrom.Visible = False
            lbl仕入先NmTo.Visible = False
            ''画面項目に次の項目を配置する---------------------
            lbl仕入先NmFrom.Top = .mintPosY
            lbl仕入先NmFrom.Left = .mintPosX + C_Left_A
            lbl仕入先NmFrom.Width = 438
            lbl仕入先NmFrom.Height = 50
            lbl仕入先NmFrom.TextAlign = ContentAlignment.TopLeft
            lbl仕入先NmFrom.Visible = True
        End With
    End Sub
    ''' <summary>
    ''' 各項目セットメーカー
    ''' </summary>
    Private Sub Sub画面項目セットメーカー_Sub()
        '項目設定
        With gudt項目Data(C_メーカー)
            '入力域を非表示にする
            txtメーカーFrom.Visible = False
            cboメーカーFrom.Visible = False
            lblメーカーNmFrom.Visible = False
            lblメーカーNmTo.Visible = False
            ''画面項目に次の項目を配置する---------------------
            lblメーカーNmFrom.Top = .mintPosY
            ' The same geometry is used as for the other fields: configured position plus
            ' C_Left_A, and a 438 x 50 label.
            lblメーカーNmFrom.Left = .mintPosX + C_Left_A
            lblメーカーNmFrom.Width = 438
            lblメーカーNmFrom.Height = 50
            lblメーカーNmFrom.TextAlign = ContentAlignment.TopLeft
            lblメーカーNmFrom.Visible = True
        End With
    End Sub

    ''' <summary>
    ''' The season field gets the same unconditional hide-and-relocate treatment as the department,
    ''' supplier and maker fields. Its hidden combo also stops the SNAME season list from loading.
    ''' </summary>
    Private Sub Sub画面項目セット季節_Sub()
        '項目設定
        With gudt項目Data(C_季節)
            '入力域を非表示にする
            txt季節From.Visible = False
            cbo季節From.Visible = False
            lbl季節NmFrom.Visible = False
            lbl季節NmTo.Visible = False

            ''画面項目に次の項目を配置する---------------------
            lbl季節NmFrom.Top = .mintPosY
            lbl季節NmFrom.Left = .mintPosX + C_Left_A
            lbl季節NmFrom.Width = 438
            lbl季節NmFrom.Height = 50
            lbl季節NmFrom.TextAlign = ContentAlignment.TopLeft
            lbl季節NmFrom.Visible = True
        End With
    End Sub
    ''' <summary>グループ内の項目の初期化をおこなう</summary>
    Public Sub sub画面初期化(Optional ByVal blnShown As Boolean = False)

        ' These are working values for the date defaults when the year-month item is not in flag-1
        ' mode.
        Dim datYearMounth As Date
        Dim intNum As Integer

        ' These checkbox defaults are reset on every call, including calls with blnShown True.
        chk納品書.Checked = True
        chk受領書.Checked = False
        chk控え.Checked = False

        '****************************************
        '店舗Ｆｒｏｍの初期値
        '****************************************
        If gudt項目Data(C_店舗).mintFlag > 0 Then

            ' A gintIni処理店舗 of 99999 takes the range from the store item settings. Any other value
            ' pins both From and To to that single store code.
            If gintIni処理店舗 = 99999 Then
                '((１)指定有り　(10)納品先から抽出)
                If gudt項目Data(C_店舗).mintFlag = 1 Or gudt項目Data(C_店舗).mintFlag = 10 Or gudt項目Data(C_店舗).mintFlag = 11 Then
                    ' Only flags 1, 10 and 11 fill the range. Names are looked up with CInt on the
                    ' box text, so the initial values must be numeric.
                    txt店舗From.Text = gudt項目Data(C_店舗).mlngInitFrom
                    txt店舗To.Text = gudt項目Data(C_店舗).mlngInitTo
                    lbl店舗NmFrom.Text = fncGetNM_MyTable(gdtbTenpo, CInt(txt店舗From.Text))
                    lbl店舗NmTo.Text = fncGetNM_MyTable(gdtbTenpo, CInt(txt店舗To.Text))
                End If
            Else
                txt店舗From.Text = gintIni処理店舗
                lbl店舗NmFrom.Text = fncGetNM_MyTable(gdtbTenpo, gintIni処理店舗)
                txt店舗To.Text = gintIni処理店舗
                lbl店舗NmTo.Text = fncGetNM_MyTable(gdtbTenpo, gintIni処理店舗)
            End If
        End If
        '----------------------------------------
        '請求年月ord請求締日ord売上年月日ｆｒｏｍの初期値
        '----------------------------------------
        'パラメータテーブルより　日付/年月ord請求締日ord売上年月日を設定
        If CInt(gudt項目Data(C_年月).mlngInitFrom) = 0 Then
            ' An initial From of 0 means the current month. Any other value is formatted as a
            ' number, so 202404 becomes "2024/04".
            txt年月From.Text = Now.ToString("yyyy/MM")
        Else
            txt年月From.Text = Format(CInt(gudt項目Data(C_年月).mlngInitFrom), "0000/00")
        End If
        '----------------------------------------
        '請求年月ord請求締日ord売上年月日Toの初期値
        '----------------------------------------
        If CInt(gudt項目Data(C_年月).mlngInitTo) = 999999 Then
            '最終／９９９９９９を最終処理月より設定
            txt年月To.Text = Now.ToString("yyyy/MM")
        Else
            txt年月To.Text = Format(CInt(gudt項目Data(C_年月).mlngInitTo), "0000/00")
        End If
        '日付管理クラスに会社情報をセットする
        gobj日付管理.mint週開始 = gintIni週開始曜日    '週開始曜日
        gobj日付管理.mint期首 = gudtSystmInfo.mintHAJIME    '会計期首
        gobj日付管理.mint締日 = gudtSystmInfo.mintSIME    '日付月度締日
        ' In flag-1 mode the From month is converted first. Then To is overwritten with From when
        ' mintToTxtFlag is 0, and only after that is the To month converted.
        If gudt項目Data(C_年月).mintFlag = 1 Then
            Call subSYyyyMm_To_SDate()
            If gudt項目Data(C_年月).mintToTxtFlag = 0 Then txt年月To.Text = txt年月From.Text
            Call subEYyyyMm_To_EDate()
        Else
            '売上日付管理クラスに売上日付ord年月日売上処理第１からの会社情報をセットする
            intNum = CInt(gudt項目Data(C_日付).mlngInitFrom)
            ' A setting of 1 to 7 gives the first day of the month that lies setting minus one
            ' months back. For example, 3 on 2024/05/20 gives AddMonths(-2) = 2024/03/20, then
            ' "2024/03/01". A setting of 0, a negative value or anything above 7 gives today.
            If intNum > 0 And intNum <= 7 Then
                '月末を指定した場合
                datYearMounth = Today.AddMonths((intNum - 1) * -1)
                txt日付From.Text = (New DateTime(datYearMounth.Year, datYearMounth.Month, 1)).ToString("yyyy/MM/dd")
            Else
                '本日を売上日付開始とする。
                txt日付From.Text = Today.ToString("yyyy/MM/dd")
            End If

            intNum = CInt(gudt項目Data(C_日付).mlngInitTo)
            '----------------------------------------------
            '売上年月日ord最終入力売上日付を売上年月日Toにセット
            '----------------------------------------------
            ' 99999999 stands for the latest date, today; any other value is the date itself.
            If intNum = 99999999 Then
                txt日付To.Text = Today.ToString("yyyy/MM/dd")
            Else
                ' A stored date such as 20240331 is formatted to "2024/03/31".
                txt日付To.Text = Format(intNum, "0000/00/00")
            End If

        End If

        'フリー入力
        If blnShown = True Then Exit Sub

        '大分類
        txt大分類From.Text = gudt項目Data(C_大分).mlngInitFrom
        ' This is reached only when blnShown is False. A call with True resets just the
        ' checkboxes, the store range and the dates, and leaves these ranges, the name labels and
        ' the focus alone.
        txt大分類To.Text = gudt項目Data(C_大分).mlngInitTo
        '分類
        txt分類From.Text = gudt項目Data(C_分類).mlngInitFrom
        txt分類To.Text = gudt項目Data(C_分類).mlngInitTo

        '部門
        txt部門From.Text = gudt項目Data(C_部門).mlngInitFrom
        txt部門To.Text = gudt項目Data(C_部門).mlngInitTo

        '仕入先
        txt仕入先From.Text = gudt項目Data(C_仕入先).mlngInitFrom
        txt仕入先To.Text = gudt項目Data(C_仕入先).mlngInitTo

        'メーカー
        txtメーカーFrom.Text = gudt項目Data(C_メーカー).mlngInitFrom
        txtメーカーTo.Text = gudt項目Data(C_メーカー).mlngInitTo

        '商品
        txt商品From.Text = gudt項目Data(C_商品).mlngInitFrom
        txt商品To.Text = gudt項目Data(C_商品).mlngInitTo

        '得意先
        txt得意先From.Text = gudt項目Data(C_得意先).mlngInitFrom
        txt得意先To.Text = gudt項目Data(C_得意先).mlngInitTo

        '担当者
        txt担当者From.Text = gudt項目Data(C_担当者).mlngInitFrom
        txt担当者To.Text = gudt項目Data(C_担当者).mlngInitTo

        'クラス
        txtクラスFrom.Text = gudt項目Data(C_クラス).mlngInitFrom
        txtクラスTo.Text = gudt項目Data(C_クラス).mlngInitTo

        ' Numeric initial values are assigned to Text by implicit conversion. The commission,
        ' report and register fields get no name lookup below.
        txt委託From.Text = gudt項目Data(C_委託).mlngInitFrom
        txt委託To.Text = gudt項目Data(C_委託).mlngInitTo

        txtレポートFrom.Text = gudt項目Data(C_レポート).mlngInitFrom
        txtレポートTo.Text = gudt項目Data(C_レポート).mlngInitTo

        txtレジFrom.Text = gudt項目Data(C_レジ).mlngInitFrom
        txtレジTo.Text = gudt項目Data(C_レジ).mlngInitTo

        '品番
        txt品番From.Text = gudt項目Data(C_品番).mstrInitFrom
        ' The item-number field takes string initial values (mstrInitFrom/To), unlike the numeric
        ' fields around it.
        txt品番to.Text = gudt項目Data(C_品番).mstrInitTo

        'カラー
        txtカラーFrom.Text = gudt項目Data(C_カラー).mlngInitFrom
        txtカラーTo.Text = gudt項目Data(C_カラー).mlngInitTo

        'サイズ
        txtサイズFrom.Text = gudt項目Data(C_サイズ).mlngInitFrom
        txtサイズTo.Text = gudt項目Data(C_サイズ).mlngInitTo
        '季節
        txt季節From.Text = gudt項目Data(C_季節).mlngInitFrom
        txt季節To.Text = gudt項目Data(C_季節).mlngInitTo
        '売上日付
        txt年月日From.Text = Format(CInt(gudt項目Data(C_年月日).mlngInitFrom), "0000/00/00")
        ' An initial value of 20240401 becomes "2024/04/01". The value passes through CInt, so it
        ' must fit in Integer.
        txt年月日To.Text = Format(CInt(gudt項目Data(C_年月日).mlngInitTo), "0000/00/00")
        '-------------------------------------------------
        'ＣＯＮＴＲＯＬのコードに対する名称をセットする
        '-------------------------------------------------
        '大分類
        If gudt項目Data(C_大分).mintFlag = 1 Then
            '指定があるもの
            '名称処理
            lbl大分類NmFrom.Text = fncGetNM_MyTable(gdtbDbnri, CInt(txt大分類From.Text))
            ' Name lookups run only for mintFlag 1. They parse the box text with CInt, so they
            ' assume a numeric value. A code that is absent from the master table yields an empty
            ' label.
            lbl大分類NmTo.Text = fncGetNM_MyTable(gdtbDbnri, CInt(txt大分類To.Text))
        End If
        '分類
        If gudt項目Data(C_分類).mintFlag = 1 Then
            '名称処理
            lbl分類NmFrom.Text = fncGetNM_MyTable(gdtbBunri, CInt(txt分類From.Text))
            lbl分類NmTo.Text = fncGetNM_MyTable(gdtbBunri, CInt(txt分類To.Text))
        End If
        '部門
        If gudt項目Data(C_部門).mintFlag = 1 Then
            '名称処理
            lbl部門NmFrom.Text = fncGetNM_MyTable(gdtbBumon, CInt(txt部門From.Text))
            lbl部門NmTo.Text = fncGetNM_MyTable(gdtbBumon, CInt(txt部門To.Text))
        End If
        '仕入先
        If gudt項目Data(C_仕入先).mintFlag = 1 Then
            '名称処理
            lbl仕入先NmFrom.Text = fncGetNM_MyTable(gdtbSiire, CInt(txt仕入先From.Text))
            lbl仕入先NmTo.Text = fncGetNM_MyTable(gdtbSiire, CInt(txt仕入先To.Text))
        End If
        'メーカー
        If gudt項目Data(C_メーカー).mintFlag = 1 Then
            '名称処理
            lblメーカーNmFrom.Text = fncGetNM_MyTable(gdtbMaker, CInt(txtメーカーFrom.Text))
            lblメーカーNmTo.Text = fncGetNM_MyTable(gdtbMaker, CInt(txtメーカーTo.Text))
        End If
        '得意先
        If gudt項目Data(C_得意先).mintFlag = 1 Then
            '名称処理
            lbl得意先NmFrom.Text = fncGetNM_MyTable(gdtbKmf, CLng(txt得意先From.Text))
            ' Customer, person-in-charge and class codes are parsed with CLng rather than CInt
            ' before the lookup.
            lbl得意先NmTo.Text = fncGetNM_MyTable(gdtbKmf, CLng(txt得意先To.Text))
        End If
        '担当者
        If gudt項目Data(C_担当者).mintFlag = 1 Then
            '名称処理
            lbl担当者NmFrom.Text = fncGetNM_MyTable(gdtbTanto, CLng(txt担当者From.Text))
            lbl担当者NmTo.Text = fncGetNM_MyTable(gdtbTanto, CLng(txt担当者To.Text))
        End If
        'クラス
        If gudt項目Data(C_クラス).mintFlag = 1 Then
            '名称処理
            lblクラスNmFrom.Text = fncGetNM_MyTable(gdtbClass, CLng(txtクラスFrom.Text))
            lblクラスNmTo.Text = fncGetNM_MyTable(gdtbClass, CLng(txtクラスTo.Text))
        End If
        '品番
        lbl品番NmFrom.Text = ""
        ' Item-number names are always cleared, with no lookup.
        lbl品番NmTo.Text = ""

        'カラー
        If gudt項目Data.Length > C_カラー名称 AndAlso gudt項目Data(C_カラー名称).mintFlag = 1 Then
            txtカラーFrom.Text = gudt項目Data(C_カラー名称).mstrInitFrom
            txtカラーTo.Text = gudt項目Data(C_カラー名称).mstrInitTo
        End If
        'サイズ
        If gudt項目Data.Length > C_サイズ名称 AndAlso gudt項目Data(C_サイズ名称).mintFlag = 1 Then
            txtサイズFrom.Text = gudt項目Data(C_サイズ名称).mstrInitFrom
            txtサイズTo.Text = gudt項目Data(C_サイズ名称).mstrInitTo
        End If


        '初期フォーカスの設定
        Me.ActiveControl = mtxtBoxFirst

    End Sub

#End Region

#Region "コンボボックス設定処理（ファンクション・サブルーチン）"
    ''' <summary>コンボボックス設定処理（ファンクション・サブルーチン）</summary>
    Private Sub subCboデータ設定()
        '------------------------------------------------------------
        '主処理
        '------------------------------------------------------------
        '
        'コンボボックスへのデータ設定
        '----------店舗----------
        If cbo店舗From.Visible = True Then
            ' Each master is queried only when its From combo is visible. A hidden combo leaves
            ' the global table untouched, possibly Nothing.
            Call SetMasterTable("TENPO", gdtbTenpo, cbo店舗From, cbo店舗To)
        End If
        '----------部門----------
        If cbo部門From.Visible = True Then
            Call SetMasterTable("BUMON", gdtbBumon, cbo部門From, cbo部門To)
        End If
        '----------仕入先----------
        If cbo仕入先from.Visible = True Then
            Call SetMasterTable("SIIRE", gdtbSiire, cbo仕入先from, cbo仕入先To)
        End If
        '----------メーカー----------
        If cboメーカーFrom.Visible = True Then
            Call SetMasterTable("MAKER", gdtbMaker, cboメーカーFrom, cboメーカーTo)
        End If
        '----------得意先----------
        If cbo得意先From.Visible = True Then
            Call SetMasterKmf(gdtbKmf, cbo得意先From, cbo得意先to)
        End If
        '----------担当者----------
        If cbo担当者From.Visible = True Then
            Call SetMasterTable("TANTO", gdtbTanto, cbo担当者From, cbo担当者To)
        End If
        '----------クラス----------
        If cboクラスFrom.Visible = True Then
            Call SetMasterTable("CLASS", gdtbClass, cboクラスFrom, cboクラスTo)
        End If

        'カラー
        If cboカラーFrom.Visible = True Then
            ' The SNAME MAIN key defaults to 8. A mintHome above 1300 replaces it with the last
            ' two digits, so 1312 gives 12. A mintHome of exactly 1300 keeps 8.
            Dim intMain_Kcl As Integer = 8

            If 1300 < gudt項目Data(C_カラー).mintHome Then
                intMain_Kcl = gudt項目Data(C_カラー).mintHome Mod 100
            End If
            Call SetMasterFromSNAME(intMain_Kcl, gdtbColor, cboカラーFrom, cboカラーTo)
        End If
        'サイズ
        If cboサイズFrom.Visible = True Then
            ' The size list defaults to MAIN 6, with the same mintHome rule.
            Dim intMain_Kcl As Integer = 6

            If 1300 < gudt項目Data(C_サイズ).mintHome Then
                intMain_Kcl = gudt項目Data(C_サイズ).mintHome Mod 100
            End If
            Call SetMasterFromSNAME(intMain_Kcl, gdtbSize, cboサイズFrom, cboサイズTo)
        End If
        '季節
        If cbo季節From.Visible = True Then
            ' The season list defaults to MAIN 3, with the same mintHome rule.
            Dim intMain_Kcl As Integer = 3

            If 1300 < gudt項目Data(C_季節).mintHome Then
                intMain_Kcl = gudt項目Data(C_季節).mintHome Mod 100
            End If
            Call SetMasterFromSNAME(intMain_Kcl, gdtbKisetu, cbo季節From, cbo季節To)
        End If
        '単位
        ' The unit list is always loaded into gdtbTani, with no combo bound to it.
        Call SetMasterFromSNAME(18, gdtbTani, Nothing, Nothing)
    End Sub
    ''' <summary>SNAMEマスタテーブルからコンボボックスへのデータ設定処理</summary>
    ''' <param name="strTable">[I ]テーブル名称</param>
    ''' <param name="dtbMaster">[ O]マスタテーブルクラス</param>
    ''' <param name="cbo1">[I/O]コンボボックス１</param>
    ''' <param name="cbo2">[I/O]コンボボックス２</param>
    Public Sub SetMasterTable(ByVal strTable As String, ByRef dtbMaster As System.Data.DataTable, ByRef cbo1 As System.Windows.Forms.ComboBox, ByRef cbo2 As System.Windows.Forms.ComboBox)
        ' On first use the table gets an Int64 CD primary key, which fncGetNM_MyTable's Rows.Find
        ' depends on. ByRef lets the caller's global variable receive the new table, and a table
        ' that already exists is reused.
        Dim sbtSQL As New System.Text.StringBuilder()

        Dim datacols(0) As DataColumn

        If dtbMaster Is Nothing Then
            dtbMaster = New DataTable()
            datacols(0) = dtbMaster.Columns.Add("CD", System.Type.GetType("System.Int64"))
            dtbMaster.PrimaryKey = datacols
            dtbMaster.Columns.Add("NM", System.Type.GetType("System.String"))
        End If
        ''名称SQL作成
        sbtSQL.Append(" select NVL(CD, 0) as CD, NVL(NM, ' ') as NM")
        ' The table name and company code are concatenated into the SQL. NVL turns a null CD into
        ' 0 and a null NM into a single space.
        sbtSQL.Append(" from " & strTable)
        sbtSQL.Append(" where KAISYA = " & gintIni会社)
        sbtSQL.Append(" order by CD")

        ' Combos are bound only when at least one row came back. Zero rows or a -1 failure leave
        ' the existing bindings as they were.
        If 0 < GetToDataTable(dtbMaster, sbtSQL.ToString) Then
            'データセット
            If Not cbo1 Is Nothing Then
                With cbo1
                    ' Both combos get the same DataTable; the second has a binding context of its
                    ' own, so picking a row in one box leaves the other box where it was.
                    .DataSource = dtbMaster
                    .DisplayMember = "NM"
                End With
            End If
            If Not cbo2 Is Nothing Then
                With cbo2
                    .BindingContext = New BindingContext()
                    .DataSource = dtbMaster
                    .DisplayMember = "NM"
                End With
            End If
        End If
    End Sub
    ''' <summary>SNAMEマスタテーブルからコンボボックスへのデータ設定処理</summary>
    ''' <param name="strTable">[I ]テーブル名称</param>
    ''' <param name="dtbMaster">[ O]マスタテーブルクラス</param>
    ''' <param name="cbo1">[I/O]コンボボックス</param>
    Public Sub SetMasterTable(ByVal strTable As String, ByRef dtbMaster As System.Data.DataTable, ByRef cbo1 As System.Windows.Forms.ComboBox)
        ' This overload binds a single combo by passing Nothing for the second.
        SetMasterTable(strTable, dtbMaster, cbo1, Nothing)
    End Sub
    ''' <summary>SNAMEマスタテーブルからコンボボックスへのデータ設定処理</summary>
    ''' <param name="strTable">[I ]テーブル名称</param>
    ''' <param name="dtbMaster">[ O]マスタテーブルクラス</param>
    Public Sub SetMasterTable(ByVal strTable As String, ByRef dtbMaster As System.Data.DataTable)
        ' This overload only fills the table, with no combo binding.
        SetMasterTable(strTable, dtbMaster, Nothing, Nothing)
    End Sub
    ''' <summary>SNAMEマスタテーブルからコンボボックスへのデータ設定処理</summary>
    ''' <param name="dtbMaster">[ O]マスタテーブルクラス</param>
    ''' <param name="cbo1">[I/O]コンボボックス１</param>
    ''' <param name="cbo2">[I/O]コンボボックス２</param>
    Public Sub SetMasterKmf(ByRef dtbMaster As System.Data.DataTable, ByRef cbo1 As System.Windows.Forms.ComboBox, ByRef cbo2 As System.Windows.Forms.ComboBox)
        ' This follows the same flow as SetMasterTable, but on KMF grouped by CD with MAX of the
        ' name, so each code yields one row under the CD primary key.
        Dim sbtSQL As New System.Text.StringBuilder()
        Dim datacols(0) As DataColumn

        If dtbMaster Is Nothing Then
            dtbMaster = New DataTable()
            datacols(0) = dtbMaster.Columns.Add("CD", System.Type.GetType("System.Int64"))
            dtbMaster.PrimaryKey = datacols
            dtbMaster.Columns.Add("NM", System.Type.GetType("System.String"))
        End If
        ''名称SQL作成
        sbtSQL.Append(" select NVL(CD, 0) as CD, MAX(NVL(NM, ' ')) as NM")
        sbtSQL.Append(" from KMF")
        sbtSQL.Append(" where KAISYA = " & gintIni会社.ToString)
        sbtSQL.Append(" group by CD ")
        sbtSQL.Append(" order by CD")

        If 0 < GetToDataTable(dtbMaster, sbtSQL.ToString) Then
            'データセット
            If Not cbo1 Is Nothing Then
                With cbo1
                    .DataSource = dtbMaster
                    .DisplayMember = "NM"
                End With
            End If
            If Not cbo2 Is Nothing Then
                With cbo2
                    .BindingContext = New BindingContext()
                    .DataSource = dtbMaster
                    .DisplayMember = "NM"
                End With
            End If
        End If
    End Sub
    ''' <summary>SNAMEマスタテーブルからコンボボックスへのデータ設定処理</summary>
    ''' <param name="intMain">[I ]MAIN名称</param>
    ''' <param name="dtbMaster">[I/O]マスタテーブルクラス</param>
    ''' <param name="cbo1">[I/O]コンボボックス１</param>
    ''' <param name="cbo2">[I/O]コンボボックス２</param>
    Public Sub SetMasterFromSNAME(ByVal intMain As Integer, ByRef dtbMaster As System.Data.DataTable, ByRef cbo1 As System.Windows.Forms.ComboBox, ByRef cbo2 As System.Windows.Forms.ComboBox)
        Dim sbtSQL As New System.Text.StringBuilder()
        Dim datacols(0) As DataColumn

        If dtbMaster Is Nothing Then
            dtbMaster = New DataTable()
            ' SNAME lists key CD as Int32, unlike the Int64 key that the other masters use.
            datacols(0) = dtbMaster.Columns.Add("CD", System.Type.GetType("System.Int32"))
            dtbMaster.PrimaryKey = datacols
            dtbMaster.Columns.Add("NM", System.Type.GetType("System.String"))
        End If
        ''名称SQL作成
        If 91 <= intMain And intMain <= 93 Then
            sbtSQL.Append(" select NVL(SUB, 0) as CD, NVL(NM2,' ') as NM")

        Else
            sbtSQL.Append(" select NVL(SUB, 0) as CD, NVL(NM, ' ') as NM")
        End If
        sbtSQL.Append(" from SNAME")
        sbtSQL.Append(" where KAISYA = " & gintIni会社)
        sbtSQL.Append("   and MAIN   = " & intMain.ToString)
        sbtSQL.Append("   and SUB   > 0 ")
        sbtSQL.Append(" order by CD")

        If 0 < GetToDataTable(dtbMaster, sbtSQL.ToString) Then
            'データセット
            If Not cbo1 Is Nothing Then
                With cbo1
                    .DataSource = dtbMaster
                    .DisplayMember = "NM"
                End With
            End If
            If Not cbo2 Is Nothing Then
                With cbo2
                    ' The second combo gets a binding context of its own here, as in the other
                    ' loaders, so its position is independent of the first combo.
                    .BindingContext = New BindingContext()
                    .DataSource = dtbMaster
                    .DisplayMember = "NM"
                End With
            End If
        End If
    End Sub

    ''' <summary>マスタフォーム表示用の名称取得処理</summary>
    ''' <param name="dtb">[I ]マスタテーブル</param>
    ''' <param name="objCD">[I ]検索項目</param>
    ''' <returns>[  ]名称</returns>
    Public Function fncGetNM_MyTable(ByVal dtb As System.Data.DataTable, ByVal objCD As Object) As String
        Dim objKEY(0) As Object
        Dim datRow As DataRow
        Dim strNM As String

        ' The result starts as the C_NM_NG marker. A missing row, or a name equal to the marker,
        ' returns "", and a Nothing table returns "" before any search.
        strNM = C_NM_NG
        If dtb Is Nothing Then
            Return ""
        End If
        '検索キーセット
        objKEY(0) = objCD
        '検索
        datRow = dtb.Rows.Find(objKEY)
        If Not datRow Is Nothing Then
            strNM = datRow("NM").ToString
        End If
        '名称確定
        If strNM = C_NM_NG Then
            strNM = ""
        End If
        Return strNM
    End Function

#End Region

#Region "SQLデータベース関連"
    ''' <summary>データ取得処理</summary>
    ''' <param name="dtbTable">[I/O]格納されるデータテーブル　（未作成の物は新規に作成されます）</param>
    ''' <param name="strSQL">[I ]テーブル名</param>
    ''' <returns>[  ](>=0)処理件数/(-1)処理失敗</returns>
    Public Function GetToDataTable(ByRef dtbTable As System.Data.DataTable, ByVal strSQL As String) As Integer
        ' The return value is the loaded row count, or -1 when any exception occurs. Callers test
        ' 0 < result, so failure and emptiness both skip binding.
        Dim intMAX As Integer = 0

        Dim cmdSQL As New Oracle.DataAccess.Client.OracleCommand()
        Dim drReader As Oracle.DataAccess.Client.OracleDataReader = Nothing

        ' A table created here has no columns or key of its own; Load derives its schema from the
        ' reader.
        If dtbTable Is Nothing Then
            dtbTable = New System.Data.DataTable()
        End If
        'デバッグ時ログ作成
        If gstrDebug = "1" Then
            ' The SQL is logged only when gstrDebug is "1".
            gobjCommDB.psbログ出力(vbCrLf & strSQL)
        End If

        Try
            'コマンド設定
            With cmdSQL
                .CommandText = strSQL
                .Connection = gobjCommDB.mcnnMate
            End With

            'リーダー作成
            drReader = cmdSQL.ExecuteReader()

            'データ取得
            dtbTable.Clear()
            ' Old rows are cleared only after ExecuteReader succeeds, so a failing query keeps the
            ' earlier rows while the function returns -1. OverwriteChanges replaces the current
            ' and original row values.
            dtbTable.Load(drReader, System.Data.LoadOption.OverwriteChanges)
            intMAX = dtbTable.Rows.Count()

        Catch ex As Exception
            '例外エラー
            gobjCommDB.psbログ出力ERR(mstrPGMID, strSQL, ex)
            ' The exception is logged with the program ID and the SQL text before the failure code
            ' is returned.
            intMAX = -1
        End Try
        'リーダー破棄
        If drReader IsNot Nothing Then drReader.Close()
        ' The reader is closed and the command disposed whether or not the query failed. The
        ' shared connection gobjCommDB.mcnnMate stays open.
        cmdSQL.Dispose()
        Return intMAX
    End Function
#End Region


End Class
