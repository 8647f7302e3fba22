' Builds the search screen's SQL filter from its From/To text boxes, creates the in-memory table
' for per-slip tax totals, sets up the header and control links, and loads item definitions from
' settings. subXml_to_項目Data splits each comma-separated setting from gudtMyIni and passes it to
' sub各項目定義変換処理, which fills the matching slot of the shared gudt項目Data array. subInit_HeadPanel
' gives each text box its item number in Tag and stores each combo box's paired text box in that
' combo's Tag. MakeWhereSQL reads only the visibility and text of the From/To boxes and returns
' condition text that is appended to a query over alias A.
Partial Public Class H0509YS
    Inherits System.Windows.Forms.Form

    '****************************************************
    '項目Data の定義
    '****************************************************
    Public Structure 項目
        ''' <summary>
        ''' Taken from field 0 of the setting with only leading spaces removed by LTrim.
        ''' </summary>
        Public mstrName As String
        Public mintFlag As Integer
        Public mintKey As Integer
        Public mintPosX As Integer
        Public mintPosY As Integer
        Public mintIndex As Integer
        Public mintHome As Integer
        Public mintNoteFlag As Integer
        Public mstrNoteContents As String
        ''' <summary>
        ''' Read from field 9 only when mintFlag is 1; otherwise it is forced to 0 and field 9 is
        ''' ignored.
        ''' </summary>
        Public mintToTxtFlag As Integer
        ''' <summary>
        ''' Filled from fields 10 and 11 for every item except C_品番; the 品番 item fills
        ''' mstrInitFrom/mstrInitTo instead and leaves these as they were.
        ''' </summary>
        Public mlngInitFrom As Long
        Public mlngInitTo As Long
        ''' <summary>
        ''' Set only for the C_品番 item. mstrInitFrom is kept as written, while mstrInitTo is trimmed
        ''' on both sides.
        ''' </summary>
        Public mstrInitFrom As String
        Public mstrInitTo As String
        ''' <summary>
        ''' Fields 12, 13 and 14 are read for every item, so each setting string needs at least 15
        ''' comma-separated fields.
        ''' </summary>
        Public mintNnsMaxByte As Integer
        Public mintCopyFlag As Integer
        Public mstrMemo1 As String
    End Structure

#Region "SQL指定文の作成"
    ''' <summary>
    ''' Returns a string of " and ..." clauses with no leading WHERE, so it can follow an existing
    ''' condition; if no From box is visible, or every range is left at its full default, it returns
    ''' an empty string. Each item follows the same rule. A visible From with a hidden To gives an
    ''' equality test. Visible From and To with equal text also give an equality test. Otherwise a
    ''' BETWEEN is added, unless the range is full. Example: with To MaxLength 4, From "0" and To
    ''' "9999" add nothing, while From "10" and To "9999" add " and A.TENPO BETWEEN 10 and 9999".
    ''' </summary>
    Private Function MakeWhereSQL() As String
        Dim sb As System.Text.StringBuilder

        sb = New System.Text.StringBuilder()

        ''店舗
        Dim strTenpoF As String = MyLib.Tool.TrimCLng(txt店舗From.Text, "/: ,").ToString
        Dim strTenpoT As String = MyLib.Tool.TrimCLng(txt店舗To.Text, "/: ,").ToString

        ' A hidden From box disables the condition entirely, even when the To box is visible. VB's
        ' And/Or evaluate every operand here, which is harmless because the operands are only
        ' property reads and string compares.
        If (txt店舗From.Visible = True And txt店舗To.Visible = False) _
        Or (txt店舗From.Visible = True And txt店舗To.Visible = True And strTenpoF = strTenpoT) Then
            sb.AppendLine("  and A.TENPO = " & strTenpoF)
        ElseIf txt店舗From.Visible = True And txt店舗To.Visible = True Then
            ' The BETWEEN is skipped only when From is exactly "0" and To is all nines at the To
            ' box's MaxLength, for example "99999" for a MaxLength of 5; any other pair adds the
            ' clause.
            If Not strTenpoF = "0" _
            Or Not strTenpoT = StrDup(txt店舗To.MaxLength, "9") Then

                sb.AppendLine(" and A.TENPO BETWEEN " & strTenpoF & " and " & strTenpoT)
            End If
        End If
        ''日付
        Dim strHizukeF As String = MyLib.Tool.TrimCLng(txt日付From.Text, "/: ,").ToString
        Dim strHizukeT As String = MyLib.Tool.TrimCLng(txt日付To.Text, "/: ,").ToString

        If (txt日付From.Visible = True And txt日付To.Visible = False) _
        Or (txt日付From.Visible = True And txt日付To.Visible = True And strHizukeF = strHizukeT) Then
            sb.AppendLine("  and A.S_DATE = " & strHizukeF)
        ElseIf txt日付From.Visible = True And txt日付To.Visible = True Then
            ' For the date item, the full-range upper bound is the fixed string 99999999 rather
            ' than one built from the To box's MaxLength.
            If Not strHizukeF = "0" _
            Or Not strHizukeT = "99999999" Then

                sb.AppendLine(" and A.S_DATE BETWEEN " & strHizukeF & " and " & strHizukeT)
            End If
        End If
        ''仕入先
        Dim strSiireF As String = MyLib.Tool.TrimCLng(txt仕入先From.Text, "/: ,").ToString
        Dim strSiireT As String = MyLib.Tool.TrimCLng(txt仕入先To.Text, "/: ,").ToString

        If (txt仕入先From.Visible = True And txt仕入先To.Visible = False) _
        Or (txt仕入先From.Visible = True And txt仕入先To.Visible = True And strSiireF = strSiireT) Then
            sb.AppendLine("  and A.SIIRE = " & strSiireF)
        ElseIf txt仕入先From.Visible = True And txt仕入先To.Visible = True Then
            If Not strSiireF = "0" _
            Or Not strSiireT = StrDup(txt仕入先To.MaxLength, "9") Then
                sb.AppendLine(" and A.SIIRE BETWEEN " & strSiireF & " and " & strSiireT)
            End If
        End If
        ''委託
        Dim strTokubaiF As String = MyLib.Tool.TrimCLng(txt委託From.Text, "/: ,").ToString
        Dim strTokubaiT As String = MyLib.Tool.TrimCLng(txt委託To.Text, "/: ,").ToString

        If (txt委託From.Visible = True And txt委託To.Visible = False) _
        Or (txt委託From.Visible = True And txt委託To.Visible = True And strTokubaiF = strTokubaiT) Then
            ' The 委託 boxes filter column TOKUBAI.
            sb.AppendLine("  and A.TOKUBAI = " & strTokubaiF)
        ElseIf txt委託From.Visible = True And txt委託To.Visible = True Then
            If Not strTokubaiF = "0" _
            Or Not strTokubaiT = StrDup(txt委託To.MaxLength, "9") Then
                sb.AppendLine(" and A.TOKUBAI BETWEEN " & strTokubaiF & " and " & strTokubaiT)

            End If
        End If
        ''得意先
        Dim strKyakuF As String = MyLib.Tool.TrimCLng(txt得意先From.Text, "/: ,").ToString
        Dim strKyakuT As String = MyLib.Tool.TrimCLng(txt得意先To.Text, "/: ,").ToString

        If (txt得意先From.Visible = True And txt得意先To.Visible = False) _
        Or (txt得意先From.Visible = True And txt得意先To.Visible = True And strKyakuF = strKyakuT) Then
            sb.AppendLine("  and A.KYAKU = " & strKyakuF)
        ElseIf txt得意先From.Visible = True And txt得意先To.Visible = True Then
            If Not strKyakuF = "0" _
            Or Not strKyakuT = StrDup(txt得意先To.MaxLength, "9") Then
                sb.AppendLine(" and A.KYAKU BETWEEN " & strKyakuF & " and " & strKyakuT)
            End If
        End If
        ''担当者
        Dim strTantoF As String = MyLib.Tool.TrimCLng(txt担当者From.Text, "/: ,").ToString
        Dim strTantoT As String = MyLib.Tool.TrimCLng(txt担当者To.Text, "/: ,").ToString

        If (txt担当者From.Visible = True And txt担当者To.Visible = False) _
        Or (txt担当者From.Visible = True And txt担当者To.Visible = True And strTantoF = strTantoT) Then
            sb.AppendLine("  and A.TANTO = " & strTantoF)
        ElseIf txt担当者From.Visible = True And txt担当者To.Visible = True Then
            If Not strTantoF = "0" _
            Or Not strTantoT = StrDup(txt担当者To.MaxLength, "9") Then
                sb.AppendLine(" and A.TANTO BETWEEN " & strTantoF & " and " & strTantoT)
            End If
        End If
        ''レポート
        Dim strReportF As String = MyLib.Tool.TrimCLng(txtレポートFrom.Text, "/: ,").ToString
        Dim strReportT As String = MyLib.Tool.TrimCLng(txtレポートTo.Text, "/: ,").ToString

        If (txtレポートFrom.Visible = True And txtレポートTo.Visible = False) _
        Or (txtレポートFrom.Visible = True And txtレポートTo.Visible = True And strReportF = strReportT) Then
            ' The レポート boxes filter column DENP.
            sb.AppendLine("  and A.DENP = " & strReportF)
        ElseIf txtレポートFrom.Visible = True And txtレポートTo.Visible = True Then
            If Not strReportF = "0" _
            Or Not strReportT = StrDup(txtレポートTo.MaxLength, "9") Then
                sb.AppendLine(" and A.DENP BETWEEN " & strReportF & " and " & strReportT)
            End If
        End If
        ''レジ
        Dim strRegiF As String = MyLib.Tool.TrimCLng(txtレジFrom.Text, "/: ,").ToString
        Dim strRegiT As String = MyLib.Tool.TrimCLng(txtレジTo.Text, "/: ,").ToString

        If (txtレジFrom.Visible = True And txtレジTo.Visible = False) _
        Or (txtレジFrom.Visible = True And txtレジTo.Visible = True And strRegiF = strRegiT) Then
            ' The レジ boxes filter column REGNO.
            sb.AppendLine("  and A.REGNO = " & strRegiF)
        ElseIf txtレジFrom.Visible = True And txtレジTo.Visible = True Then
            If Not strRegiF = "0" _
            Or Not strRegiT = StrDup(txtレジTo.MaxLength, "9") Then
                sb.AppendLine(" and A.REGNO BETWEEN " & strRegiF & " and " & strRegiT)
            End If
        End If
        ''年月日
        Dim strNengappi2F As String = MyLib.Tool.TrimCLng(txt年月日From.Text, "/: ,").ToString
        Dim strNengappi2T As String = MyLib.Tool.TrimCLng(txt年月日To.Text, "/: ,").ToString

        If (txt年月日From.Visible = True And txt年月日To.Visible = False) _
           Or (txt年月日From.Visible = True And txt年月日To.Visible = True _
               And strNengappi2F = strNengappi2T) Then
            sb.AppendLine("  and A.NDATE = " & strNengappi2F)
        ElseIf txt年月日From.Visible = True And txt年月日To.Visible = True Then
            ' 年月日 uses the same fixed 99999999 upper bound as the date item, but filters column
            ' NDATE.
            If Not strNengappi2F = "0" _
                Or Not strNengappi2T = "99999999" Then
                sb.AppendLine(" and A.NDATE BETWEEN " & strNengappi2F & " and " & strNengappi2T)
            End If
        End If
        ' Equality clauses start with two spaces and BETWEEN clauses with one; each clause ends
        ' with a line break from AppendLine.
        Return sb.ToString

    End Function


#End Region

#Region "DataTableの生成"
    ''' <summary>
    ''' Creates an empty table keyed on KUBN, DDATE, DENP and TAXRATE, so there can be at most one
    ''' row per combination. Adding a duplicate key raises a ConstraintException, and Rows.Find with
    ''' those four values returns the existing row for accumulation.
    ''' </summary>
    Private Function CreateSTaxDataTable() As DataTable
        Dim table As New DataTable

        Dim kubnP As DataColumn = table.Columns.Add("KUBN", GetType(Integer))
        Dim tdateP As DataColumn = table.Columns.Add("DDATE", GetType(Integer))
        Dim denpP As DataColumn = table.Columns.Add("DENP", GetType(Integer))

        Dim rateP As DataColumn = table.Columns.Add("TAXRATE", GetType(Integer))
        ' Setting the primary key makes these four columns unique together and disallows nulls in
        ' them, so every new row must set all four before it is added.
        table.PrimaryKey = New DataColumn() {kubnP, tdateP, denpP, rateP}

        Dim stxamdP As DataColumn = table.Columns.Add("STaxedAmount", GetType(Decimal))
        ' The Decimal amount columns all default to 0, so a freshly added row can be summed into
        ' without DBNull checks.
        stxamdP.DefaultValue = 0
        Dim utxamdP As DataColumn = table.Columns.Add("UTaxedAmount", GetType(Decimal))
        utxamdP.DefaultValue = 0
        Dim staxP As DataColumn = table.Columns.Add("STax", GetType(Decimal))
        staxP.DefaultValue = 0
        Dim utaxP As DataColumn = table.Columns.Add("UTax", GetType(Decimal))
        utaxP.DefaultValue = 0
        Dim htxamdP As DataColumn = table.Columns.Add("HTaxedAmount", GetType(Decimal))
        htxamdP.DefaultValue = 0


        Return table

    End Function


