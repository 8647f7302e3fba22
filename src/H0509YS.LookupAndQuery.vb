' Lets the user fill From/To range fields for a sales slip printout and then fetches and reshapes
' the slip data. Each code box is resolved against a cached master table in one of three ways:
' from its paired combo's selected row, from a modal master-search dialog, or by looking up the
' typed code. A From value is copied to its To box only when a combo commit has armed
' mblnCopyFromTo just before the call. Date boxes open a calendar dialog, and year-month boxes
' derive the date range through gobj日付管理. GetData runs a tax summary query, runs the detail query
' only when that finds rows, and then gdtbPrintToNorretra repeats every detail row once for each
' checked document type and re-sorts them.
Option Strict Off
Imports System.Data
Imports MyLib
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document

Partial Public Class H0509YS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resolves one code text box against its master. It either takes the row at intCboSelIndex, or
    ''' asks the master dialog when blnShowMasterGet is set, or looks up the code already typed. It
    ''' writes the code and name back and may mirror them into the matching To controls. Names that
    ''' match no case leave intMaster at 0, so only the copy step can run.
    ''' </summary>
    Private Sub SelectFromMasterGet(ByVal sender As System.Object, ByVal blnShowMasterGet As Boolean, Optional ByVal intCboSelIndex As Integer = -1)
        Dim txtMain As TextBox
        Dim dtb As DataTable
        Dim intMaster As Integer
        Dim intMasterSub As Integer
        Dim intItemNo As Integer
        Dim lblNM As Label
        Dim lblNMTo As Label
        Dim txtCopyTo As TextBox
        Dim lngCD As Long

        txtMain = DirectCast(sender, TextBox)
        intMaster = 0
        intMasterSub = 0
        lblNM = Nothing
        lblNMTo = Nothing
        txtCopyTo = Nothing
        dtb = Nothing

        ' Maps the box's Tag to its item number by integer division. For example, Tags 3 and 4
        ' both give (4)\2 = 2 and (5)\2 = 2, so a From/To pair with Tags 2k-1 and 2k shares item k
        ' in gudt項目Data.
        intItemNo = (CInt(txtMain.Tag) + 1) \ 2

        ' From cases also name the To controls that receive a copy. The レポート and 商品 boxes have no
        ' master, so for them only the copy step applies.
        Select Case txtMain.Name
            Case "txt店舗From"
                lblNM = lbl店舗NmFrom
                intMaster = 3
                dtb = gdtbTenpo
                lblNMTo = lbl店舗NmTo
                txtCopyTo = txt店舗To
            Case "txt店舗To"
                lblNM = lbl店舗NmTo
                intMaster = 3
                dtb = gdtbTenpo
            Case "txt部門From"
                lblNM = lbl部門NmFrom
                intMaster = 5
                dtb = gdtbBumon
                lblNMTo = lbl部門NmTo
                txtCopyTo = txt部門To
            Case "txt部門To"
                lblNM = lbl部門NmTo
                intMaster = 5
                dtb = gdtbBumon
            Case "txt仕入先From"
                lblNM = lbl仕入先NmFrom
                intMaster = 8
                dtb = gdtbSiire
                lblNMTo = lbl仕入先NmTo
                txtCopyTo = txt仕入先To
            Case "txt仕入先To"
                lblNM = lbl仕入先NmTo
                intMaster = 8
                dtb = gdtbSiire
            Case "txtメーカーFrom"
                lblNM = lblメーカーNmFrom
                intMaster = 9
                dtb = gdtbMaker
                lblNMTo = lblメーカーNmTo
                txtCopyTo = txtメーカーTo
            Case "txtメーカーTo"
                lblNM = lblメーカーNmTo
                intMaster = 9
                dtb = gdtbMaker
            Case "txt得意先From"
                lblNM = lbl得意先NmFrom
                intMaster = 20
                dtb = gdtbKmf
                lblNMTo = lbl得意先NmTo
                txtCopyTo = txt得意先To
            Case "txt得意先To"
                lblNM = lbl得意先NmTo
                intMaster = 20
                dtb = gdtbKmf
            Case "txtクラスFrom"
                lblNM = lblクラスNmFrom
                intMaster = 23
                dtb = gdtbClass
                lblNMTo = lblクラスNmTo
                txtCopyTo = txtクラスTo
            Case "txtクラスTo"
                lblNM = lblクラスNmTo
                intMaster = 23
                dtb = gdtbClass
            Case "txtレポートFrom"
                txtCopyTo = txtレポートTo
            Case "txtレポートTo"
            Case "txt商品From"
                txtCopyTo = txt商品To
            Case "txt商品To"
            Case "txt担当者From"
                lblNM = lbl担当者NmFrom
                intMaster = 14
                dtb = gdtbTanto
                lblNMTo = lbl担当者NmTo
                txtCopyTo = txt担当者To
            Case "txt担当者To"
                lblNM = lbl担当者NmTo
                intMaster = 14
                dtb = gdtbTanto
            Case "txt品番From"
                lblNM = lbl品番NmFrom
                intMaster = 30
                dtb = gdtbHinban
                lblNMTo = lbl品番NmTo
                txtCopyTo = txt品番to
            Case "txt品番To"
                lblNM = lbl品番NmTo
                intMaster = 30
                dtb = gdtbHinban
            Case "txtカラーFrom"
                lblNM = lblカラーNmFrom
                intMaster = 13
                dtb = gdtbColor
                lblNMTo = lblカラーNmTo
                txtCopyTo = txtカラーTo
                ' Colour, size and season all use master 13 and are told apart by intMasterSub.
                ' The default is used unless the item's mintHome is above 1300, in which case its
                ' last two digits are used. For example, 1312 Mod 100 = 12.
                intMasterSub = 8
                If gudt項目Data(C_カラー).mintHome > 1300 Then
                    intMasterSub = gudt項目Data(C_カラー).mintHome Mod 100
                End If
            Case "txtカラーTo"
                lblNM = lblカラーNmTo
                intMaster = 13
                dtb = gdtbColor
                intMasterSub = 8
                If gudt項目Data(C_カラー).mintHome > 1300 Then
                    intMasterSub = gudt項目Data(C_カラー).mintHome Mod 100
                End If
            Case "txtサイズFrom"
                lblNM = lblサイズNmFrom
                intMaster = 13
                dtb = gdtbSize
                lblNMTo = lblサイズNmTo
                txtCopyTo = txtサイズTo
                intMasterSub = 6
                If gudt項目Data(C_サイズ).mintHome > 1300 Then
                    intMasterSub = gudt項目Data(C_サイズ).mintHome Mod 100
                End If
            Case "txtサイズTo"
                lblNM = lblサイズNmTo
                intMaster = 13
                dtb = gdtbSize
                intMasterSub = 6
                If gudt項目Data(C_サイズ).mintHome > 1300 Then
                    intMasterSub = gudt項目Data(C_サイズ).mintHome Mod 100
                End If
            Case "txt季節From"
                lblNM = lbl季節NmFrom
                intMaster = 13
                dtb = gdtbKisetu
                lblNMTo = lbl季節NmTo
                txtCopyTo = txt季節To
                intMasterSub = 3
                If gudt項目Data(C_季節).mintHome > 1300 Then
                    intMasterSub = gudt項目Data(C_季節).mintHome Mod 100
                End If
            Case "txt季節To"
                lblNM = lbl季節NmTo
                intMaster = 13
                dtb = gdtbKisetu
                intMasterSub = 3
                If gudt項目Data(C_季節).mintHome > 1300 Then
                    intMasterSub = gudt項目Data(C_季節).mintHome Mod 100
                End If
        End Select
        If intMaster > 0 Then
            ' A combo selection takes priority. It assumes the combo's items are in the same order
            ' as the rows of dtb, because the index is applied directly to dtb.Rows.
            If -1 < intCboSelIndex Then
                txtMain.Text = dtb.Rows(intCboSelIndex).Item("CD").ToString()
                lblNM.Text = dtb.Rows(intCboSelIndex).Item("NM").ToString()
            ElseIf blnShowMasterGet Then
                ' The dialog returns -1 when nothing was chosen. In that case the name is looked
                ' up again from whatever code is already in the box.
                lngCD = fnc検索ByMasterGet(intMaster, intMasterSub, lblNM)
                If -1 < lngCD Then
                    txtMain.Text = lngCD.ToString
                Else
                    ' Val takes the leading numeric part of the text, so "12a" looks up 12 and
                    ' text with no digits looks up 0.
                    lblNM.Text = fncGetNM_MyTable(dtb, Val(txtMain.Text))
                End If
            Else
                lblNM.Text = fncGetNM_MyTable(dtb, Val(txtMain.Text))
            End If
            ' Repaints the label right away instead of waiting for the next paint message.
            lblNM.Refresh()
        End If
        ' And evaluates both sides, so gudt項目Data(intItemNo) is read even when copying is not
        ' armed, and intItemNo must always index an existing item.
        If mblnCopyFromTo And gudt項目Data(intItemNo).mintCopyFlag = 1 Then
            If txtCopyTo IsNot Nothing Then
                txtCopyTo.Text = txtMain.Text
            End If
            If lblNMTo IsNot Nothing Then
                lblNMTo.Text = lblNM.Text
            End If
        End If
        ' Disarms the copy so that later calls from typing or the dialog never copy. Only
        ' cbo_SelectionChangeCommitted sets the flag again.
        mblnCopyFromTo = False
    End Sub

    ''' <summary>
    ''' The Home key opens the same calendar as a double-click on any of the date or year-month
    ''' boxes.
    ''' </summary>
    Private Sub txt日付_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt日付To.KeyDown, txt日付From.KeyDown, txt年月日From.KeyDown, txt年月To.KeyDown, txt年月From.KeyDown
        If e.KeyCode = Keys.Home Then
            ShowCalendar(sender)
        End If
    End Sub

    Private Sub txt日付_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt日付To.DoubleClick, txt日付From.DoubleClick, txt年月日From.DoubleClick, txt年月To.DoubleClick, txt年月From.DoubleClick
        ShowCalendar(sender)
    End Sub

    ''' <summary>
    ''' Opens the shared master-search dialog and returns the chosen code, or -1 if the user did not
    ''' confirm. When lblNM is given, the chosen name is written to it with trailing spaces trimmed.
    ''' </summary>
    Private Function fnc検索ByMasterGet(ByVal intMaster As Integer, ByVal intMasterSub As Integer, Optional ByVal lblNM As Label = Nothing) As Long
        Dim frm As frmMASTER_GET.mfrmMASTER_GET

        fnc検索ByMasterGet = -1
        frm = New frmMASTER_GET.mfrmMASTER_GET
        frm.mcnnMate = gobjCommDB.mcnnMate
        frm.mobjCmn = gobjCommDB
        With frm
            .mblnInCond1_Flag = False
            .mstrInCond1_Name = ""
            .mlngInCond1_From = 0
            .mlngInCond1_To = 0
            .mblnInCond2_Flag = False
            .mstrInCond2_Name = ""
            .mlngInCond2_From = 0
            .mlngInCond2_To = 0

            ' A negative master number is accepted and made positive, so -3 and 3 both open master
            ' 3.
            If intMaster < 0 Then
                .mintInMaster = intMaster * -1
            Else
                .mintInMaster = intMaster
            End If
            .mintInKaisya = gintIni会社
            .mintInMasterSub = intMasterSub
            ' Masters 3, 5 and 8 get a code range filter row in the dialog, with ranges of 0–999,
            ' 0–9999 and 1–999999. The other masters open with no filter.
            Select Case .mintInMaster
                Case 3 '店舗マスター
                    .mblnInCond1_Flag = True
                    .mstrInCond1_Name = "店舗:"
                    .mlngInCond1_From = 0
                    .mlngInCond1_To = 999
                Case 5 '部門マスター
                    .mblnInCond1_Flag = True
                    .mstrInCond1_Name = "部門:"
                    .mlngInCond1_From = 0
                    .mlngInCond1_To = 9999
                Case 8 '仕入先マスター
                    .mblnInCond1_Flag = True
                    .mstrInCond1_Name = "仕入先:"
                    .mlngInCond1_From = 1
                    .mlngInCond1_To = 999999
            End Select
            ' The dialog is made taller to fit the filter row. The second condition is never
            ' enabled here, so the effective height is 500 whenever the first one is set.
            If .mblnInCond1_Flag Then
                .Height = 500
                If .mblnInCond2_Flag Then
                    .Height = 525
                End If
            End If
        End With
        ' ShowDialog blocks until the dialog closes, so the output fields read below are final.
        frm.ShowDialog()
        With frm
            If .mblnOutFlag Then
                ' After a successful pick, focus moves forward from the active control, so the
                ' user continues with the next field.
                SelectNextControl(ActiveControl, True, True, True, True)
                fnc検索ByMasterGet = .mlngOutCD
                If lblNM IsNot Nothing Then
                    lblNM.Text = .mstrOutNM.TrimEnd
                End If
            End If
        End With
        ' A form shown with ShowDialog is not disposed on close, so it is released here after its
        ' outputs are read.
        frm.Dispose()

    End Function

    ''' <summary>
    ''' Each combo's Tag holds its text box. While the list is open, the combo is stretched over the
    ''' text box so the list lines up under it. For example, a box at Left 100 with Width 80 and a
    ''' 20-wide combo becomes a combo at Left 100 with Width 100.
    ''' </summary>
    Private Sub cbo_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo品番To.DropDown, cbo品番From.DropDown, cbo部門To.DropDown, cbo部門From.DropDown, cbo分類To.DropDown, cbo分類From.DropDown, cbo大分類To.DropDown, cbo大分類From.DropDown, cbo商品To.DropDown, cbo商品From.DropDown, cbo店舗To.DropDown, cbo店舗From.DropDown, cbo得意先to.DropDown, cbo得意先From.DropDown, cbo担当者To.DropDown, cbo担当者From.DropDown, cboクラスTo.DropDown, cboクラスFrom.DropDown, cboサイズTo.DropDown, cboカラーTo.DropDown, cboサイズFrom.DropDown, cboカラーFrom.DropDown, cbo季節To.DropDown, cbo季節From.DropDown, cbo仕入先To.DropDown, cbo仕入先from.DropDown, cboメーカーTo.DropDown, cboメーカーFrom.DropDown
        Dim cbo As ComboBox
        Dim txt As TextBox

        cbo = DirectCast(sender, ComboBox)
        txt = DirectCast(cbo.Tag, TextBox)
        cbo.SetBounds(txt.Left, txt.Top, txt.Width + cbo.Width, cbo.Height)
    End Sub

    Private Sub cbo_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo品番To.DropDownClosed, cbo品番From.DropDownClosed, cbo部門To.DropDownClosed, cbo部門From.DropDownClosed, cbo分類To.DropDownClosed, cbo分類From.DropDownClosed, cbo大分類To.DropDownClosed, cbo大分類From.DropDownClosed, cbo商品To.DropDownClosed, cbo商品From.DropDownClosed, cbo店舗To.DropDownClosed, cbo店舗From.DropDownClosed, cbo得意先to.DropDownClosed, cbo得意先From.DropDownClosed, cbo担当者To.DropDownClosed, cbo担当者From.DropDownClosed, cboクラスTo.DropDownClosed, cboクラスFrom.DropDownClosed, cboサイズTo.DropDownClosed, cboカラーTo.DropDownClosed, cboサイズFrom.DropDownClosed, cboカラーFrom.DropDownClosed, cbo季節To.DropDownClosed, cbo季節From.DropDownClosed, cbo仕入先To.DropDownClosed, cbo仕入先from.DropDownClosed, cboメーカーTo.DropDownClosed, cboメーカーFrom.DropDownClosed
        Dim cbo As ComboBox
        Dim txt As TextBox

        cbo = DirectCast(sender, ComboBox)
        txt = DirectCast(cbo.Tag, TextBox)
        ' Undoes the stretch from cbo_DropDown. Continuing the example gives Left 180 and Width
        ' 100 - 80 = 20, so the two handlers must stay exact inverses.
        cbo.SetBounds(txt.Left + txt.Width, txt.Top, cbo.Width - txt.Width, cbo.Height)
        ' Moves focus past the text box whether or not a selection was committed.
        SelectNextControl(txt, True, True, True, True)
    End Sub

    Private Sub cbo_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo品番To.SelectionChangeCommitted, cbo品番From.SelectionChangeCommitted, cbo部門To.SelectionChangeCommitted, cbo部門From.SelectionChangeCommitted, cbo分類To.SelectionChangeCommitted, cbo分類From.SelectionChangeCommitted, cbo大分類To.SelectionChangeCommitted, cbo大分類From.SelectionChangeCommitted, cbo商品To.SelectionChangeCommitted, cbo商品From.SelectionChangeCommitted, cbo店舗To.SelectionChangeCommitted, cbo店舗From.SelectionChangeCommitted, cbo得意先to.SelectionChangeCommitted, cbo得意先From.SelectionChangeCommitted, cbo担当者To.SelectionChangeCommitted, cbo担当者From.SelectionChangeCommitted, cboクラスTo.SelectionChangeCommitted, cboクラスFrom.SelectionChangeCommitted, cboサイズTo.SelectionChangeCommitted, cboカラーTo.SelectionChangeCommitted, cboサイズFrom.SelectionChangeCommitted, cboカラーFrom.SelectionChangeCommitted, cbo季節To.SelectionChangeCommitted, cbo季節From.SelectionChangeCommitted, cbo仕入先To.SelectionChangeCommitted, cbo仕入先from.SelectionChangeCommitted, cboメーカーTo.SelectionChangeCommitted, cboメーカーFrom.SelectionChangeCommitted
        Dim cbo As ComboBox
        Dim txt As TextBox

        cbo = DirectCast(sender, ComboBox)
        txt = DirectCast(cbo.Tag, TextBox)
        ' Arms the From-to-To copy before resolving, so a combo pick on a From box also fills the
        ' To box when the item allows it.
        mblnCopyFromTo = True
        SelectFromMasterGet(txt, False, cbo.SelectedIndex)

    End Sub

    ''' <summary>
    ''' Date and year-month combos do not list anything. A click just opens the calendar for their
    ''' text box.
    ''' </summary>
    Private Sub cbo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo年月From.Click, cbo年月To.Click, cbo日付From.Click, cbo日付To.Click, cbo年月日From.Click, cbo年月日To.Click
        Dim cbo As ComboBox
        Dim txt As TextBox

        cbo = DirectCast(sender, ComboBox)
        txt = DirectCast(cbo.Tag, TextBox)
        ShowCalendar(txt)
    End Sub


    ''' <summary>
    ''' Switches to single-date mode: the year-month row is hidden, only the From date is shown, and
    ''' both date boxes are reset to today. The name labels are only toggled when the item's
    ''' mintNoteFlag is 0.
    ''' </summary>
    Private Sub sub通常指定()
        lbl年月.Visible = False
        txt年月From.Visible = False
        cbo年月From.Visible = False
        lbl年月から.Visible = False
        txt年月To.Visible = False
        cbo年月To.Visible = False
        If gudt項目Data(C_年月).mintNoteFlag = 0 Then
            lbl年月NmFrom.Visible = False
            lbl年月NmTo.Visible = False
        End If

        lbl日付.Visible = True
        txt日付From.Visible = True
        cbo日付From.Visible = True
        lbl日付から.Visible = False
        txt日付To.Visible = False
        cbo日付To.Visible = False
        If gudt項目Data(C_日付).mintNoteFlag = 0 Then
            lbl日付NmFrom.Visible = True
            lbl日付NmTo.Visible = False
        End If

        ' If the store box is disabled, focus goes to the department box and then moves forward
        ' from the store box. Otherwise focus moves forward from the store box and back one step,
        ' which lands on the control just before that next one in tab order.
        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            SelectNextControl(txt店舗From, True, True, True, True)
        Else
            SelectNextControl(txt店舗From, True, True, True, True)
            SelectNextControl(ActiveControl, False, True, True, True)
        End If

        ' Both dates are reset, including the hidden To date, so a later switch to period mode
        ' starts from a known value.
        txt日付From.Text = Now.ToString("yyyy/MM/dd")
        txt日付To.Text = Now.ToString("yyyy/MM/dd")
    End Sub

    ''' <summary>
    ''' Switches to period mode, showing both the year-month and the date From/To rows. The date
    ''' range is then derived from the year-month boxes.
    ''' </summary>
    Private Sub sub期間指定()
        lbl年月.Visible = True
        txt年月From.Visible = True
        cbo年月From.Visible = True
        lbl年月から.Visible = True
        txt年月To.Visible = True
        cbo年月To.Visible = True
        If gudt項目Data(C_年月).mintNoteFlag = 0 Then
            lbl年月NmFrom.Visible = True
            lbl年月NmTo.Visible = True
        End If

        lbl日付.Visible = True
        txt日付From.Visible = True
        cbo日付From.Visible = True
        lbl日付から.Visible = True
        txt日付To.Visible = True
        cbo日付To.Visible = True
        If gudt項目Data(C_日付).mintNoteFlag = 0 Then
            lbl日付NmFrom.Visible = True
            lbl日付NmTo.Visible = True
        End If

        If txt店舗From.Enabled = False Then
            txt部門From.Focus()
            SelectNextControl(txt店舗From, True, True, True, True)
        Else
            SelectNextControl(txt店舗From, True, True, True, True)
            SelectNextControl(ActiveControl, False, True, True, True)
        End If

        ' The order matters. The start date is computed first, then To is copied from From when
        ' mintToTxtFlag is 0, and only then is the end date computed, so the end date reflects the
        ' copied month.
        subSYyyyMm_To_SDate()
        If gudt項目Data(C_年月).mintToTxtFlag = 0 Then
            txt年月To.Text = txt年月From.Text
        End If
        subEYyyyMm_To_EDate()
    End Sub

    ''' <summary>
    ''' Opens a calendar dialog below the control and writes the chosen day back as yyyy/MM/dd. It
    ''' returns True only when the user confirmed. A disabled control gets False without showing
    ''' anything.
    ''' </summary>
    Public Function ShowCalendar(ByVal sender As Object, Optional owner As IWin32Window = Nothing) As Boolean
        With CType(sender, Control)
            If .Enabled Then
                With New FrmMCalendar.mFrmMCalendar
                    .Text = "年月日の選択"
                    ' PointToScreen of (0, Height) gives the control's bottom-left corner in
                    ' screen coordinates, so the calendar opens directly under it.
                    .Location = CType(sender, Control).PointToScreen(New Point(0, CType(sender, Control).Height))
                    .Ini週開始曜日 = gintIni週開始曜日

                    ' Text that parses as a date preselects that day. Anything else preselects
                    ' today.
                    If IsDate(CType(sender, Control).Text) Then
                        .mclMCalender1.SelectionEnd = CDate(CType(sender, Control).Text)
                    Else
                        .mclMCalender1.SelectionEnd = Today
                    End If

                    .ShowDialog(owner)

                    If .mblnOutFlag Then
                        CType(sender, Control).Text = Format(.mdtmOutDate, "yyyy/MM/dd")
                        ' Makes the control active before moving on, so SelectNextControl starts
                        ' from it even when the calendar was opened from its combo.
                        Me.ActiveControl = CType(sender, Control)
                        SelectNextControl(ActiveControl, True, True, True, True)
                    End If
                    ShowCalendar = .mblnOutFlag
                    .Dispose()
                End With
            Else
                Return False
            End If
        End With
    End Function

    ''' <summary>
    ''' Strips the slashes from both year-month boxes, lets gobj日付管理 compute the range, and writes
    ''' the start day into the From date box. CInt throws if either box is empty or not numeric.
    ''' </summary>
    Public Sub subSYyyyMm_To_SDate()
        gobj日付管理.mintStart年月度 = CInt(Replace(txt年月From.Text, "/", ""))
        gobj日付管理.mintEnd年月度 = CInt(Replace(txt年月To.Text, "/", ""))
        gobj日付管理.Fnc年月範囲取得()
        ' The "0000/00/00" mask slashes an eight-digit number. For example, 12345678 becomes
        ' "1234/56/78".
        txt日付From.Text = Format(gobj日付管理.mintStart月日付, "0000/00/00")
        txt日付From.Refresh()
    End Sub

    ''' <summary>
    ''' Same calculation as subSYyyyMm_To_SDate, but it writes the end day into the To date box.
    ''' Both year-month boxes are read, so both must hold numbers.
    ''' </summary>
    Public Sub subEYyyyMm_To_EDate()
        gobj日付管理.mintStart年月度 = CInt(Replace(txt年月From.Text, "/", ""))
        gobj日付管理.mintEnd年月度 = CInt(Replace(txt年月To.Text, "/", ""))
        gobj日付管理.Fnc年月範囲取得()
        txt日付To.Text = Format(gobj日付管理.mintEnd月日付, "0000/00/00")
        txt日付To.Refresh()
    End Sub

    ''' <summary>
    ''' Fills dtbTax with the per-slip tax totals. Only when that returns rows does it load the
    ''' detail lines and expand them into printable rows. The returned table is empty when the tax
    ''' query finds nothing.
    ''' </summary>
    Private Function GetData(ByRef dtbTax As DataTable) As DataTable
        Dim strErrMsg As String
        Dim strSQL As String
        Dim intCount As Integer

        strErrMsg = ""

        strSQL = MakeTaxSQL()
        GetData = New DataTable
        intCount = GetToDataTable(dtbTax, strSQL)
        ' intCount is overwritten by the detail count when the detail query runs, so the messages
        ' below describe whichever query ran last.
        If 0 < intCount Then
            strSQL = MakeSQL()
            intCount = GetToDataTable(GetData, strSQL)
            GetData = gdtbPrintToNorretra(GetData)
        End If

        ' A count of 0 means nothing matched, and a negative count means the fetch failed. Each
        ' case shows its own warning and still returns the (possibly empty) table.
        If intCount = 0 Then           '該当なし
            strErrMsg = "該当の売上データはありません。"
            MessageBox.Show(strErrMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf intCount < 0 Then       'エラー
            strErrMsg = "売上データの取得に失敗しました。"
            MessageBox.Show(strErrMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

    End Function

    ''' <summary>
    ''' Returns one copy of every detail row for each checked document type (納品書, 控え, 受領書), with
    ''' titles and names filled in. The rows are sorted so each slip's copies come out together.
    ''' </summary>
    Private Function gdtbPrintToNorretra(ByVal src As DataTable) As DataTable
        ' The query returns these name and title columns as single-space placeholders, so they are
        ' made writable and given room for the text written below.
        src.Columns("DENP_TYPE").ReadOnly = False
        src.Columns("TITLE").ReadOnly = False
        src.Columns("TITLE").MaxLength = 256
        src.Columns("KUBN_NM").ReadOnly = False
        src.Columns("KUBN_NM").MaxLength = 256
        src.Columns("TANTO_INI").ReadOnly = False
        src.Columns("TANTO_INI_NM").ReadOnly = False
        src.Columns("TANTO_INI_NM").MaxLength = 256
        src.Columns("TANTO_NM").ReadOnly = False
        src.Columns("TANTO_NM").MaxLength = 256
        src.Columns("TENPO_NM").ReadOnly = False
        src.Columns("TENPO_NM").MaxLength = 256

        ' Clone copies only the structure. dtNorretra collects the repeated rows, and dtSrc
        ' receives them again in sorted order.
        Dim dtSrc As DataTable = src.Clone
        Dim dtNorretra As DataTable = src.Clone

        ' Keys 0, 1 and 2 become DENP_TYPE. Only checked boxes add an entry, so with none checked
        ' the result has no rows.
        Dim dic As New Dictionary(Of Integer, String)
        If chk納品書.Checked Then
            dic.Add(0, "納  品  書")
        End If
        If chk控え.Checked Then
            dic.Add(1, "納  品  書（控）")
        End If
        If chk受領書.Checked Then
            dic.Add(2, "受  領  書")
        End If

        Dim dr As DataRow
        Dim drv As DataRowView
        ' Each source row is overwritten in place and imported once per type. ImportRow copies the
        ' current values, so earlier copies keep their own type and title. For example, 5 rows
        ' with two boxes checked give 10 rows.
        For Each kvp As KeyValuePair(Of Integer, String) In dic
            For Each dr In src.Rows
                dr("DENP_TYPE") = kvp.Key
                dr("TITLE") = kvp.Value
                ' KUBN 1 is labelled 掛売 and every other value 掛返, replacing the 売上/返品 text that
                ' the query produced.
                If CInt(dr("KUBN")) = 1 Then
                    dr("KUBN_NM") = "掛売"
                Else
                    dr("KUBN_NM") = "掛返"
                End If

                ' Every row carries the logged-in staff member's code and name alongside the
                ' slip's own staff member.
                dr("TANTO_INI") = glngIni担当者
                dr("TANTO_INI_NM") = fncGetNM_MyTable(gdtbTanto, glngIni担当者)
                dr("TANTO_NM") = fncGetNM_MyTable(gdtbTanto, dr("TANTO"))
                dr("TENPO_NM") = fncGetNM_MyTable(gdtbTenpo, dr("TENPO"))
                dtNorretra.ImportRow(dr)
            Next
        Next

        Dim dvw As DataView = dtNorretra.DefaultView
        dvw.Sort = "KUBN,TENPO,KYAKU,DDATE,DENP,DENP_TYPE,GYO"
        For Each drv In dvw
            dtSrc.ImportRow(drv.Row)
        Next

        Return dtSrc
    End Function

    ''' <summary>
    ''' Builds the summary query over URTZT rows with DKUBN 101. It totals the amount and tax
    ''' columns per slip and tax rate, keeping only rows with a positive DATA1 rate that are not
    ''' deleted and have a customer.
    ''' </summary>
    Private Function MakeTaxSQL() As String
        Dim w_SQL As New System.Text.StringBuilder
        With w_SQL
            .AppendLine(" select ")
            .AppendLine("   A.KUBN ")
            .AppendLine("  ,A.DDATE ")
            .AppendLine("  ,A.DENP ")
            .AppendLine("  ,A.DATA1 as TAXRATE ")
            .AppendLine("  ,SUM(A.DATA3) as STaxedAmount ")
            .AppendLine("  ,SUM(A.DATA4) as UTaxedAmount ")
            .AppendLine("  ,SUM(A.DATA5) as STax ")
            .AppendLine("  ,SUM(A.DATA6) as UTax ")
            .AppendLine("  ,SUM(A.DATA7) as HTaxedAmount ")
            .AppendLine(" from URTZT A ")
            .AppendLine(" where ")
            ' The company code is concatenated straight into the SQL text.
            .AppendLine("      A.KAISYA = " & gintIni会社)
            .AppendLine("  and A.DKUBN = 101 ")
            .AppendLine("  and A.DATA1 > 0 ")
            .AppendLine("  and A.DELDATE = 0 ")
            .AppendLine("  and A.KYAKU > 0 ")

            ' Adds the screen-driven conditions that MakeSQL also uses. Both queries alias their
            ' main table as A, so the same condition text applies to each.
            .AppendLine(MakeWhereSQL())

            .AppendLine(" GROUP BY A.KUBN, A.DDATE, A.DENP, A.DATA1 ")

            MakeTaxSQL = .ToString

        End With
    End Function

    ''' <summary>
    ''' Builds the detail query in Oracle syntax (NVL, DECODE, (+) outer joins). It reads URTZM
    ''' lines joined to product, customer, department and the slip header in URTZT. Columns selected
    ''' as ' ' or 0 are placeholders that gdtbPrintToNorretra fills in.
    ''' </summary>
    Private Function MakeSQL() As String
        Dim w_SQL As New System.Text.StringBuilder
        With w_SQL
            .AppendLine(" select ")
            .AppendLine("   NVL(A.KUBN    ,0 ) AS KUBN    ")
            .AppendLine("  ,DECODE(A.KUBN ,1 ,'売上', '返品') AS KUBN_NM ")
            .AppendLine("  ,NVL(A.TENPO   ,0 ) AS TENPO   ")
            .AppendLine("  ,' ' AS TENPO_NM    ")

            .AppendLine("  ,NVL(D.NM   ,' '  ) AS KMF_NM ")
            .AppendLine("  ,' ' AS TITLE    ")
            .AppendLine("  ,0 AS DENP_TYPE    ")
            ' RNUM numbers the lines of each slip from 1 in GYO order.
            .AppendLine("  ,ROW_NUMBER() OVER (PARTITION BY A.DENP ORDER BY A.GYO) AS RNUM")
            .AppendLine("  ,NVL(D.ZIPCD,' '  ) AS KMF_ZIPCD ")
            .AppendLine("  ,NVL(D.ADDR1 || D.ADDR2,' '  ) AS KMF_ADDR ")
            .AppendLine("  ,NVL(D.TEL  ,' '  ) AS KMF_TEL ")

            .AppendLine("  ,NVL(A.UKINS   ,0 ) AS UKINS  ")
            .AppendLine("  ,NVL(A.URKEIS  ,0 ) AS URKEIS ")
            .AppendLine("  ,NVL(A.NEBKS   ,0 ) AS NEBKS  ")
            .AppendLine("  ,NVL(D.SKUBN1  ,0 ) AS SKUBN1 ")
            .AppendLine("  ,NVL(D.SKUBN2  ,0 ) AS SKUBN2 ")
            .AppendLine("  ,NVL(D.SKUBN3  ,0 ) AS SKUBN3 ")

            .AppendLine("  ,NVL(A.DDATE   ,0 ) AS DDATE  ")
            .AppendLine("  ,NVL(A.DENP    ,0 ) AS DENP   ")
            .AppendLine("  ,NVL(A.KYAKU   ,0 ) AS KYAKU  ")
            .AppendLine("  ,NVL(A.GYO     ,0 ) AS GYO    ")
            .AppendLine("  ,NVL(A.TANTO   ,0 ) AS TANTO  ")
            .AppendLine("  ,' ' AS TANTO_NM    ")
            .AppendLine("  ,NVL(A.JAN     ,0 ) AS JAN    ")

            .AppendLine("  ,NVL(B.NM     ,' ') AS JAN_NM   ")
            .AppendLine("  ,NVL(B.TANI   ,0  ) AS TANI     ")
            .AppendLine("  ,NVL(F.NM     ,' ') AS BUMON_NM ")
            .AppendLine("  ,NVL(A.KOSU    ,0 ) AS KOSU   ")
            ' TAXKUBN 0 selects URKIN/URKEI. Any other value selects the URKINS/URKEIS columns.
            .AppendLine("  ,DECODE(A.TAXKUBN, 0, A.URKIN ,A.URKINS) AS URKIN_N ")
            .AppendLine("  ,DECODE(A.TAXKUBN, 0, A.URKEI, A.URKEIS) AS URKEI_N ")

            .AppendLine("  ,NVL(A.SKEIANBN ,0 ) AS SKEIANBN ")
            .AppendLine("  ,NVL(A.MIXANBN  ,0 ) AS MIXANBN  ")
            .AppendLine("  ,DECODE(A.JAN, 0, 0, 1) AS FLG_NM ")

            .AppendLine("  ,NVL(G.DATA2   ,0 ) AS TKOSU   ")
            .AppendLine("  ,NVL(G.DATA3   ,0 ) AS TURIAGE  ")
            .AppendLine("  ,NVL(G.DATA6   ,0 ) AS S_NEBK  ")
            .AppendLine("  ,NVL(G.DATA10  ,0 ) AS TAX ")
            .AppendLine("  ,NVL(G.DATA11  ,0 ) AS UTIZEI")
            .AppendLine("  ,NVL(G.MEMO1 , ' ') AS MEMO1 ")

            .AppendLine("  ,NVL(A.S_DATE  ,0 ) AS S_DATE  ")
            .AppendLine("  ,NVL(A.UTIME   ,0 ) AS UTIME  ")
            ' Slips with TAXKUBN 2 always report TAXNO 0.
            .AppendLine("  ,DECODE(A.TAXKUBN, 2, 0 , NVL(A.TAXNO, 0)) AS TAXNO ")
            .AppendLine("  ,NVL(A.TAXRATE ,0 ) AS TAXRATE  ")
            .AppendLine("  ,0 AS TANTO_INI    ")
            .AppendLine("  ,' ' AS TANTO_INI_NM    ")

            ' G is an inner join on the slip keys below, restricted to header rows (DKUBN 0), so
            ' lines without a matching live header are dropped. B, D and F are outer joins and
            ' fall back to the NVL defaults.
            .AppendLine(" from URTZM A, SYOHN B, KMF D, BUMON F, URTZT G")
            .AppendLine(" where ")
            .AppendLine("      A.KAISYA = " & gintIni会社)
            .AppendLine("  and A.BGYO = 0 ")
            .AppendLine("  and A.DELDATE = 0 ")
            .AppendLine("  and A.KYAKU > 0 ")

            .AppendLine("  and A.KAISYA  = G.KAISYA ")
            .AppendLine("  and A.S_DATE  = G.S_DATE ")
            .AppendLine("  and A.TENPO  = G.TENPO ")
            .AppendLine("  and A.REGNO  = G.REGNO")
            .AppendLine("  and A.KUBN  = G.KUBN ")
            .AppendLine("  and A.KYAKU  = G.KYAKU ")
            .AppendLine("  and A.DDATE  = G.DDATE ")
            .AppendLine("  and A.DENP  = G.DENP ")
            .AppendLine("  and G.DKUBN = 0 ")
            .AppendLine("  and G.DELDATE = 0 ")


            .AppendLine(MakeWhereSQL())

            .AppendLine("  and A.KAISYA = B.KAISYA(+)")
            ' When gintSyohnTenpoLock is 1, products are looked up under store 0 for every store.
            ' Otherwise each line uses its own store's product record.
            If gintSyohnTenpoLock = 1 Then
                .AppendLine("  and 0 = B.TENPO(+)")
            Else
                .AppendLine("  and A.TENPO  = B.TENPO(+)")
            End If
            .AppendLine("  and A.JAN    = B.CD(+)")

            .AppendLine("  and A.KAISYA = D.KAISYA(+)")
            .AppendLine("  and A.CCD = D.CCD(+)")
            .AppendLine("  and A.KAISYA = F.KAISYA(+)")
            .AppendLine("  and A.BUMON  = F.CD(+)")

            ' This ordering matches the leading sort keys in gdtbPrintToNorretra, which sorts the
            ' rows again after adding DENP_TYPE.
            .AppendLine(" ORDER BY A.KUBN, A.TENPO, A.KYAKU, A.DDATE, A.DENP, A.GYO ")

            MakeSQL = .ToString

        End With
    End Function

End Class