#End Region

#Region "ヘッダー部の初期設定"
    ''' <summary>
    ''' Fills the header labels from the assembly's product name and version and from the initial
    ''' settings held in gobjCommDB. It then fixes the form's window style and wires up the Tag
    ''' values that other handlers read.
    ''' </summary>
    Private Sub subInit_HeadPanel()
        With gobjCommDB
            lblProgramID.Text = Me.ProductName
            lblVersion.Text = "Ver " & Me.ProductVersion
            ' Store and terminal codes go through TrimCInt, while the staff code goes through
            ' TrimCLng.
            lblMyTenpoCD.Text = MyLib.Tool.TrimCInt(.Xml初期設定.Xml店舗, "/: ,").ToString
            lblMyTanmatuCD.Text = MyLib.Tool.TrimCInt(.Xml初期設定.Xml端末, "/: ,").ToString
            lblMyTantoCD.Text = MyLib.Tool.TrimCLng(.Xml初期設定.Xml担当者, "/: ,").ToString
        End With

        'フォームの設定
        With Me
            .MaximizeBox = False
            .MinimizeBox = False
            .ControlBox = False
            .StartPosition = FormStartPosition.CenterScreen
            ' KeyPreview lets the form see key events before the focused control does.
            .KeyPreview = True
            .Text = " "
            .FormBorderStyle = FormBorderStyle.Fixed3D
        End With

        'テキストボックスの項目番号
        With Me
            ' From boxes always get odd numbers and To boxes get the even number that follows.
            ' This matches the item order in gudt項目Data.
            .txt店舗From.Tag = C_店舗F
            ' Each Tag holds the C_ constant that identifies the box's item and side (From or To),
            ' so one shared handler can tell which box raised an event.
            .txt店舗To.Tag = C_店舗T
            .txt年月From.Tag = C_年月F
            .txt年月To.Tag = C_年月T
            .txt日付From.Tag = C_日付F
            .txt日付To.Tag = C_日付T
            .txt大分類From.Tag = C_大分F
            .txt大分類To.Tag = C_大分T
            .txt分類From.Tag = C_分類F
            .txt分類To.Tag = C_分類T
            .txt部門From.Tag = C_部門F
            .txt部門To.Tag = C_部門T
            .txt仕入先From.Tag = C_仕入先F
            .txt仕入先To.Tag = C_仕入先T
            .txtメーカーFrom.Tag = C_メーカーF
            .txtメーカーTo.Tag = C_メーカーT
            .txt商品From.Tag = C_商品F
            .txt商品To.Tag = C_商品T
            .txt得意先From.Tag = C_得意先F
            .txt得意先To.Tag = C_得意先T
            .txt担当者From.Tag = C_担当者F
            .txt担当者To.Tag = C_担当者T
            .txtクラスFrom.Tag = C_クラスF
            .txtクラスTo.Tag = C_クラスT
            .txt委託From.Tag = C_委託F
            .txt委託To.Tag = C_委託T
            .txtレポートFrom.Tag = C_レポートF
            .txtレポートTo.Tag = C_レポートT
            .txtレジFrom.Tag = C_レジF
            .txtレジTo.Tag = C_レジT
            .txt品番From.Tag = C_品番F
            .txt品番to.Tag = C_品番T
            .txtカラーFrom.Tag = C_カラーF
            .txtカラーTo.Tag = C_カラーT
            .txtサイズFrom.Tag = C_サイズF
            .txtサイズTo.Tag = C_サイズT
            .txt季節From.Tag = C_季節F
            .txt季節To.Tag = C_季節T
            .txt年月日From.Tag = C_年月日F
            .txt年月日To.Tag = C_年月日T
        End With

        'コンボボックスと対応するテキストボックス
        With Me
            ' Each combo box's Tag holds a reference to its text box, not a number, so code
            ' holding the combo can reach the text box directly. Only 17 pairs are linked here;
            ' 委託, レポート and レジ have tagged text boxes but no combo box link.
            .cbo店舗From.Tag = .txt店舗From
            .cbo店舗To.Tag = .txt店舗To
            .cbo年月From.Tag = .txt年月From
            .cbo年月To.Tag = .txt年月To
            .cbo日付From.Tag = .txt日付From
            .cbo日付To.Tag = .txt日付To
            .cbo大分類From.Tag = .txt大分類From
            .cbo大分類To.Tag = .txt大分類To
            .cbo分類From.Tag = .txt分類From
            .cbo分類To.Tag = .txt分類To
            .cbo部門From.Tag = .txt部門From
            .cbo部門To.Tag = .txt部門To
            .cbo仕入先from.Tag = .txt仕入先From
            .cbo仕入先To.Tag = .txt仕入先To
            .cboメーカーFrom.Tag = .txtメーカーFrom
            .cboメーカーTo.Tag = .txtメーカーTo
            .cbo商品From.Tag = .txt商品From
            .cbo商品To.Tag = .txt商品To
            .cbo得意先From.Tag = .txt得意先From
            .cbo得意先to.Tag = .txt得意先To
            .cbo担当者From.Tag = .txt担当者From
            .cbo担当者To.Tag = .txt担当者To
            .cboクラスFrom.Tag = .txtクラスFrom
            .cboクラスTo.Tag = .txtクラスTo
            .cbo品番From.Tag = .txt品番From
            .cbo品番To.Tag = .txt品番to
            .cboカラーFrom.Tag = .txtカラーFrom
            .cboカラーTo.Tag = .txtカラーTo
            .cboサイズFrom.Tag = .txtサイズFrom
            .cboサイズTo.Tag = .txtサイズTo
            .cbo季節From.Tag = .txt季節From
            .cbo季節To.Tag = .txt季節To
            .cbo年月日From.Tag = .txt年月日From
            .cbo年月日To.Tag = .txt年月日To
        End With
    End Sub

#End Region

#Region "INIファイルより項目データを変換する"
    ''' <summary>
    ''' Splits each XML setting string on commas and stores the fields in gudt項目Data. The title goes
    ''' to index 0 and each other item goes to its C_ constant. Because Split works on commas, no
    ''' field value can itself contain a comma.
    ''' </summary>
    Private Sub subXml_to_項目Data()

        '*************************************************
        'タイトル
        Dim strData_Title() As String
        strData_Title = Split(gudtMyIni.Xmlタイトル, ",")
        sub各項目定義変換処理(strData_Title, 0)
        '*************************************************
        '店舗
        Dim strData_Tenpo() As String
        strData_Tenpo = Split(gudtMyIni.Xml店舗, ",")
        sub各項目定義変換処理(strData_Tenpo, C_店舗)
        ' ''**********************************************
        ''年月
        Dim strData_Nengetu() As String
        strData_Nengetu = Split(gudtMyIni.Xml年月, ",")
        sub各項目定義変換処理(strData_Nengetu, C_年月)
        ' ''**********************************************
        ''日付
        Dim strData_Hizuke() As String
        strData_Hizuke = Split(gudtMyIni.Xml日付, ",")
        sub各項目定義変換処理(strData_Hizuke, C_日付)
        ' ''**********************************************
        ''大分類
        Dim strData_Daibunrui() As String
        strData_Daibunrui = Split(gudtMyIni.Xml大分類, ",")
        sub各項目定義変換処理(strData_Daibunrui, C_大分)
        ' ''**********************************************
        ''分類
        Dim strData_Bunrui() As String
        strData_Bunrui = Split(gudtMyIni.Xml分類, ",")
        sub各項目定義変換処理(strData_Bunrui, C_分類)
        ' ''**********************************************
        ''部門
        Dim strData_Bumon() As String
        strData_Bumon = Split(gudtMyIni.Xml部門, ",")
        sub各項目定義変換処理(strData_Bumon, C_部門)
        ' ''**********************************************
        ''仕入先
        Dim strData_Siiresaki() As String
        strData_Siiresaki = Split(gudtMyIni.Xml仕入先, ",")
        sub各項目定義変換処理(strData_Siiresaki, C_仕入先)
        ' ''**********************************************
        ''メーカー
        Dim strData_Maker() As String
        strData_Maker = Split(gudtMyIni.Xmlメーカー, ",")
        sub各項目定義変換処理(strData_Maker, C_メーカー)
        ' ''**********************************************
        ''商品
        Dim strData_Syouhin() As String
        strData_Syouhin = Split(gudtMyIni.Xml商品, ",")
        sub各項目定義変換処理(strData_Syouhin, C_商品)
        ' ''**********************************************
        ''得意先
        Dim strData_Tokuisaki() As String
        strData_Tokuisaki = Split(gudtMyIni.Xml得意先, ",")
        sub各項目定義変換処理(strData_Tokuisaki, C_得意先)
        ' ''**********************************************
        ''担当者
        Dim strData_Tantousya() As String
        strData_Tantousya = Split(gudtMyIni.Xml担当者, ",")
        sub各項目定義変換処理(strData_Tantousya, C_担当者)
        ' ''**********************************************
        ''クラス
        Dim strData_Class() As String
        strData_Class = Split(gudtMyIni.Xmlクラス, ",")
        sub各項目定義変換処理(strData_Class, C_クラス)
        ' ''**********************************************
        ''委託
        Dim strData_Itaku() As String
        strData_Itaku = Split(gudtMyIni.Xml委託, ",")
        sub各項目定義変換処理(strData_Itaku, C_委託)
        '**********************************************
        'レポート
        Dim strData_Report() As String
        strData_Report = Split(gudtMyIni.Xmlレポート, ",")
        sub各項目定義変換処理(strData_Report, C_レポート)
        ' ''**********************************************
        ''レジ
        Dim strData_Regi() As String
        strData_Regi = Split(gudtMyIni.Xmlレジ, ",")
        sub各項目定義変換処理(strData_Regi, C_レジ)
        ' ''**********************************************
        ''品番
        Dim strData_SyouhinB() As String
        strData_SyouhinB = Split(gudtMyIni.Xml品番, ",")
        sub各項目定義変換処理(strData_SyouhinB, C_品番)
        ' ''**********************************************
        ''カラー
        Dim strData_Color() As String
        strData_Color = Split(gudtMyIni.Xmlカラー, ",")
        sub各項目定義変換処理(strData_Color, C_カラー)
        ' ''**********************************************
        ''サイズ
        Dim strData_Size() As String
        strData_Size = Split(gudtMyIni.Xmlサイズ, ",")
        sub各項目定義変換処理(strData_Size, C_サイズ)
        ' ''**********************************************
        ''季節
        Dim strData_Kisetu() As String
        strData_Kisetu = Split(gudtMyIni.Xml季節, ",")
        sub各項目定義変換処理(strData_Kisetu, C_季節)
        ' ''**********************************************
        ''年月日
        Dim strData_Nenngappi2() As String
        strData_Nenngappi2 = Split(gudtMyIni.Xml年月日, ",")
        sub各項目定義変換処理(strData_Nenngappi2, C_年月日)
    End Sub

    ''' <summary>
    ''' Maps fixed field positions onto one gudt項目Data element. Fields 1–7 and 12–13 are converted
    ''' with CInt, and fields 10–11 with CLng except for the C_品番 item. An empty or non-numeric
    ''' field therefore throws InvalidCastException, and fewer than 15 fields throws
    ''' IndexOutOfRangeException. Field 9 must still be present when unused, because the later
    ''' fields are positional. Example: "店舗,1,0,10,20,1,0,0,,1,0,9999,4,0," gives mintFlag 1,
    ''' mintToTxtFlag 1, mlngInitFrom 0, mlngInitTo 9999, mintNnsMaxByte 4, mintCopyFlag 0 and an
    ''' empty mstrMemo1.
    ''' </summary>
    Private Sub sub各項目定義変換処理(ByVal strData() As String, _
                                ByVal intI As Integer)
        ' With on the array element writes directly into gudt項目Data(intI), so the shared array is
        ' updated in place.
        With gudt項目Data(intI)
            .mstrName = LTrim(strData(0))
            .mintFlag = CInt(strData(1))
            .mintKey = CInt(strData(2))
            .mintPosX = CInt(strData(3))
            .mintPosY = CInt(strData(4))
            .mintIndex = CInt(strData(5))
            .mintHome = CInt(strData(6))
            .mintNoteFlag = CInt(strData(7))
            .mstrNoteContents = strData(8)


            If .mintFlag = 1 Then
                '範囲指定を使用する場合は、オプション設定を取得。
                .mintToTxtFlag = CInt(strData(9))
            Else
                .mintToTxtFlag = 0
            End If
            ' Only the 品番 item keeps its initial range as text. Every other item must have numeric
            ' fields 10 and 11 or CLng throws.
            If intI = C_品番 Then '品番コードのみ文字データが入る
                .mstrInitFrom = strData(10)
                .mstrInitTo = strData(11).Trim
            Else
                .mlngInitFrom = CLng(strData(10))
                .mlngInitTo = CLng(strData(11))
            End If

            ''全ての項目
            .mintNnsMaxByte = CInt(strData(12))

            .mintCopyFlag = CInt(strData(13))
            .mstrMemo1 = strData(14)
        End With
    End Sub

#End Region

End Class
