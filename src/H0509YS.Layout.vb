Option Strict Off
Option Explicit On

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports MyLib.ReportUtil
Imports MyLib.ModConstants
Imports MyLib.ModFormControls
Imports MyLib.ModFunctions
Imports MyLib.ModPG
Imports MyLib.ModProcedures
Imports MyLib
#Region "インポート"
Imports common.cBASE
#End Region

Partial Public Class H0509YS
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Lays out every active condition row from gudt項目Data. Entry 0 only supplies the title.
    ''' Entries 1 to 20 map by position to fixed rows, from 1 (店舗) to 20 (年月日). Any entry past 20
    ''' matches no Case and is ignored. Besides placement, sizes and default values, it leaves
    ''' mtxtBoxFirst and mtxtBoxLast pointing at the shown inputs with the lowest and highest
    ''' TabIndex.
    ''' </summary>
    Public Sub sub画面項目セット処理()

        ' intFirstTabIndex holds the lowest TabIndex seen so far. Starting at 99
        ' means a box can only become mtxtBoxFirst if its TabIndex is 98 or less, which needs a
        ' mintIndex of 49 or less. If no shown box qualifies, mtxtBoxFirst keeps whatever it held
        ' before this call.
        Dim intFirstTabIndex As Integer
        ' Both trackers live only for this call, so each call starts the comparison afresh. The
        ' chosen boxes survive only through mtxtBoxFirst and mtxtBoxLast, which this method
        ' assigns but does not declare. They therefore keep their values between calls, and also
        ' for any row this call never reaches.
        Dim intLastTabIndex As Integer
        ' intItemNo is the table position being processed, and it alone selects the row's controls
        ' in the Select Case below.
        Dim intItemNo As Integer

        '初期値
        intFirstTabIndex = 99
        ' intLastTabIndex holds the highest TabIndex seen so far, used for
        ' mtxtBoxLast. Starting at 0 lets any counted box with TabIndex 1 or more win. If nothing
        ' is counted, mtxtBoxLast keeps its previous value.
        intLastTabIndex = 0


        ' Trim turns Nothing into an empty string, so a null or blank memo on entry 0 keeps the
        ' designer title. The table needs at least one element, or reading entry 0 throws.
        If Trim(gudt項目Data(0).mstrMemo1) <> "" Then
            ' Trim runs once for the test and again for the assignment, so the caption appears
            ' without leading or trailing spaces. For example, a memo of "  Sales list  " shows as
            ' "Sales list". A memo made only of spaces counts as blank and leaves the designer
            ' title in place.
            lblTitle.Text = Trim(gudt項目Data(0).mstrMemo1)
        End If

        ' Starts at 1 because entry 0 is the title record. With a one-element table the loop body
        ' never runs, and neither focus field changes.
        For intItemNo = 1 To gudt項目Data.Length - 1
            ' With binds to the array element itself, so each .field below reads the entry as it
            ' stands at that moment. That includes mintToTxtFlag after some rows reset it, and any
            ' change a _Sub helper makes to the entry before the first/last checks read it again.
            With gudt項目Data(intItemNo)
                ' The table position alone decides which controls an entry drives, so reordering
                ' gudt項目Data moves settings onto the wrong row. Tab order comes from mintIndex,
                ' not from position.
                Select Case intItemNo
                    ' Only this branch reads gintIni処理店舗. That value chooses between table
                    ' defaults and a fixed store, and it also gates every first/last check of this
                    ' row. The store row's part in focus tracking therefore depends on a global as
                    ' well as on the entry's own flags.
                    Case C_店舗
                        ' A zero mintFlag leaves the row's controls as they already are. Nothing
                        ' in this method hides a control that was shown before.
                        If .mintFlag <> 0 Then
                            ' The caption is written before the Left chain below reads
                            ' lbl店舗.Width. If the label sizes itself to its text, the chain is
                            ' measured from the width of the new caption rather than the
                            ' designer's.
                            lbl店舗.Text = .mstrName
                            ' Each row takes two consecutive tab slots. For example, mintIndex 3
                            ' gives From 5 and To 6. mintIndex must be 1 or more: 0 gives -1, and
                            ' a negative TabIndex makes the setter throw
                            ' ArgumentOutOfRangeException. Two active rows with the same mintIndex
                            ' get the same tab slots.
                            Me.txt店舗From.TabIndex = (.mintIndex * 2) - 1 'TabInedex設定
                            ' Both boxes get TabStop True even when the To box ends up hidden.
                            ' Windows Forms skips controls that are not visible when the user
                            ' presses Tab, so the To stop only takes effect once the range side is
                            ' shown.
                            Me.txt店舗From.TabStop = True
                            Me.txt店舗To.TabIndex = .mintIndex * 2
                            Me.txt店舗To.TabStop = True
                            '入力項目のサイズ
                            Me.txt店舗From.NnsMaxByte = .mintNnsMaxByte
                            ' From and To receive the same mintNnsMaxByte, so the two ends of a
                            ' range always carry the same input limits. No row can give its To box
                            ' a wider limit than its From box.
                            Me.txt店舗To.NnsMaxByte = .mintNnsMaxByte
                            'VB6のLen(str)の代替であるが、True、Falseで結果が異なる時がある
                            Me.txt店舗From.MaxLength = .mintNnsMaxByte
                            Me.txt店舗To.MaxLength = .mintNnsMaxByte
                            '入力項目に最大入力数
                            Me.txt店舗From.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            ' The power is computed as a Double and converted on assignment, which
                            ' Option Strict Off allows without a cast. For example, mintNnsMaxByte
                            ' 5 gives 99999 and 3 gives 999. A value of 0 gives 10^0 - 1, which is
                            ' 0.
                            Me.txt店舗To.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            'XPでのVisible不具合対応
                            lbl店舗.Top = .mintPosY
                            ' Every control of the row takes the same Top from mintPosY,
                            ' overwriting the designer value. The label, both boxes, both pickers
                            ' and the range marker therefore line up on one line wherever the
                            ' table places the row.
                            Me.txt店舗From.Top = .mintPosY
                            cbo店舗From.Top = .mintPosY
                            lbl店舗から.Top = .mintPosY
                            Me.txt店舗To.Top = .mintPosY
                            cbo店舗To.Top = .mintPosY
                            ' The chain starts here. With mintPosX 20 and a label 80 wide,
                            ' txt店舗From lands at 100. Every later Left in this row is derived from
                            ' that position plus the widths in between.
                            lbl店舗.Left = .mintPosX
                            ' Unlike the other rows, which use fixed offsets C_Left_A to C_Left_E
                            ' from mintPosX, the store row chains each control off the previous
                            ' one's Left plus Width. Widening a store control shifts everything to
                            ' its right.
                            Me.txt店舗From.Left = lbl店舗.Left + lbl店舗.Width
                            ' The picker starts where the From box ends. Continuing the example, a
                            ' From box 60 wide at 100 puts cbo店舗From at 160.
                            cbo店舗From.Left = Me.txt店舗From.Left + Me.txt店舗From.Width
                            ' The range marker follows the From picker. With a picker 20 wide at
                            ' 160, the marker sits at 180.
                            lbl店舗から.Left = cbo店舗From.Left + cbo店舗From.Width
                            ' The extra 2 leaves a small gap between the range marker label and
                            ' the To box.
                            Me.txt店舗To.Left = lbl店舗から.Left + lbl店舗から.Width + 2
                            ' The To picker follows the To box, whose Left already includes the
                            ' 2-unit gap. With the marker at 180 and 20 wide, txt店舗To is at 202,
                            ' and a To box 60 wide puts cbo店舗To at 262.
                            cbo店舗To.Left = Me.txt店舗To.Left + Me.txt店舗To.Width
                            ' Here the name and note labels sit directly under the From box, at
                            ' its Top plus Height, rather than at the fixed C_Top_A the other rows use.
                            lbl店舗NmFrom.Top = Me.txt店舗From.Top + Me.txt店舗From.Height
                            ' The To name label shares the From label's Top, so both names sit on
                            ' one line directly beneath the boxes. That line follows whatever
                            ' Height the From box has.
                            lbl店舗NmTo.Top = lbl店舗NmFrom.Top
                            lbl店舗Note.Top = lbl店舗NmFrom.Top
                            lbl店舗NmFrom.Left = Me.txt店舗From.Left
                            ' The To name label is aligned under the To box, so it also moves
                            ' whenever any width earlier in the chain changes.
                            lbl店舗NmTo.Left = Me.txt店舗To.Left
                            ' The note and the From name label end up with the same Top and Left,
                            ' so they overlap exactly. That is why the note-flag test below shows
                            ' one of them and hides the other.
                            lbl店舗Note.Left = Me.txt店舗From.Left
                            ' Cleared so names or notes from an earlier layout do not remain on
                            ' screen for this row.
                            lbl店舗NmFrom.Text = ""
                            lbl店舗NmTo.Text = ""
                            ' Clearing the text does not hide the label. For a note flag other
                            ' than 1, a note label that an earlier layout made visible stays on
                            ' screen, now blank.
                            lbl店舗Note.Text = ""
                            lbl店舗.Visible = True
                            Me.txt店舗From.Visible = True
                            ' The From side is shown for every nonzero mintFlag on this row,
                            ' including the fixed-store and delegated cases further down. Only the
                            ' To side depends on which branch is taken below.
                            cbo店舗From.Visible = True
                            ' The From name label is shown before the note check. With
                            ' mintNoteFlag 2 it therefore stays visible, and only flag 1 hides it
                            ' again.
                            lbl店舗NmFrom.Visible = True
                            ' Flag 2 adds nothing. Flag 1 puts the note text in the place the name
                            ' labels use, so both name labels are hidden. Any other value shows
                            ' the From name, and the To name only for a range.
                            If .mintNoteFlag = 2 Then
                            ' Flag 2 leaves the note label and the To name label in whatever
                            ' Visible state they already had. Their texts were cleared above, so
                            ' nothing stale is printed.
                            ElseIf .mintNoteFlag = 1 Then
                                lbl店舗Note.Visible = True
                                ' The note shows mstrNoteContents exactly as stored, with no
                                ' trimming. A Nothing value leaves the label blank, because a
                                ' Windows Forms label treats a null Text as empty.
                                lbl店舗Note.Text = .mstrNoteContents
                                lbl店舗NmFrom.Visible = False
                                lbl店舗NmTo.Visible = False
                            Else
                                lbl店舗NmFrom.Visible = True
                                ' Only a range shows the To name. For a single value, its Visible
                                ' state is left unchanged here rather than forced to False.
                                If .mintToTxtFlag = 1 Then
                                    lbl店舗NmTo.Visible = True
                                End If
                            End If

                            'ItabStopはクリックされた店舗のTabindeｘから開始
                            '開始時の店舗のフォーカス

                            If gintIni処理店舗 = 99999 Then

                                ' An editable range with configured defaults needs mintFlag 1 and
                                ' mintToTxtFlag 1 together. Every other nonzero combination goes
                                ' to Sub画面項目セット店舗_Sub as a single value.
                                If .mintFlag = 1 And .mintToTxtFlag = 1 Then

                                    ' The marker, the To box and the To picker are made visible
                                    ' only in this branch. A store row laid out for a fixed store,
                                    ' or handed to Sub画面項目セット店舗_Sub, gets no To side from this
                                    ' method.
                                    lbl店舗から.Visible = True
                                    Me.txt店舗To.Visible = True
                                    ' The To picker becomes visible together with its box, so a
                                    ' range offers both typing and picking on the To side.
                                    cbo店舗To.Visible = True
                                    ' "####0" gives at least one digit and no leading zeros: 0
                                    ' becomes "0" and 42 becomes "42". The number of # signs does
                                    ' not cap the digits, so 1234567 still appears in full.
                                    Me.txt店舗From.Text = Format(.mlngInitFrom, "####0")
                                    ' Both ends come from the table. For example, mlngInitFrom 1
                                    ' and mlngInitTo 999 show as "1" and "999".
                                    Me.txt店舗To.Text = Format(.mlngInitTo, "####0")
                                Else
                                    ' This assignment writes back into the table entry, not into a
                                    ' local copy. The first/last checks below and any later reader
                                    ' of gudt項目Data will treat this row as a single value with no
                                    ' To box.
                                    .mintToTxtFlag = 0
                                    ' This branch writes no default text of its own. The From box
                                    ' keeps the text it already had unless Sub画面項目セット店舗_Sub sets
                                    ' it.
                                    Call Sub画面項目セット店舗_Sub()
                                End If
                            Else
                                ' Both ends get the same store, so the range covers that one
                                ' store. From and its picker are disabled so the value cannot be
                                ' changed. The To name label is hidden because it would repeat the
                                ' From name.
                                Me.txt店舗From.Text = Format(gintIni処理店舗, "####0")
                                ' Both boxes show the same number, for example 15 as "15". The To
                                ' box gets its text even though this branch does not make it
                                ' visible.
                                Me.txt店舗To.Text = Format(gintIni処理店舗, "####0")
                                ' No line in this method sets Enabled back to True. A later call
                                ' of this method with table defaults therefore does not re-enable
                                ' these two controls by itself.
                                Me.txt店舗From.Enabled = False
                                cbo店舗From.Enabled = False
                                lbl店舗NmTo.Visible = False
                            End If
                            '関数が呼ばれる度にintFirstTabIndexに一番若いIndex入れる
                            'data_Sentaku_baseの変更によりTabindexが設定されるため処理店舗の場合は行う
                            If .mintFlag = 1 AndAlso intFirstTabIndex > Me.txt店舗From.TabIndex AndAlso gintIni処理店舗 = 99999 Then
                                ' Only reached while no store is fixed and mintFlag is 1, so a
                                ' delegated store row with mintFlag 2 never becomes the first
                                ' input.
                                mtxtBoxFirst = Me.txt店舗From
                                ' The comparison is strict, so a later row with the same TabIndex
                                ' does not take over. On a tie, the box from the lower table
                                ' position stays first.
                                intFirstTabIndex = Me.txt店舗From.TabIndex
                            End If
                            ' The To box counts only while mintToTxtFlag is still 1. The reset
                            ' above clears it for every non-range store row.
                            If .mintToTxtFlag = 1 AndAlso intFirstTabIndex > Me.txt店舗To.TabIndex AndAlso gintIni処理店舗 = 99999 Then
                                ' Take a range with mintIndex 1. From takes slot 1 above and
                                ' intFirstTabIndex drops to 1, so the To box at 2 fails this test
                                ' and mtxtBoxFirst stays on From.
                                mtxtBoxFirst = Me.txt店舗To
                                intFirstTabIndex = Me.txt店舗To.TabIndex
                            End If
                            ' A larger TabIndex replaces the current last input. From is compared
                            ' before To, so for one row To wins, being one higher.
                            If .mintFlag = 1 AndAlso intLastTabIndex < Me.txt店舗From.TabIndex AndAlso gintIni処理店舗 = 99999 Then
                                ' Starting from 0, a range with mintIndex 1 first sets the last
                                ' box to From at 1. The To check that follows then moves it to To
                                ' at 2.
                                mtxtBoxLast = Me.txt店舗From
                                intLastTabIndex = Me.txt店舗From.TabIndex
                            End If
                            ' The strict < keeps the earlier row on a tie here too. If two rows
                            ' reach the same highest TabIndex, the one at the lower table position
                            ' remains last.
                            If .mintToTxtFlag = 1 AndAlso intLastTabIndex < Me.txt店舗To.TabIndex AndAlso gintIni処理店舗 = 99999 Then
                                mtxtBoxLast = Me.txt店舗To
                                intLastTabIndex = Me.txt店舗To.TabIndex
                            End If
                        End If
                    ' The year-month row shows its picker whenever mintFlag is nonzero. A single
                    ' value starts at the current month, not at the configured default.
                    Case C_年月
                        ' A zero mintFlag skips the whole layout of this row. Unlike the store
                        ' row, though, the first/last checks after End If still run, and they read
                        ' the TabIndex values the boxes already had.
                        If .mintFlag <> 0 Then
                            ' The caption comes from the table. Unlike the store row, no later
                            ' position in this branch depends on this label's width.
                            lbl年月.Text = .mstrName
                            ' Same two-slot rule as the other rows: mintIndex 2 gives From 3 and
                            ' To 4.
                            txt年月From.TabIndex = (.mintIndex * 2) - 1 'TabInedex設定
                            ' Both slots are assigned even for a single value. The To box holds
                            ' its slot while hidden, but Tab cannot reach it until something shows
                            ' it.
                            txt年月From.TabStop = True
                            txt年月To.TabIndex = (.mintIndex * 2)
                            txt年月To.TabStop = True
                            '入力項目のサイズ
                            txt年月From.NnsMaxByte = .mintNnsMaxByte
                            ' MaxLength is set from the same byte count as NnsMaxByte, so typed
                            ' length and the numeric ceiling agree. For example, 6 allows six
                            ' characters and a value up to 999999.
                            txt年月From.MaxLength = .mintNnsMaxByte
                            txt年月To.NnsMaxByte = .mintNnsMaxByte
                            txt年月To.MaxLength = .mintNnsMaxByte
                            '入力項目に最大入力数
                            txt年月From.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            txt年月To.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            'XPでのVisible不具合対応
                            lbl年月.Top = .mintPosY
                            txt年月From.Top = .mintPosY
                            cbo年月From.Top = .mintPosY
                            lbl年月から.Top = .mintPosY
                            txt年月To.Top = .mintPosY
                            ' The To box and both pickers are positioned even for a single value,
                            ' so the To side is already in place if anything shows it later.
                            cbo年月To.Top = .mintPosY

                            lbl年月.Left = .mintPosX
                            ' Every row after the store row places controls at fixed offsets from
                            ' mintPosX. The C_Left constants must leave room for each control's
                            ' width, or neighbouring controls overlap.
                            txt年月From.Left = .mintPosX + C_Left_A
                            ' The From box is placed at a fixed offset whatever the label's width.
                            ' A caption wider than C_Left_A therefore runs into the box.
                            cbo年月From.Left = .mintPosX + C_Left_B
                            lbl年月から.Left = .mintPosX + C_Left_C
                            txt年月To.Left = .mintPosX + C_Left_D
                            cbo年月To.Left = .mintPosX + C_Left_E
                            ' The name and note line sits a fixed C_Top_A below the row's Top.
                            ' This is independent of the box Height, which the store row uses for
                            ' the same purpose.
                            lbl年月NmFrom.Top = .mintPosY + C_Top_A
                            lbl年月NmTo.Top = .mintPosY + C_Top_A
                            lbl年月Note.Top = .mintPosY + C_Top_A
                            lbl年月NmFrom.Left = .mintPosX + C_Left_A
                            lbl年月NmTo.Left = .mintPosX + C_Left_D
                            ' Here too the note shares its Top and Left with the From name label.
                            ' The two overlap, and the flag logic below keeps only one of them
                            ' visible.
                            lbl年月Note.Left = .mintPosX + C_Left_A
                            ' All three texts are cleared before any branch runs. A row whose note
                            ' flag is 2 therefore shows no stale names or notes, even if those
                            ' labels stay visible.
                            lbl年月NmFrom.Text = ""
                            lbl年月NmTo.Text = ""
                            lbl年月Note.Text = ""
                            lbl年月.Visible = True
                            txt年月From.Visible = True
                            ' The From picker is shown for any nonzero flag, so even a single
                            ' year-month value can be chosen from the picker.
                            cbo年月From.Visible = True
                            ' With no To box, mlngInitFrom is not used. The From box gets the
                            ' current year and month as yyyy/MM.
                            If .mintToTxtFlag = 1 Then
                                lbl年月から.Visible = True
                                txt年月To.Visible = True
                                cbo年月To.Visible = True
                                ' "0000/00" pads to six digits and inserts a literal slash: 123456
                                ' becomes "1234/56" and 5 becomes "0000/05". A value longer than
                                ' six digits keeps its extra digits on the left, so 1234567
                                ' becomes "12345/67".
                                txt年月From.Text = Format(.mlngInitFrom, "0000/00")
                                ' The numeric pattern here always writes a literal slash. In the
                                ' single-value branch below, the "/" inside "yyyy/MM" is a date
                                ' format character instead. It becomes the current culture's date
                                ' separator, so on a culture that uses "-" the box shows year and
                                ' month joined by a hyphen.
                                txt年月To.Text = Format(.mlngInitTo, "0000/00")
                            Else
                                'VB6処理なし
                                txt年月From.Text = Today.ToString("yyyy/MM")
                            End If
                            ' For flag 1, this block and the If/ElseIf below both run. Together
                            ' they show the note and hide both name labels. This first pass leaves
                            ' the To name label alone.
                            If .mintNoteFlag = 1 Then
                                lbl年月Note.Visible = True
                                lbl年月Note.Text = .mstrNoteContents
                                lbl年月NmFrom.Visible = False
                            End If
                            ' Flag 2 leaves every label under the row in its current Visible
                            ' state. Their texts were already cleared above.
                            If .mintNoteFlag = 2 Then
                            ElseIf .mintNoteFlag = 1 Then
                                lbl年月Note.Visible = True
                                lbl年月Note.Text = .mstrNoteContents
                                lbl年月NmFrom.Visible = False
                                lbl年月NmTo.Visible = False
                            Else
                                lbl年月NmFrom.Visible = True
                                If .mintToTxtFlag = 1 Then
                                    lbl年月NmTo.Visible = True
                                End If
                            End If
                        End If
                        '関数が呼ばれる度にintFirstTabIndexに一番若いIndex入れる
                        'data_Sentaku_baseの変更によりTabindexが設定されるため処理店舗の場合は行う
                        If .mintFlag = 1 AndAlso intFirstTabIndex > txt年月From.TabIndex Then
                            ' The first/last checks for this row run even when mintFlag is 0. Only
                            ' mintFlag 1 admits the From box, and only mintToTxtFlag 1 admits the
                            ' To box.
                            mtxtBoxFirst = txt年月From
                            ' If an earlier row already set intFirstTabIndex to a lower slot, this
                            ' row's From box is passed over even though it is visible.
                            intFirstTabIndex = txt年月From.TabIndex
                        End If
                        ' When mintFlag is 0, this call assigned no TabIndex to the row. A
                        ' zero-flag row with mintToTxtFlag 1 is therefore compared using the value
                        ' the To box already had, from the designer or an earlier call.
                        If .mintToTxtFlag = 1 AndAlso intFirstTabIndex > txt年月To.TabIndex Then
                            mtxtBoxFirst = txt年月To
                            intFirstTabIndex = txt年月To.TabIndex
                        End If
                        ' For a range row, From is checked before To. When the row holds the
                        ' highest slots, To, one slot higher, ends up as the last box.
                        If .mintFlag = 1 AndAlso intLastTabIndex < txt年月From.TabIndex Then
                            mtxtBoxLast = txt年月From
                            intLastTabIndex = txt年月From.TabIndex
                        End If
                        If .mintToTxtFlag = 1 AndAlso intLastTabIndex < txt年月To.TabIndex Then
                            mtxtBoxLast = txt年月To
                            intLastTabIndex = txt年月To.TabIndex
                        End If

                    ' The date row takes its defaults from the table in both range and single
                    ' modes.
                    Case C_日付
                        ' The layout mirrors the year-month row step for step. The differences are
                        ' the eight-digit pattern and where a single value gets its default.
                        If .mintFlag <> 0 Then
                            lbl日付.Text = .mstrName
                            txt日付From.TabIndex = (.mintIndex * 2) - 1 'TabInedex設定
                            txt日付From.TabStop = True
                            txt日付To.TabIndex = (.mintIndex * 2)
                            txt日付To.TabStop = True
                            '入力項目のサイズ
                            txt日付From.NnsMaxByte = .mintNnsMaxByte
                            ' MaxLength and NnsMaxByte come from the same value. For example,
                            ' mintNnsMaxByte 8 limits typing to eight characters and sets a
                            ' ceiling of 99999999.
                            txt日付From.MaxLength = .mintNnsMaxByte
                            txt日付To.NnsMaxByte = .mintNnsMaxByte
                            txt日付To.MaxLength = .mintNnsMaxByte
                            '入力項目に最大入力数
                            txt日付From.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            txt日付To.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            'XPでのVisible不具合対応
                            lbl日付.Top = .mintPosY
                            txt日付From.Top = .mintPosY
                            cbo日付From.Top = .mintPosY
                            lbl日付から.Top = .mintPosY
                            txt日付To.Top = .mintPosY
                            cbo日付To.Top = .mintPosY
                            lbl日付.Left = .mintPosX
                            txt日付From.Left = .mintPosX + C_Left_A
                            cbo日付From.Left = .mintPosX + C_Left_B
                            lbl日付から.Left = .mintPosX + C_Left_C
                            txt日付To.Left = .mintPosX + C_Left_D
                            cbo日付To.Left = .mintPosX + C_Left_E
                            lbl日付NmFrom.Top = .mintPosY + C_Top_A
                            lbl日付NmTo.Top = .mintPosY + C_Top_A
                            lbl日付Note.Top = .mintPosY + C_Top_A
                            lbl日付NmFrom.Left = .mintPosX + C_Left_A
                            lbl日付NmTo.Left = .mintPosX + C_Left_D
                            lbl日付Note.Left = .mintPosX + C_Left_A
                            lbl日付NmFrom.Text = ""
                            lbl日付NmTo.Text = ""
                            lbl日付Note.Text = ""
                            lbl日付.Visible = True
                            txt日付From.Visible = True
                            cbo日付From.Visible = True
                            ' Both branches format mlngInitFrom the same way. mintToTxtFlag
                            ' decides only whether the To side appears and whether mlngInitTo is
                            ' used.
                            If .mintToTxtFlag = 1 Then
                                lbl日付から.Visible = True
                                txt日付To.Visible = True
                                cbo日付To.Visible = True
                                ' "0000/00/00" pads to eight digits and inserts literal slashes:
                                ' 12345678 becomes "1234/56/78" and 0 becomes "0000/00/00".
                                txt日付From.Text = Format(.mlngInitFrom, "0000/00/00")
                                ' Short values are padded on the left and are not read as a day.
                                ' For example, mlngInitTo 20 shows as "0000/00/20".
                                txt日付To.Text = Format(.mlngInitTo, "0000/00/00")
                            Else
                                ' Unlike the year-month row, a single date starts from
                                ' mlngInitFrom rather than today.
                                txt日付From.Text = Format(.mlngInitFrom, "0000/00/00")
                            End If
                            ' Flag 1 passes through this If and through the ElseIf below. The
                            ' second pass also hides the To name label, which this first pass
                            ' leaves untouched.
                            If .mintNoteFlag = 1 Then
                                lbl日付Note.Visible = True
                                lbl日付Note.Text = .mstrNoteContents
                                lbl日付NmFrom.Visible = False
                            End If
                            If .mintNoteFlag = 2 Then
                            ElseIf .mintNoteFlag = 1 Then
                                lbl日付Note.Visible = True
                                lbl日付Note.Text = .mstrNoteContents
                                lbl日付NmFrom.Visible = False
                                lbl日付NmTo.Visible = False
                            Else
                                ' Any flag other than 1 or 2 shows the From name label. The To
                                ' name label follows only for a range.
                                lbl日付NmFrom.Visible = True
                                If .mintToTxtFlag = 1 Then
                                    lbl日付NmTo.Visible = True
                                End If
                            End If
                        End If
                        '関数が呼ばれる度にintFirstTabIndexに一番若いIndex入れる
                        'data_Sentaku_baseの変更によりTabindexが設定されるため処理店舗の場合は行う
                        If .mintFlag = 1 AndAlso intFirstTabIndex > txt日付From.TabIndex Then
                            mtxtBoxFirst = txt日付From
                            intFirstTabIndex = txt日付From.TabIndex
                        End If
                        ' As on the year-month row, these checks sit outside the mintFlag test. A
                        ' zero-flag date row with mintToTxtFlag 1 can therefore make a box that
                        ' this call never showed the first or last input.
                        If .mintToTxtFlag = 1 AndAlso intFirstTabIndex > txt日付To.TabIndex Then
                            mtxtBoxFirst = txt日付To
                            intFirstTabIndex = txt日付To.TabIndex
                        End If
                        If .mintFlag = 1 AndAlso intLastTabIndex < txt日付From.TabIndex Then
                            mtxtBoxLast = txt日付From
                            intLastTabIndex = txt日付From.TabIndex
                        End If
                        If .mintToTxtFlag = 1 AndAlso intLastTabIndex < txt日付To.TabIndex Then
                            mtxtBoxLast = txt日付To
                            intLastTabIndex = txt日付To.TabIndex
                        End If

                    ' Rows 4 and 5 always show From, its picker and, for a range, the To side
                    ' whenever mintFlag is nonzero. They have no delegated path, so mintFlag 2
                    ' behaves like 1 for layout.
                    Case C_大分
                        ' Any nonzero flag lays this row out the same way. Flags 1 and 2 differ
                        ' only in the checks after End If, where the From box is admitted for flag
                        ' 1 alone.
                        If .mintFlag <> 0 Then
                            lbl大分類.Text = .mstrName
                            Me.txt大分類From.TabIndex = (.mintIndex * 2) - 1 'TabInedex設定
                            Me.txt大分類From.TabStop = True
                            Me.txt大分類To.TabIndex = (.mintIndex * 2)
                            Me.txt大分類To.TabStop = True
                            '入力項目のサイズ
                            Me.txt大分類From.NnsMaxByte = .mintNnsMaxByte
                            Me.txt大分類To.NnsMaxByte = .mintNnsMaxByte
                            'VB6のLen(str)の代替であるが、True、Falseで結果が異なる時がある
                            Me.txt大分類From.MaxLength = .mintNnsMaxByte
                            Me.txt大分類To.MaxLength = .mintNnsMaxByte
                            '入力項目に最大入力数
                            Me.txt大分類From.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            Me.txt大分類To.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            'XPでのVisible不具合対応
                            lbl大分類.Top = .mintPosY
                            Me.txt大分類From.Top = .mintPosY
                            cbo大分類From.Top = .mintPosY
                            lbl大分類から.Top = .mintPosY
                            Me.txt大分類To.Top = .mintPosY
                            cbo大分類To.Top = .mintPosY
                            lbl大分類.Left = .mintPosX
                            ' Every fixed-offset row uses the same C_Left constants. Rows that
                            ' share a mintPosX therefore line up their boxes, pickers and markers
                            ' in columns.
                            Me.txt大分類From.Left = .mintPosX + C_Left_A
                            cbo大分類From.Left = .mintPosX + C_Left_B
                            lbl大分類から.Left = .mintPosX + C_Left_C
                            Me.txt大分類To.Left = .mintPosX + C_Left_D
                            cbo大分類To.Left = .mintPosX + C_Left_E
                            lbl大分類NmFrom.Top = .mintPosY + C_Top_A
                            lbl大分類NmTo.Top = .mintPosY + C_Top_A
                            lbl大分類Note.Top = .mintPosY + C_Top_A
                            lbl大分類NmFrom.Left = .mintPosX + C_Left_A
                            lbl大分類NmTo.Left = .mintPosX + C_Left_D
                            lbl大分類Note.Left = .mintPosX + C_Left_A
                            lbl大分類NmFrom.Text = ""
                            lbl大分類NmTo.Text = ""
                            lbl大分類Note.Text = ""
                            lbl大分類.Visible = True
                            Me.txt大分類From.Visible = True
                            cbo大分類From.Visible = True
                            If .mintToTxtFlag = 1 Then
                                lbl大分類から.Visible = True
                                Me.txt大分類To.Visible = True
                                cbo大分類To.Visible = True
                                ' "###0" drops leading zeros like the store pattern: 7 becomes
                                ' "7". A zero default shows as "0", not as an empty box.
                                Me.txt大分類From.Text = Format(.mlngInitFrom, "###0")
                                ' For example, mlngInitFrom 1 and mlngInitTo 99 show the range as
                                ' "1" to "99".
                                Me.txt大分類To.Text = Format(.mlngInitTo, "###0")
                            Else
                                ' A single value still formats mlngInitFrom, and mlngInitTo is not
                                ' read.
                                Me.txt大分類From.Text = Format(.mlngInitFrom, "###0")
                            End If
                            ' Flag 1 shows the note and hides both name labels, because they
                            ' occupy the same line under the row.
                            If .mintNoteFlag = 2 Then
                            ElseIf .mintNoteFlag = 1 Then
                                lbl大分類Note.Visible = True
                                lbl大分類Note.Text = .mstrNoteContents
                                lbl大分類NmFrom.Visible = False
                                lbl大分類NmTo.Visible = False
                            Else
                                lbl大分類NmFrom.Visible = True
                                If .mintToTxtFlag = 1 Then
                                    lbl大分類NmTo.Visible = True
                                End If
                            End If
                        End If
                        '関数が呼ばれる度にintFirstTabIndexに一番若いIndex入れる
                        'data_Sentaku_baseの変更によりTabindexが設定されるため処理店舗の場合は行う
                        If .mintFlag = 1 AndAlso intFirstTabIndex > Me.txt大分類From.TabIndex Then
                            ' A row with mintFlag 2 shows its From box, but that box cannot become
                            ' first or last. Only the To box can take part, through mintToTxtFlag
                            ' 1.
                            mtxtBoxFirst = Me.txt大分類From
                            intFirstTabIndex = Me.txt大分類From.TabIndex
                        End If
                        If .mintToTxtFlag = 1 AndAlso intFirstTabIndex > Me.txt大分類To.TabIndex Then
                            mtxtBoxFirst = Me.txt大分類To
                            intFirstTabIndex = Me.txt大分類To.TabIndex
                        End If
                        If .mintFlag = 1 AndAlso intLastTabIndex < Me.txt大分類From.TabIndex Then
                            mtxtBoxLast = Me.txt大分類From
                            intLastTabIndex = Me.txt大分類From.TabIndex
                        End If
                        If .mintToTxtFlag = 1 AndAlso intLastTabIndex < Me.txt大分類To.TabIndex Then
                            mtxtBoxLast = Me.txt大分類To
                            intLastTabIndex = Me.txt大分類To.TabIndex
                        End If

                    ' Same layout and defaults as row 4. Only the controls and the default digits
                    ' differ.
                    Case C_分類
                        ' This branch repeats the 大分類 branch on its own controls, with the same
                        ' patterns and offsets. The two differ only in the controls they touch.
                        If .mintFlag <> 0 Then
                            lbl分類.Text = .mstrName
                            Me.txt分類From.TabIndex = (.mintIndex * 2) - 1 'TabInedex設定
                            Me.txt分類From.TabStop = True
                            Me.txt分類To.TabIndex = (.mintIndex * 2)
                            Me.txt分類To.TabStop = True
                            '入力項目のサイズ
                            Me.txt分類From.NnsMaxByte = .mintNnsMaxByte
                            Me.txt分類To.NnsMaxByte = .mintNnsMaxByte
                            'VB6のLen(str)の代替であるが、True、Falseで結果が異なる時がある
                            Me.txt分類From.MaxLength = .mintNnsMaxByte
                            Me.txt分類To.MaxLength = .mintNnsMaxByte
                            '入力項目に最大入力数
                            Me.txt分類From.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            Me.txt分類To.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            'XPでのVisible不具合対応
                            lbl分類.Top = .mintPosY
                            Me.txt分類From.Top = .mintPosY
                            cbo分類From.Top = .mintPosY
                            lbl分類から.Top = .mintPosY
                            Me.txt分類To.Top = .mintPosY
                            cbo分類To.Top = .mintPosY
                            lbl分類.Left = .mintPosX
                            Me.txt分類From.Left = .mintPosX + C_Left_A
                            cbo分類From.Left = .mintPosX + C_Left_B
                            lbl分類から.Left = .mintPosX + C_Left_C
                            Me.txt分類To.Left = .mintPosX + C_Left_D
                            cbo分類To.Left = .mintPosX + C_Left_E
                            lbl分類NmFrom.Top = .mintPosY + C_Top_A
                            lbl分類NmTo.Top = .mintPosY + C_Top_A
                            lbl分類Note.Top = .mintPosY + C_Top_A
                            lbl分類NmFrom.Left = .mintPosX + C_Left_A
                            lbl分類NmTo.Left = .mintPosX + C_Left_D
                            lbl分類Note.Left = .mintPosX + C_Left_A
                            lbl分類NmFrom.Text = ""
                            lbl分類NmTo.Text = ""
                            lbl分類Note.Text = ""
                            lbl分類.Visible = True
                            Me.txt分類From.Visible = True
                            cbo分類From.Visible = True
                            If .mintToTxtFlag = 1 Then
                                lbl分類から.Visible = True
                                Me.txt分類To.Visible = True
                                cbo分類To.Visible = True
                                ' The pattern adds no padding or separators. For example,
                                ' mlngInitFrom 250 shows as "250".
                                Me.txt分類From.Text = Format(.mlngInitFrom, "###0")
                                Me.txt分類To.Text = Format(.mlngInitTo, "###0")
                            Else
                                Me.txt分類From.Text = Format(.mlngInitFrom, "###0")
                            End If
                            If .mintNoteFlag = 2 Then
                            ElseIf .mintNoteFlag = 1 Then
                                lbl分類Note.Visible = True
                                lbl分類Note.Text = .mstrNoteContents
                                lbl分類NmFrom.Visible = False
                                lbl分類NmTo.Visible = False
                            Else
                                lbl分類NmFrom.Visible = True
                                If .mintToTxtFlag = 1 Then
                                    lbl分類NmTo.Visible = True
                                End If
                            End If
                        End If
                        '関数が呼ばれる度にintFirstTabIndexに一番若いIndex入れる
                        'data_Sentaku_baseの変更によりTabindexが設定されるため処理店舗の場合は行う
                        If .mintFlag = 1 AndAlso intFirstTabIndex > Me.txt分類From.TabIndex Then
                            ' Rows are visited in table order but compared by TabIndex. This row
                            ' can therefore still become the first box after the 大分類 row has been
                            ' processed, if its mintIndex is lower.
                            mtxtBoxFirst = Me.txt分類From
                            intFirstTabIndex = Me.txt分類From.TabIndex
                        End If
                        If .mintToTxtFlag = 1 AndAlso intFirstTabIndex > Me.txt分類To.TabIndex Then
                            mtxtBoxFirst = Me.txt分類To
                            intFirstTabIndex = Me.txt分類To.TabIndex
                        End If
                        If .mintFlag = 1 AndAlso intLastTabIndex < Me.txt分類From.TabIndex Then
                            mtxtBoxLast = Me.txt分類From
                            intLastTabIndex = Me.txt分類From.TabIndex
                        End If
                        If .mintToTxtFlag = 1 AndAlso intLastTabIndex < Me.txt分類To.TabIndex Then
                            mtxtBoxLast = Me.txt分類To
                            intLastTabIndex = Me.txt分類To.TabIndex
                        End If

                    ' Rows 6, 7, 8 and 19 treat mintFlag 1 and other nonzero values differently.
                    ' The label and positions are always set, but the inputs are shown here only
                    ' for flag 1.
                    Case C_部門
                        ' Unlike the year-month, date and classification rows, this row's
                        ' first/last checks sit inside this test. A zero-flag department row
                        ' therefore never takes part in focus tracking.
                        If .mintFlag <> 0 Then
                            lbl部門.Text = .mstrName
                            ' From and To use the row's two slots, and the free-entry box shares
                            ' the From slot.
                            Me.txt部門From.TabIndex = (.mintIndex * 2) - 1 'TabInedex設定
                            ' txt部門Free shares the From box's tab slot and its position. This
                            ' method sets neither its Visible nor its Text, so whatever shows it
                            ' decides which of the two boxes is active.
                            Me.txt部門Free.TabIndex = (.mintIndex * 2) - 1 'TabInedex設定
                            ' Only the From box gets TabStop here. The free-entry box takes the
                            ' same TabIndex, but its TabStop is left as it was.
                            Me.txt部門From.TabStop = True
                            ' The To box keeps the second slot, so a department range tabs from
                            ' the From slot, shared with the free box, to To.
                            Me.txt部門To.TabIndex = .mintIndex * 2
                            Me.txt部門To.TabStop = True
                            '入力項目のサイズ
                            Me.txt部門From.NnsMaxByte = .mintNnsMaxByte
                            Me.txt部門To.NnsMaxByte = .mintNnsMaxByte
                            'VB6のLen(str)の代替であるが、True、Falseで結果が異なる時がある
                            Me.txt部門From.MaxLength = .mintNnsMaxByte
                            Me.txt部門To.MaxLength = .mintNnsMaxByte
                            '入力項目に最大入力数
                            Me.txt部門From.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            Me.txt部門To.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            'XPでのVisible不具合対応
                            lbl部門.Top = .mintPosY
                            Me.txt部門From.Top = .mintPosY
                            cbo部門From.Top = .mintPosY
                            lbl部門から.Top = .mintPosY
                            Me.txt部門To.Top = .mintPosY
                            cbo部門To.Top = .mintPosY
                            Me.txt部門Free.Top = .mintPosY
                            lbl部門.Left = .mintPosX
                            Me.txt部門From.Left = .mintPosX + C_Left_A
                            cbo部門From.Left = .mintPosX + C_Left_B
                            lbl部門から.Left = .mintPosX + C_Left_C
                            Me.txt部門To.Left = .mintPosX + C_Left_D
                            cbo部門To.Left = .mintPosX + C_Left_E
                            ' With the same Top, Left and TabIndex, the free-entry box and the
                            ' From box are interchangeable in position and in tab order.
                            Me.txt部門Free.Left = .mintPosX + C_Left_A
                            lbl部門NmFrom.Top = .mintPosY + C_Top_A
                            lbl部門NmTo.Top = .mintPosY + C_Top_A
                            lbl部門Note.Top = .mintPosY + C_Top_A
                            lbl部門NmFrom.Left = .mintPosX + C_Left_A
                            lbl部門NmTo.Left = .mintPosX + C_Left_D
                            lbl部門Note.Left = .mintPosX + C_Left_A
                            lbl部門NmFrom.Text = ""
                            lbl部門NmTo.Text = ""
                            lbl部門Note.Text = ""
                            lbl部門.Visible = True

                            ' With mintFlag 1, the From box and picker are shown, plus the To side
                            ' when mintToTxtFlag is 1. Any other nonzero flag hands the row to
                            ' Sub画面項目セット部門_Sub and forces single-value mode.
                            If .mintFlag = 1 Then
                                Me.txt部門From.Visible = True
                                cbo部門From.Visible = True
                                If .mintToTxtFlag = 1 Then
                                    lbl部門から.Visible = True
                                    Me.txt部門To.Visible = True
                                    cbo部門To.Visible = True
                                    ' The defaults use "###0", like the classification rows. For
                                    ' example, mlngInitFrom 12 shows "12" and 0 shows "0".
                                    Me.txt部門From.Text = Format(.mlngInitFrom, "###0")
                                    Me.txt部門To.Text = Format(.mlngInitTo, "###0")
                                Else
                                    ' A single department value takes only mlngInitFrom, and
                                    ' mlngInitTo is not read.
                                    Me.txt部門From.Text = Format(.mlngInitFrom, "###0")
                                End If
                                ' In this branch the note does not hide the name labels. They keep
                                ' the Visible state they already had.
                                If .mintNoteFlag = 2 Then
                                    '表示なし
                                ElseIf .mintNoteFlag = 1 Then
                                    ' The name labels were cleared above but keep their Visible
                                    ' state. A name label that an earlier layout showed now sits
                                    ' empty at the note's position.
                                    lbl部門Note.Visible = True
                                    lbl部門Note.Text = .mstrNoteContents
                                Else
                                    lbl部門NmFrom.Visible = True
                                    If .mintToTxtFlag = 1 Then
                                        lbl部門NmTo.Visible = True
                                    End If
                                End If
                            Else
                                ' Written back into the table, so the To checks below skip this
                                ' row's To box.
                                .mintToTxtFlag = 0
                                ' In this branch, the method itself shows only the caption. The
                                ' From box, both pickers and any default text are left to
                                ' Sub画面項目セット部門_Sub or to their earlier state.
                                Call Sub画面項目セット部門_Sub()
                            End If
                            '関数が呼ばれる度にintFirstTabIndexに一番若いIndex入れる
                            'data_Sentaku_baseの変更によりTabindexが設定されるため処理店舗の場合は行う
                            If .mintFlag = 1 AndAlso intFirstTabIndex > Me.txt部門From.TabIndex Then
                                ' A delegated row has a mintFlag other than 1 and, after the reset
                                ' above, mintToTxtFlag 0. With the values this method leaves, none
                                ' of the four checks admits it.
                                mtxtBoxFirst = Me.txt部門From
                                intFirstTabIndex = Me.txt部門From.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intFirstTabIndex > Me.txt部門To.TabIndex Then
                                mtxtBoxFirst = Me.txt部門To
                                intFirstTabIndex = Me.txt部門To.TabIndex
                            End If
                            If .mintFlag = 1 AndAlso intLastTabIndex < Me.txt部門From.TabIndex Then
                                mtxtBoxLast = Me.txt部門From
                                intLastTabIndex = Me.txt部門From.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intLastTabIndex < Me.txt部門To.TabIndex Then
                                mtxtBoxLast = Me.txt部門To
                                intLastTabIndex = Me.txt部門To.TabIndex
                            End If
                        End If

                    ' Follows the same flag 1 versus delegated split as row 6.
                    Case C_仕入先
                        ' This row mirrors the department row without a free-entry box. The
                        ' caption shows for any nonzero flag, the inputs and defaults only for
                        ' flag 1, and any other value goes to a helper.
                        If .mintFlag <> 0 Then
                            lbl仕入先.Text = .mstrName
                            Me.txt仕入先From.TabIndex = (.mintIndex * 2) - 1 'TabInedex設定
                            Me.txt仕入先From.TabStop = True
                            Me.txt仕入先To.TabIndex = .mintIndex * 2
                            Me.txt仕入先To.TabStop = True
                            '入力項目のサイズ
                            Me.txt仕入先From.NnsMaxByte = .mintNnsMaxByte
                            Me.txt仕入先To.NnsMaxByte = .mintNnsMaxByte
                            'VB6のLen(str)の代替であるが、True、Falseで結果が異なる時がある
                            Me.txt仕入先From.MaxLength = .mintNnsMaxByte
                            Me.txt仕入先To.MaxLength = .mintNnsMaxByte
                            '入力項目に最大入力数
                            Me.txt仕入先From.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            Me.txt仕入先To.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            'XPでのVisible不具合対応
                            lbl仕入先.Top = .mintPosY
                            Me.txt仕入先From.Top = .mintPosY
                            ' The lowercase "from" is only spelling. Visual Basic ignores case in
                            ' identifiers, so cbo仕入先from names the same control however it is
                            ' capitalised.
                            cbo仕入先from.Top = .mintPosY
                            lbl仕入先から.Top = .mintPosY
                            Me.txt仕入先To.Top = .mintPosY
                            cbo仕入先To.Top = .mintPosY
                            lbl仕入先.Left = .mintPosX
                            Me.txt仕入先From.Left = .mintPosX + C_Left_A
                            cbo仕入先from.Left = .mintPosX + C_Left_B
                            lbl仕入先から.Left = .mintPosX + C_Left_C
                            Me.txt仕入先To.Left = .mintPosX + C_Left_D
                            cbo仕入先To.Left = .mintPosX + C_Left_E
                            lbl仕入先NmFrom.Top = .mintPosY + C_Top_A
                            lbl仕入先NmTo.Top = .mintPosY + C_Top_A
                            lbl仕入先Note.Top = .mintPosY + C_Top_A
                            lbl仕入先NmFrom.Left = .mintPosX + C_Left_A
                            lbl仕入先NmTo.Left = .mintPosX + C_Left_D
                            lbl仕入先Note.Left = .mintPosX + C_Left_A
                            lbl仕入先NmFrom.Text = ""
                            lbl仕入先NmTo.Text = ""
                            lbl仕入先Note.Text = ""
                            lbl仕入先.Visible = True
                            ' Flag 1 is the only value that shows the From box and picker on this
                            ' row. For any other nonzero flag, only the caption is made visible
                            ' before the helper runs.
                            If .mintFlag = 1 Then
                                Me.txt仕入先From.Visible = True
                                cbo仕入先from.Visible = True
                                If .mintToTxtFlag = 1 Then
                                    lbl仕入先から.Visible = True
                                    Me.txt仕入先To.Visible = True
                                    cbo仕入先To.Visible = True
                                    ' "#####0" still drops leading zeros, so a supplier code of 30
                                    ' shows as "30" and 0 shows as "0".
                                    Me.txt仕入先From.Text = Format(.mlngInitFrom, "#####0")
                                    ' mlngInitTo goes through the same pattern, so 4500 shows as
                                    ' "4500".
                                    Me.txt仕入先To.Text = Format(.mlngInitTo, "#####0")
                                Else
                                    ' A single supplier value shows mlngInitFrom only. For
                                    ' example, 0 shows "0".
                                    Me.txt仕入先From.Text = Format(.mlngInitFrom, "#####0")
                                End If
                                If .mintNoteFlag = 2 Then
                                    '表示なし
                                ElseIf .mintNoteFlag = 1 Then
                                    ' As on the department row, showing the note does not hide the
                                    ' name labels. This branch only fills in and shows the note
                                    ' label.
                                    lbl仕入先Note.Visible = True
                                    lbl仕入先Note.Text = .mstrNoteContents
                                Else
                                    lbl仕入先NmFrom.Visible = True
                                    If .mintToTxtFlag = 1 Then
                                        lbl仕入先NmTo.Visible = True
                                    End If
                                End If
                            Else
                                .mintToTxtFlag = 0
                                ' Sub画面項目セット仕入先_Sub runs after the reset, so it sees this entry
                                ' with mintToTxtFlag 0.
                                Call Sub画面項目セット仕入先_Sub()
                            End If
                            '関数が呼ばれる度にintFirstTabIndexに一番若いIndex入れる
                            'data_Sentaku_baseの変更によりTabindexが設定されるため処理店舗の場合は行う
                            If .mintFlag = 1 AndAlso intFirstTabIndex > Me.txt仕入先From.TabIndex Then
                                ' mtxtBoxFirst holds a reference to the control itself. Whatever
                                ' later code does to this box, such as moving focus to it or
                                ' disabling it, acts on the same object.
                                mtxtBoxFirst = Me.txt仕入先From
                                intFirstTabIndex = Me.txt仕入先From.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intFirstTabIndex > Me.txt仕入先To.TabIndex Then
                                mtxtBoxFirst = Me.txt仕入先To
                                intFirstTabIndex = Me.txt仕入先To.TabIndex
                            End If
                            If .mintFlag = 1 AndAlso intLastTabIndex < Me.txt仕入先From.TabIndex Then
                                mtxtBoxLast = Me.txt仕入先From
                                intLastTabIndex = Me.txt仕入先From.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intLastTabIndex < Me.txt仕入先To.TabIndex Then
                                mtxtBoxLast = Me.txt仕入先To
                                intLastTabIndex = Me.txt仕入先To.TabIndex
                            End If
                        End If

                    ' Follows the same flag 1 versus delegated split as rows 6 and 7.
                    Case C_メーカー
                        ' This row uses the same three-way split as the supplier row, on the maker
                        ' controls. The caption shows for any nonzero flag, the inputs for flag 1,
                        ' and the helper handles any other value.
                        If .mintFlag <> 0 Then
                            lblメーカー.Text = .mstrName
                            Me.txtメーカーFrom.TabIndex = (.mintIndex * 2) - 1 'TabInedex設定
                            Me.txtメーカーFrom.TabStop = True
                            Me.txtメーカーTo.TabIndex = .mintIndex * 2
                            Me.txtメーカーTo.TabStop = True
                            '入力項目のサイズ
                            Me.txtメーカーFrom.NnsMaxByte = .mintNnsMaxByte
                            Me.txtメーカーTo.NnsMaxByte = .mintNnsMaxByte
                            'VB6のLen(str)の代替であるが、True、Falseで結果が異なる時がある
                            Me.txtメーカーFrom.MaxLength = .mintNnsMaxByte
                            Me.txtメーカーTo.MaxLength = .mintNnsMaxByte
                            '入力項目に最大入力数
                            Me.txtメーカーFrom.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            Me.txtメーカーTo.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            'XPでのVisible不具合対応
                            lblメーカー.Top = .mintPosY
                            Me.txtメーカーFrom.Top = .mintPosY
                            cboメーカーFrom.Top = .mintPosY
                            lblメーカーから.Top = .mintPosY
                            Me.txtメーカーTo.Top = .mintPosY
                            cboメーカーTo.Top = .mintPosY
                            lblメーカー.Left = .mintPosX
                            Me.txtメーカーFrom.Left = .mintPosX + C_Left_A
                            cboメーカーFrom.Left = .mintPosX + C_Left_B
                            lblメーカーから.Left = .mintPosX + C_Left_C
                            Me.txtメーカーTo.Left = .mintPosX + C_Left_D
                            cboメーカーTo.Left = .mintPosX + C_Left_E
                            lblメーカーNmFrom.Top = .mintPosY + C_Top_A
                            lblメーカーNmTo.Top = .mintPosY + C_Top_A
                            lblメーカーNote.Top = .mintPosY + C_Top_A
                            lblメーカーNmFrom.Left = .mintPosX + C_Left_A
                            lblメーカーNmTo.Left = .mintPosX + C_Left_D
                            lblメーカーNote.Left = .mintPosX + C_Left_A
                            lblメーカーNmFrom.Text = ""
                            lblメーカーNmTo.Text = ""
                            lblメーカーNote.Text = ""
                            lblメーカー.Visible = True
                            ' Only flag 1 sets the maker From box and picker visible here. In the
                            ' delegated branch they keep their earlier Visible state unless the
                            ' helper changes it.
                            If .mintFlag = 1 Then
                                Me.txtメーカーFrom.Visible = True
                                cboメーカーFrom.Visible = True
                                If .mintToTxtFlag = 1 Then
                                    lblメーカーから.Visible = True
                                    Me.txtメーカーTo.Visible = True
                                    cboメーカーTo.Visible = True
                                    ' "########0" gives significant digits only, with at least one
                                    ' digit: 0 becomes "0".
                                    Me.txtメーカーFrom.Text = Format(.mlngInitFrom, "########0")
                                    ' The pattern never cuts digits. For example, mlngInitTo
                                    ' 123456789 shows in full as "123456789".
                                    Me.txtメーカーTo.Text = Format(.mlngInitTo, "########0")
                                Else
                                    Me.txtメーカーFrom.Text = Format(.mlngInitFrom, "########0")
                                End If
                                If .mintNoteFlag = 2 Then
                                    '表示なし
                                ElseIf .mintNoteFlag = 1 Then
                                    ' Flag 1 shows the note but leaves the name labels' Visible
                                    ' state alone.
                                    lblメーカーNote.Visible = True
                                    lblメーカーNote.Text = .mstrNoteContents
                                Else
                                    lblメーカーNmFrom.Visible = True
                                    If .mintToTxtFlag = 1 Then
                                        lblメーカーNmTo.Visible = True
                                    End If
                                End If
                            Else
                                .mintToTxtFlag = 0
                                ' Sub画面項目セットメーカー_Sub runs after the reset, so it sees this entry
                                ' with mintToTxtFlag 0.
                                Call Sub画面項目セットメーカー_Sub()
                            End If
                            '関数が呼ばれる度にintFirstTabIndexに一番若いIndex入れる
                            'data_Sentaku_baseの変更によりTabindexが設定されるため処理店舗の場合は行う
                            If .mintFlag = 1 AndAlso intFirstTabIndex > Me.txtメーカーFrom.TabIndex Then
                                ' Only mintFlag 1 lets the maker From box become the first input.
                                ' A delegated maker row is left out.
                                mtxtBoxFirst = Me.txtメーカーFrom
                                intFirstTabIndex = Me.txtメーカーFrom.TabIndex
                            End If
                            ' The To check can pass only for a flag 1 range, because the delegated
                            ' branch set mintToTxtFlag to 0 before this point.
                            If .mintToTxtFlag = 1 AndAlso intFirstTabIndex > Me.txtメーカーTo.TabIndex Then
                                mtxtBoxFirst = Me.txtメーカーTo
                                intFirstTabIndex = Me.txtメーカーTo.TabIndex
                            End If
                            If .mintFlag = 1 AndAlso intLastTabIndex < Me.txtメーカーFrom.TabIndex Then
                                mtxtBoxLast = Me.txtメーカーFrom
                                intLastTabIndex = Me.txtメーカーFrom.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intLastTabIndex < Me.txtメーカーTo.TabIndex Then
                                mtxtBoxLast = Me.txtメーカーTo
                                intLastTabIndex = Me.txtメーカーTo.TabIndex
                            End If
                        End If

                    ' The item row shows its From box and picker whenever mintFlag is nonzero. It
                    ' has no delegated path.
                    Case C_商品
                        ' Any nonzero flag shows From and its picker. Unlike the 店舗 through 分類
                        ' branches, the note flag 1 branch here leaves the name labels' Visible
                        ' state alone.
                        If .mintFlag <> 0 Then
                            lbl商品.Text = .mstrName
                            Me.txt商品From.TabIndex = (.mintIndex * 2) - 1 'TabInedex設定
                            Me.txt商品From.TabStop = True
                            Me.txt商品To.TabIndex = .mintIndex * 2
                            Me.txt商品To.TabStop = True
                            '入力項目のサイズ
                            Me.txt商品From.NnsMaxByte = .mintNnsMaxByte
                            Me.txt商品To.NnsMaxByte = .mintNnsMaxByte
                            'VB6のLen(str)の代替であるが、True、Falseで結果が異なる時がある
                            Me.txt商品From.MaxLength = .mintNnsMaxByte
                            Me.txt商品To.MaxLength = .mintNnsMaxByte
                            '入力項目に最大入力数
                            Me.txt商品From.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            Me.txt商品To.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            'XPでのVisible不具合対応
                            lbl商品.Top = .mintPosY
                            Me.txt商品From.Top = .mintPosY
                            cbo商品From.Top = .mintPosY
                            lbl商品から.Top = .mintPosY
                            Me.txt商品To.Top = .mintPosY
                            cbo商品To.Top = .mintPosY
                            lbl商品.Left = .mintPosX
                            Me.txt商品From.Left = .mintPosX + C_Left_A
                            cbo商品From.Left = .mintPosX + C_Left_B
                            lbl商品から.Left = .mintPosX + C_Left_C
                            Me.txt商品To.Left = .mintPosX + C_Left_D
                            cbo商品To.Left = .mintPosX + C_Left_E
                            lbl商品NmFrom.Top = .mintPosY + C_Top_A
                            lbl商品NmTo.Top = .mintPosY + C_Top_A
                            lbl商品Note.Top = .mintPosY + C_Top_A
                            lbl商品NmFrom.Left = .mintPosX + C_Left_A
                            lbl商品NmTo.Left = .mintPosX + C_Left_D
                            lbl商品Note.Left = .mintPosX + C_Left_A
                            lbl商品NmFrom.Text = ""
                            lbl商品NmTo.Text = ""
                            lbl商品Note.Text = ""
                            lbl商品.Visible = True
                            Me.txt商品From.Visible = True
                            cbo商品From.Visible = True
                            If .mintToTxtFlag = 1 Then
                                lbl商品から.Visible = True
                                Me.txt商品To.Visible = True
                                cbo商品To.Visible = True
                                ' Thirteen # placeholders still drop leading zeros, so long codes
                                ' show only their significant digits: 7 becomes "7".
                                Me.txt商品From.Text = Format(.mlngInitFrom, "############0")
                                ' For example, mlngInitTo 500 shows as "500".
                                Me.txt商品To.Text = Format(.mlngInitTo, "############0")
                            Else
                                Me.txt商品From.Text = Format(.mlngInitFrom, "############0")
                            End If
                            ' The note branch leaves the name labels in their current Visible
                            ' state.
                            If .mintNoteFlag = 2 Then
                                '表示なし
                            ElseIf .mintNoteFlag = 1 Then
                                ' Flag 1 puts the note at the From name label's position without
                                ' hiding that label, which was emptied above.
                                lbl商品Note.Visible = True
                                lbl商品Note.Text = .mstrNoteContents
                            Else
                                lbl商品NmFrom.Visible = True
                                If .mintToTxtFlag = 1 Then
                                    lbl商品NmTo.Visible = True
                                End If
                            End If
                        End If
                        '関数が呼ばれる度にintFirstTabIndexに一番若いIndex入れる
                        'data_Sentaku_baseの変更によりTabindexが設定されるため処理店舗の場合は行う
                        If .mintFlag = 1 AndAlso intFirstTabIndex > Me.txt商品From.TabIndex Then
                            ' The first/last checks for this row run even when mintFlag is 0. A
                            ' hidden item row can count only through mintToTxtFlag 1.
                            mtxtBoxFirst = Me.txt商品From
                            intFirstTabIndex = Me.txt商品From.TabIndex
                        End If
                        ' These checks sit outside the If. For a zero-flag item row with
                        ' mintToTxtFlag 1, the To box is compared using whatever TabIndex it held
                        ' before this call.
                        If .mintToTxtFlag = 1 AndAlso intFirstTabIndex > Me.txt商品To.TabIndex Then
                            mtxtBoxFirst = Me.txt商品To
                            intFirstTabIndex = Me.txt商品To.TabIndex
                        End If
                        If .mintFlag = 1 AndAlso intLastTabIndex < Me.txt商品From.TabIndex Then
                            mtxtBoxLast = Me.txt商品From
                            intLastTabIndex = Me.txt商品From.TabIndex
                        End If
                        If .mintToTxtFlag = 1 AndAlso intLastTabIndex < Me.txt商品To.TabIndex Then
                            mtxtBoxLast = Me.txt商品To
                            intLastTabIndex = Me.txt商品To.TabIndex
                        End If

                    ' Row 10 follows the same layout as the item row, and its default text uses
                    ' the same thirteen-place pattern.
                    Case C_得意先
                        ' This row is laid out like the item row and uses the same thirteen-place
                        ' pattern. Any nonzero flag shows the From side with its picker.
                        If .mintFlag <> 0 Then
                            lbl得意先.Text = .mstrName
                            Me.txt得意先From.TabIndex = (.mintIndex * 2) - 1 'TabInedex設定
                            Me.txt得意先From.TabStop = True
                            Me.txt得意先To.TabIndex = .mintIndex * 2
                            Me.txt得意先To.TabStop = True
                            '入力項目のサイズ
                            Me.txt得意先From.NnsMaxByte = .mintNnsMaxByte
                            Me.txt得意先To.NnsMaxByte = .mintNnsMaxByte
                            'VB6のLen(str)の代替であるが、True、Falseで結果が異なる時がある
                            Me.txt得意先From.MaxLength = .mintNnsMaxByte
                            Me.txt得意先To.MaxLength = .mintNnsMaxByte
                            '入力項目に最大入力数
                            Me.txt得意先From.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            Me.txt得意先To.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            'XPでのVisible不具合対応
                            lbl得意先.Top = .mintPosY
                            Me.txt得意先From.Top = .mintPosY
                            cbo得意先From.Top = .mintPosY
                            lbl得意先から.Top = .mintPosY
                            Me.txt得意先To.Top = .mintPosY
                            ' The picker's name ends in a lowercase "to". Visual Basic ignores
                            ' case in identifiers, so the spelling changes nothing.
                            cbo得意先to.Top = .mintPosY
                            lbl得意先.Left = .mintPosX
                            Me.txt得意先From.Left = .mintPosX + C_Left_A
                            cbo得意先From.Left = .mintPosX + C_Left_B
                            lbl得意先から.Left = .mintPosX + C_Left_C
                            Me.txt得意先To.Left = .mintPosX + C_Left_D
                            cbo得意先to.Left = .mintPosX + C_Left_E
                            lbl得意先NmFrom.Top = .mintPosY + C_Top_A
                            lbl得意先NmTo.Top = .mintPosY + C_Top_A
                            lbl得意先Note.Top = .mintPosY + C_Top_A
                            lbl得意先NmFrom.Left = .mintPosX + C_Left_A
                            lbl得意先NmTo.Left = .mintPosX + C_Left_D
                            lbl得意先Note.Left = .mintPosX + C_Left_A
                            lbl得意先NmFrom.Text = ""
                            lbl得意先NmTo.Text = ""
                            lbl得意先Note.Text = ""
                            lbl得意先.Visible = True
                            Me.txt得意先From.Visible = True
                            cbo得意先From.Visible = True
                            If .mintToTxtFlag = 1 Then
                                lbl得意先から.Visible = True
                                Me.txt得意先To.Visible = True
                                cbo得意先to.Visible = True
                                ' Same pattern as the item row: significant digits only, at least
                                ' one digit.
                                Me.txt得意先From.Text = Format(.mlngInitFrom, "############0")
                                Me.txt得意先To.Text = Format(.mlngInitTo, "############0")
                            Else
                                ' A single customer value takes only mlngInitFrom. For example, 42
                                ' shows as "42".
                                Me.txt得意先From.Text = Format(.mlngInitFrom, "############0")
                            End If
                            If .mintNoteFlag = 2 Then
                                '表示なし
                            ElseIf .mintNoteFlag = 1 Then
                                ' The note is filled in and shown. The name labels, already
                                ' emptied, keep their Visible state.
                                lbl得意先Note.Visible = True
                                lbl得意先Note.Text = .mstrNoteContents
                            Else
                                lbl得意先NmFrom.Visible = True
                                If .mintToTxtFlag = 1 Then
                                    lbl得意先NmTo.Visible = True
                                End If
                            End If

                            '関数が呼ばれる度にintFirstTabIndexに一番若いIndex入れる
                            'data_Sentaku_baseの変更によりTabindexが設定されるため処理店舗の場合は行う
                            If .mintFlag = 1 AndAlso intFirstTabIndex > Me.txt得意先From.TabIndex Then
                                ' These checks run inside the mintFlag test, so a hidden customer
                                ' row is never chosen as the first or last input.
                                mtxtBoxFirst = Me.txt得意先From
                                intFirstTabIndex = Me.txt得意先From.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intFirstTabIndex > Me.txt得意先To.TabIndex Then
                                mtxtBoxFirst = Me.txt得意先To
                                intFirstTabIndex = Me.txt得意先To.TabIndex
                            End If
                            If .mintFlag = 1 AndAlso intLastTabIndex < Me.txt得意先From.TabIndex Then
                                mtxtBoxLast = Me.txt得意先From
                                intLastTabIndex = Me.txt得意先From.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intLastTabIndex < Me.txt得意先To.TabIndex Then
                                mtxtBoxLast = Me.txt得意先To
                                intLastTabIndex = Me.txt得意先To.TabIndex
                            End If
                        End If

                    ' Row 11 has no delegated path: any nonzero mintFlag shows From and its
                    ' picker.
                    Case C_担当者
                        ' Any nonzero flag lays out the row and shows From with its picker.
                        ' mintFlag 2 differs from 1 only in the first/last checks further down.
                        If .mintFlag <> 0 Then
                            lbl担当者.Text = .mstrName
                            Me.txt担当者From.TabIndex = (.mintIndex * 2) - 1 'TabInedex設定
                            Me.txt担当者From.TabStop = True
                            Me.txt担当者To.TabIndex = .mintIndex * 2
                            Me.txt担当者To.TabStop = True
                            '入力項目のサイズ
                            Me.txt担当者From.NnsMaxByte = .mintNnsMaxByte
                            Me.txt担当者To.NnsMaxByte = .mintNnsMaxByte
                            'VB6のLen(str)の代替であるが、True、Falseで結果が異なる時がある
                            Me.txt担当者From.MaxLength = .mintNnsMaxByte
                            Me.txt担当者To.MaxLength = .mintNnsMaxByte
                            '入力項目に最大入力数
                            Me.txt担当者From.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            Me.txt担当者To.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            'XPでのVisible不具合対応
                            lbl担当者.Top = .mintPosY
                            Me.txt担当者From.Top = .mintPosY
                            cbo担当者From.Top = .mintPosY
                            lbl担当者から.Top = .mintPosY
                            Me.txt担当者To.Top = .mintPosY
                            cbo担当者To.Top = .mintPosY
                            lbl担当者.Left = .mintPosX
                            Me.txt担当者From.Left = .mintPosX + C_Left_A
                            cbo担当者From.Left = .mintPosX + C_Left_B
                            lbl担当者から.Left = .mintPosX + C_Left_C
                            Me.txt担当者To.Left = .mintPosX + C_Left_D
                            cbo担当者To.Left = .mintPosX + C_Left_E
                            lbl担当者NmFrom.Top = .mintPosY + C_Top_A
                            lbl担当者NmTo.Top = .mintPosY + C_Top_A
                            lbl担当者Note.Top = .mintPosY + C_Top_A
                            lbl担当者NmFrom.Left = .mintPosX + C_Left_A
                            lbl担当者NmTo.Left = .mintPosX + C_Left_D
                            lbl担当者Note.Left = .mintPosX + C_Left_A
                            lbl担当者NmFrom.Text = ""
                            lbl担当者NmTo.Text = ""
                            lbl担当者Note.Text = ""
                            lbl担当者.Visible = True
                            Me.txt担当者From.Visible = True
                            cbo担当者From.Visible = True
                            If .mintToTxtFlag = 1 Then
                                lbl担当者から.Visible = True
                                Me.txt担当者To.Visible = True
                                cbo担当者To.Visible = True
                                ' "####0" with no leading zeros: 0 becomes "0" and 123 becomes
                                ' "123".
                                Me.txt担当者From.Text = Format(.mlngInitFrom, "####0")
                                ' For example, mlngInitTo 2000 shows as "2000".
                                Me.txt担当者To.Text = Format(.mlngInitTo, "####0")
                            Else
                                Me.txt担当者From.Text = Format(.mlngInitFrom, "####0")
                            End If
                            If .mintNoteFlag = 2 Then
                                '表示なし
                            ElseIf .mintNoteFlag = 1 Then
                                lbl担当者Note.Visible = True
                                lbl担当者Note.Text = .mstrNoteContents
                            Else
                                lbl担当者NmFrom.Visible = True
                                If .mintToTxtFlag = 1 Then
                                    lbl担当者NmTo.Visible = True
                                End If
                            End If

                            '関数が呼ばれる度にintFirstTabIndexに一番若いIndex入れる
                            'data_Sentaku_baseの変更によりTabindexが設定されるため処理店舗の場合は行う
                            If .mintFlag = 1 AndAlso intFirstTabIndex > Me.txt担当者From.TabIndex Then
                                ' A row with mintFlag 2 can contribute only its To box here,
                                ' through mintToTxtFlag 1.
                                mtxtBoxFirst = Me.txt担当者From
                                intFirstTabIndex = Me.txt担当者From.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intFirstTabIndex > Me.txt担当者To.TabIndex Then
                                mtxtBoxFirst = Me.txt担当者To
                                intFirstTabIndex = Me.txt担当者To.TabIndex
                            End If
                            If .mintFlag = 1 AndAlso intLastTabIndex < Me.txt担当者From.TabIndex Then
                                mtxtBoxLast = Me.txt担当者From
                                intLastTabIndex = Me.txt担当者From.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intLastTabIndex < Me.txt担当者To.TabIndex Then
                                mtxtBoxLast = Me.txt担当者To
                                intLastTabIndex = Me.txt担当者To.TabIndex
                            End If
                        End If

                    ' Row 12 has the same structure as row 11: picker combos, name labels and a
                    ' note line.
                    Case C_クラス
                        ' This row follows the same steps as the 担当者 row on its own controls, with
                        ' the same "####0" pattern and fixed offsets.
                        If .mintFlag <> 0 Then
                            lblクラス.Text = .mstrName
                            Me.txtクラスFrom.TabIndex = (.mintIndex * 2) - 1 'TabInedex設定
                            Me.txtクラスFrom.TabStop = True
                            Me.txtクラスTo.TabIndex = .mintIndex * 2
                            Me.txtクラスTo.TabStop = True
                            '入力項目のサイズ
                            Me.txtクラスFrom.NnsMaxByte = .mintNnsMaxByte
                            Me.txtクラスTo.NnsMaxByte = .mintNnsMaxByte
                            'VB6のLen(str)の代替であるが、True、Falseで結果が異なる時がある
                            Me.txtクラスFrom.MaxLength = .mintNnsMaxByte
                            Me.txtクラスTo.MaxLength = .mintNnsMaxByte
                            '入力項目に最大入力数
                            Me.txtクラスFrom.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            Me.txtクラスTo.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            'XPでのVisible不具合対応
                            lblクラス.Top = .mintPosY
                            Me.txtクラスFrom.Top = .mintPosY
                            cboクラスFrom.Top = .mintPosY
                            lblクラスから.Top = .mintPosY
                            Me.txtクラスTo.Top = .mintPosY
                            cboクラスTo.Top = .mintPosY
                            lblクラス.Left = .mintPosX
                            Me.txtクラスFrom.Left = .mintPosX + C_Left_A
                            cboクラスFrom.Left = .mintPosX + C_Left_B
                            lblクラスから.Left = .mintPosX + C_Left_C
                            Me.txtクラスTo.Left = .mintPosX + C_Left_D
                            cboクラスTo.Left = .mintPosX + C_Left_E
                            lblクラスNmFrom.Top = .mintPosY + C_Top_A
                            lblクラスNmTo.Top = .mintPosY + C_Top_A
                            lblクラスNote.Top = .mintPosY + C_Top_A
                            lblクラスNmFrom.Left = .mintPosX + C_Left_A
                            lblクラスNmTo.Left = .mintPosX + C_Left_D
                            lblクラスNote.Left = .mintPosX + C_Left_A
                            lblクラスNmFrom.Text = ""
                            lblクラスNmTo.Text = ""
                            lblクラスNote.Text = ""
                            lblクラス.Visible = True
                            Me.txtクラスFrom.Visible = True
                            cboクラスFrom.Visible = True
                            If .mintToTxtFlag = 1 Then
                                lblクラスから.Visible = True
                                Me.txtクラスTo.Visible = True
                                cboクラスTo.Visible = True
                                ' For example, mlngInitFrom 3 shows "3" and mlngInitTo 99 shows
                                ' "99".
                                Me.txtクラスFrom.Text = Format(.mlngInitFrom, "####0")
                                Me.txtクラスTo.Text = Format(.mlngInitTo, "####0")
                            Else
                                Me.txtクラスFrom.Text = Format(.mlngInitFrom, "####0")
                            End If
                            If .mintNoteFlag = 2 Then
                                '表示なし
                            ElseIf .mintNoteFlag = 1 Then
                                ' Showing the note leaves the name labels' Visible state
                                ' unchanged.
                                lblクラスNote.Visible = True
                                lblクラスNote.Text = .mstrNoteContents
                            Else
                                lblクラスNmFrom.Visible = True
                                If .mintToTxtFlag = 1 Then
                                    lblクラスNmTo.Visible = True
                                End If
                            End If

                            '関数が呼ばれる度にintFirstTabIndexに一番若いIndex入れる
                            'data_Sentaku_baseの変更によりTabindexが設定されるため処理店舗の場合は行う
                            If .mintFlag = 1 AndAlso intFirstTabIndex > Me.txtクラスFrom.TabIndex Then
                                mtxtBoxFirst = Me.txtクラスFrom
                                intFirstTabIndex = Me.txtクラスFrom.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intFirstTabIndex > Me.txtクラスTo.TabIndex Then
                                mtxtBoxFirst = Me.txtクラスTo
                                intFirstTabIndex = Me.txtクラスTo.TabIndex
                            End If
                            If .mintFlag = 1 AndAlso intLastTabIndex < Me.txtクラスFrom.TabIndex Then
                                mtxtBoxLast = Me.txtクラスFrom
                                intLastTabIndex = Me.txtクラスFrom.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intLastTabIndex < Me.txtクラスTo.TabIndex Then
                                mtxtBoxLast = Me.txtクラスTo
                                intLastTabIndex = Me.txtクラスTo.TabIndex
                            End If
                        End If

                    ' Rows 13 and 14 have no picker combos and no name labels. Only the label, the
                    ' boxes, the range marker and the note are placed.
                    Case C_委託
                        ' Any nonzero flag shows the From box. The first/last checks sit inside
                        ' this test, so a zero-flag row never takes part.
                        If .mintFlag <> 0 Then
                            lbl委託.Text = .mstrName
                            Me.txt委託From.TabIndex = (.mintIndex * 2) - 1 'TabInedex設定
                            Me.txt委託From.TabStop = True
                            Me.txt委託To.TabIndex = .mintIndex * 2
                            Me.txt委託To.TabStop = True
                            '入力項目のサイズ
                            Me.txt委託From.NnsMaxByte = .mintNnsMaxByte
                            Me.txt委託To.NnsMaxByte = .mintNnsMaxByte
                            'VB6のLen(str)の代替であるが、True、Falseで結果が異なる時がある
                            Me.txt委託From.MaxLength = .mintNnsMaxByte
                            Me.txt委託To.MaxLength = .mintNnsMaxByte
                            '入力項目に最大入力数
                            Me.txt委託From.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            Me.txt委託To.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            'XPでのVisible不具合対応
                            lbl委託.Top = .mintPosY
                            ' Without combos there is nothing at C_Left_B or C_Left_E on this row,
                            ' so the range marker and the To box keep the same offsets as on rows
                            ' that have pickers.
                            Me.txt委託From.Top = .mintPosY
                            lbl委託から.Top = .mintPosY
                            Me.txt委託To.Top = .mintPosY
                            lbl委託.Left = .mintPosX
                            Me.txt委託From.Left = .mintPosX + C_Left_A
                            lbl委託から.Left = .mintPosX + C_Left_C
                            Me.txt委託To.Left = .mintPosX + C_Left_D
                            lbl委託Note.Top = .mintPosY + C_Top_A
                            lbl委託Note.Left = .mintPosX + C_Left_A
                            ' Only the note text is cleared, because this row has no name labels.
                            ' A note label left visible by an earlier call stays visible but blank
                            ' unless flag 1 refills it.
                            lbl委託Note.Text = ""
                            lbl委託.Visible = True
                            Me.txt委託From.Visible = True
                            ' The To box appears only for a range, and this row has no To picker
                            ' to show with it.
                            If .mintToTxtFlag = 1 Then
                                lbl委託から.Visible = True
                                Me.txt委託To.Visible = True
                                ' For example, mlngInitFrom 1 and mlngInitTo 50 show as "1" and
                                ' "50".
                                Me.txt委託From.Text = Format(.mlngInitFrom, "####0")
                                Me.txt委託To.Text = Format(.mlngInitTo, "####0")
                            Else
                                Me.txt委託From.Text = Format(.mlngInitFrom, "####0")
                            End If
                            ' With a flag other than 1 or 2 nothing extra appears under this row,
                            ' because it has no name labels to show.
                            If .mintNoteFlag = 2 Then
                                '表示なし
                            ElseIf .mintNoteFlag = 1 Then
                                lbl委託Note.Visible = True
                                lbl委託Note.Text = .mstrNoteContents
                            End If

                            '関数が呼ばれる度にintFirstTabIndexに一番若いIndex入れる
                            'data_Sentaku_baseの変更によりTabindexが設定されるため処理店舗の場合は行う
                            If .mintFlag = 1 AndAlso intFirstTabIndex > Me.txt委託From.TabIndex Then
                                mtxtBoxFirst = Me.txt委託From
                                intFirstTabIndex = Me.txt委託From.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intFirstTabIndex > Me.txt委託To.TabIndex Then
                                mtxtBoxFirst = Me.txt委託To
                                intFirstTabIndex = Me.txt委託To.TabIndex
                            End If
                            If .mintFlag = 1 AndAlso intLastTabIndex < Me.txt委託From.TabIndex Then
                                mtxtBoxLast = Me.txt委託From
                                intLastTabIndex = Me.txt委託From.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intLastTabIndex < Me.txt委託To.TabIndex Then
                                mtxtBoxLast = Me.txt委託To
                                intLastTabIndex = Me.txt委託To.TabIndex
                            End If
                        End If

                    ' Row 14 is laid out like row 13: no pickers, no name labels, only the note
                    ' line.
                    Case C_レポート
                        ' This row follows the same steps as the 委託 row, on the report controls:
                        ' no pickers, no name labels, and only a note line.
                        If .mintFlag <> 0 Then
                            lblレポート.Text = .mstrName
                            Me.txtレポートFrom.TabIndex = (.mintIndex * 2) - 1 'TabInedex設定
                            Me.txtレポートFrom.TabStop = True
                            Me.txtレポートTo.TabIndex = .mintIndex * 2
                            Me.txtレポートTo.TabStop = True
                            '入力項目のサイズ
                            Me.txtレポートFrom.NnsMaxByte = .mintNnsMaxByte
                            Me.txtレポートTo.NnsMaxByte = .mintNnsMaxByte
                            'VB6のLen(str)の代替であるが、True、Falseで結果が異なる時がある
                            Me.txtレポートFrom.MaxLength = .mintNnsMaxByte
                            Me.txtレポートTo.MaxLength = .mintNnsMaxByte
                            '入力項目に最大入力数
                            Me.txtレポートFrom.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            Me.txtレポートTo.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            'XPでのVisible不具合対応
                            lblレポート.Top = .mintPosY
                            Me.txtレポートFrom.Top = .mintPosY
                            lblレポートから.Top = .mintPosY
                            Me.txtレポートTo.Top = .mintPosY
                            lblレポート.Left = .mintPosX
                            Me.txtレポートFrom.Left = .mintPosX + C_Left_A
                            lblレポートから.Left = .mintPosX + C_Left_C
                            Me.txtレポートTo.Left = .mintPosX + C_Left_D
                            lblレポートNote.Top = .mintPosY + C_Top_A
                            lblレポートNote.Left = .mintPosX + C_Left_A
                            ' As on the 委託 row, clearing the note text does not hide the note
                            ' label.
                            lblレポートNote.Text = ""
                            lblレポート.Visible = True
                            Me.txtレポートFrom.Visible = True
                            If .mintToTxtFlag = 1 Then
                                lblレポートから.Visible = True
                                Me.txtレポートTo.Visible = True
                                ' For example, mlngInitTo 10 shows "10".
                                Me.txtレポートFrom.Text = Format(.mlngInitFrom, "####0")
                                Me.txtレポートTo.Text = Format(.mlngInitTo, "####0")
                            Else
                                Me.txtレポートFrom.Text = Format(.mlngInitFrom, "####0")
                            End If
                            ' As on row 13, only flag 1 adds anything under the row.
                            If .mintNoteFlag = 2 Then
                                '表示なし
                            ElseIf .mintNoteFlag = 1 Then
                                lblレポートNote.Visible = True
                                lblレポートNote.Text = .mstrNoteContents
                            End If

                            '関数が呼ばれる度にintFirstTabIndexに一番若いIndex入れる
                            'data_Sentaku_baseの変更によりTabindexが設定されるため処理店舗の場合は行う
                            If .mintFlag = 1 AndAlso intFirstTabIndex > Me.txtレポートFrom.TabIndex Then
                                mtxtBoxFirst = Me.txtレポートFrom
                                intFirstTabIndex = Me.txtレポートFrom.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intFirstTabIndex > Me.txtレポートTo.TabIndex Then
                                mtxtBoxFirst = Me.txtレポートTo
                                intFirstTabIndex = Me.txtレポートTo.TabIndex
                            End If
                            If .mintFlag = 1 AndAlso intLastTabIndex < Me.txtレポートFrom.TabIndex Then
                                mtxtBoxLast = Me.txtレポートFrom
                                intLastTabIndex = Me.txtレポートFrom.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intLastTabIndex < Me.txtレポートTo.TabIndex Then
                                mtxtBoxLast = Me.txtレポートTo
                                intLastTabIndex = Me.txtレポートTo.TabIndex
                            End If
                        End If

                    ' Row 15 has name labels and a note line but no picker combos.
                    Case C_レジ
                        ' Any nonzero flag shows the From box. This row has name labels but no
                        ' picker combos.
                        If .mintFlag <> 0 Then
                            lblレジ.Text = .mstrName
                            Me.txtレジFrom.TabIndex = (.mintIndex * 2) - 1 'TabInedex設定
                            Me.txtレジFrom.TabStop = True
                            Me.txtレジTo.TabIndex = .mintIndex * 2
                            Me.txtレジTo.TabStop = True
                            '入力項目のサイズ
                            Me.txtレジFrom.NnsMaxByte = .mintNnsMaxByte
                            Me.txtレジTo.NnsMaxByte = .mintNnsMaxByte
                            'VB6のLen(str)の代替であるが、True、Falseで結果が異なる時がある
                            Me.txtレジFrom.MaxLength = .mintNnsMaxByte
                            Me.txtレジTo.MaxLength = .mintNnsMaxByte
                            '入力項目に最大入力数
                            Me.txtレジFrom.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            Me.txtレジTo.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            'XPでのVisible不具合対応
                            lblレジ.Top = .mintPosY
                            ' The To box sits at C_Left_D as on other rows, so there is a gap
                            ' where a picker would be.
                            Me.txtレジFrom.Top = .mintPosY
                            lblレジから.Top = .mintPosY
                            Me.txtレジTo.Top = .mintPosY
                            lblレジ.Left = .mintPosX
                            Me.txtレジFrom.Left = .mintPosX + C_Left_A
                            lblレジから.Left = .mintPosX + C_Left_C
                            Me.txtレジTo.Left = .mintPosX + C_Left_D
                            ' The name labels are placed under the boxes even though the row has
                            ' no pickers. They use the same C_Top_A step as the other fixed-offset
                            ' rows.
                            lblレジNmFrom.Top = .mintPosY + C_Top_A
                            lblレジNmTo.Top = .mintPosY + C_Top_A
                            lblレジNote.Top = .mintPosY + C_Top_A
                            lblレジNmFrom.Left = .mintPosX + C_Left_A
                            lblレジNmTo.Left = .mintPosX + C_Left_D
                            lblレジNote.Left = .mintPosX + C_Left_A
                            lblレジNmFrom.Text = ""
                            lblレジNmTo.Text = ""
                            lblレジNote.Text = ""
                            lblレジ.Visible = True
                            Me.txtレジFrom.Visible = True
                            ' For a range, only the marker and the To box appear, because the row
                            ' has no picker.
                            If .mintToTxtFlag = 1 Then
                                lblレジから.Visible = True
                                Me.txtレジTo.Visible = True
                                ' For example, mlngInitFrom 1 and mlngInitTo 9 show as "1" and
                                ' "9".
                                Me.txtレジFrom.Text = Format(.mlngInitFrom, "####0")
                                Me.txtレジTo.Text = Format(.mlngInitTo, "####0")
                            Else
                                Me.txtレジFrom.Text = Format(.mlngInitFrom, "####0")
                            End If
                            If .mintNoteFlag = 2 Then
                                '表示なし
                            ElseIf .mintNoteFlag = 1 Then
                                lblレジNote.Visible = True
                                lblレジNote.Text = .mstrNoteContents
                            Else
                                ' For a flag other than 1 or 2, the From name label shows, and the
                                ' To one shows only for a range.
                                lblレジNmFrom.Visible = True
                                If .mintToTxtFlag = 1 Then
                                    lblレジNmTo.Visible = True
                                End If
                            End If

                            '関数が呼ばれる度にintFirstTabIndexに一番若いIndex入れる
                            'data_Sentaku_baseの変更によりTabindexが設定されるため処理店舗の場合は行う
                            If .mintFlag = 1 AndAlso intFirstTabIndex > Me.txtレジFrom.TabIndex Then
                                mtxtBoxFirst = Me.txtレジFrom
                                intFirstTabIndex = Me.txtレジFrom.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intFirstTabIndex > Me.txtレジTo.TabIndex Then
                                mtxtBoxFirst = Me.txtレジTo
                                intFirstTabIndex = Me.txtレジTo.TabIndex
                            End If
                            If .mintFlag = 1 AndAlso intLastTabIndex < Me.txtレジFrom.TabIndex Then
                                mtxtBoxLast = Me.txtレジFrom
                                intLastTabIndex = Me.txtレジFrom.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intLastTabIndex < Me.txtレジTo.TabIndex Then
                                mtxtBoxLast = Me.txtレジTo
                                intLastTabIndex = Me.txtレジTo.TabIndex
                            End If
                        End If

                    ' Row 16's defaults are fixed text, not values from the table. Its To box is
                    ' named txt品番to, and the tracking below uses that control.
                    Case C_品番
                        If .mintFlag <> 0 Then
                            lbl品番.Text = .mstrName
                            Me.txt品番From.TabIndex = (.mintIndex * 2) - 1 'TabInedex設定
                            Me.txt品番From.TabStop = True
                            Me.txt品番to.TabIndex = .mintIndex * 2
                            Me.txt品番to.TabStop = True
                            '入力項目のサイズ
                            Me.txt品番From.NnsMaxByte = .mintNnsMaxByte
                            Me.txt品番to.NnsMaxByte = .mintNnsMaxByte
                            'VB6のLen(str)の代替であるが、True、Falseで結果が異なる時がある
                            Me.txt品番From.MaxLength = .mintNnsMaxByte
                            Me.txt品番to.MaxLength = .mintNnsMaxByte
                            '入力項目に最大入力数
                            Me.txt品番From.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            Me.txt品番to.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            'XPでのVisible不具合対応
                            lbl品番.Top = .mintPosY
                            Me.txt品番From.Top = .mintPosY
                            ' The pickers take the same Top as the boxes, so the whole row aligns
                            ' at mintPosY.
                            cbo品番From.Top = .mintPosY
                            lbl品番から.Top = .mintPosY
                            Me.txt品番to.Top = .mintPosY
                            cbo品番To.Top = .mintPosY
                            lbl品番.Left = .mintPosX
                            Me.txt品番From.Left = .mintPosX + C_Left_A
                            cbo品番From.Left = .mintPosX + C_Left_B
                            lbl品番から.Left = .mintPosX + C_Left_C
                            Me.txt品番to.Left = .mintPosX + C_Left_D
                            cbo品番To.Left = .mintPosX + C_Left_E
                            lbl品番NmFrom.Top = .mintPosY + C_Top_A
                            lbl品番NmTo.Top = .mintPosY + C_Top_A
                            lbl品番Note.Top = .mintPosY + C_Top_A
                            lbl品番NmFrom.Left = .mintPosX + C_Left_A
                            lbl品番NmTo.Left = .mintPosX + C_Left_D
                            lbl品番Note.Left = .mintPosX + C_Left_A
                            lbl品番NmFrom.Text = ""
                            lbl品番NmTo.Text = ""
                            lbl品番Note.Text = ""
                            lbl品番.Visible = True
                            Me.txt品番From.Visible = True
                            cbo品番From.Visible = True
                            ' This branch is the only one that shows the To side. Both branches
                            ' take their defaults from fixed text.
                            If .mintToTxtFlag = 1 Then
                                lbl品番から.Visible = True
                                Me.txt品番to.Visible = True
                                cbo品番To.Visible = True
                                ' This row ignores mlngInitFrom and mlngInitTo. From starts empty
                                ' and To starts as 24 lowercase z characters, so the default range
                                ' here is text, not a formatted number.
                                Me.txt品番From.Text = ""
                                ' The To default is 24 characters long. The box's MaxLength comes
                                ' from mintNnsMaxByte, which is set above before this text is
                                ' written.
                                Me.txt品番to.Text = "zzzzzzzzzzzzzzzzzzzzzzzz"
                            Else
                                ' A single value also starts empty, not from mlngInitFrom.
                                Me.txt品番From.Text = ""
                            End If
                            If .mintNoteFlag = 2 Then
                                '表示なし
                            ElseIf .mintNoteFlag = 1 Then
                                ' Showing the note leaves the name labels' Visible state alone.
                                lbl品番Note.Visible = True
                                lbl品番Note.Text = .mstrNoteContents
                            Else
                                lbl品番NmFrom.Visible = True
                                If .mintToTxtFlag = 1 Then
                                    lbl品番NmTo.Visible = True
                                End If
                            End If

                            '関数が呼ばれる度にintFirstTabIndexに一番若いIndex入れる
                            'data_Sentaku_baseの変更によりTabindexが設定されるため処理店舗の場合は行う
                            If .mintFlag = 1 AndAlso intFirstTabIndex > Me.txt品番From.TabIndex Then
                                mtxtBoxFirst = Me.txt品番From
                                intFirstTabIndex = Me.txt品番From.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intFirstTabIndex > Me.txt品番to.TabIndex Then
                                mtxtBoxFirst = Me.txt品番to
                                intFirstTabIndex = Me.txt品番to.TabIndex
                            End If
                            If .mintFlag = 1 AndAlso intLastTabIndex < Me.txt品番From.TabIndex Then
                                mtxtBoxLast = Me.txt品番From
                                intLastTabIndex = Me.txt品番From.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intLastTabIndex < Me.txt品番to.TabIndex Then
                                mtxtBoxLast = Me.txt品番to
                                intLastTabIndex = Me.txt品番to.TabIndex
                            End If
                        End If

                    ' Rows 17 and 18 show From and its picker whenever mintFlag is nonzero, with
                    ' no delegated path.
                    Case C_カラー
                        ' Any nonzero flag shows From with its picker. Flag 2 differs from 1 only
                        ' in the first/last checks.
                        If .mintFlag <> 0 Then
                            lblカラー.Text = .mstrName
                            Me.txtカラーFrom.TabIndex = (.mintIndex * 2) - 1 'TabInedex設定
                            Me.txtカラーFrom.TabStop = True
                            Me.txtカラーTo.TabIndex = .mintIndex * 2
                            Me.txtカラーTo.TabStop = True
                            '入力項目のサイズ
                            Me.txtカラーFrom.NnsMaxByte = .mintNnsMaxByte
                            Me.txtカラーTo.NnsMaxByte = .mintNnsMaxByte
                            'VB6のLen(str)の代替であるが、True、Falseで結果が異なる時がある
                            Me.txtカラーFrom.MaxLength = .mintNnsMaxByte
                            Me.txtカラーTo.MaxLength = .mintNnsMaxByte
                            '入力項目に最大入力数
                            Me.txtカラーFrom.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            Me.txtカラーTo.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            'XPでのVisible不具合対応
                            lblカラー.Top = .mintPosY
                            Me.txtカラーFrom.Top = .mintPosY
                            cboカラーFrom.Top = .mintPosY
                            lblカラーから.Top = .mintPosY
                            Me.txtカラーTo.Top = .mintPosY
                            cboカラーTo.Top = .mintPosY
                            lblカラー.Left = .mintPosX
                            Me.txtカラーFrom.Left = .mintPosX + C_Left_A
                            cboカラーFrom.Left = .mintPosX + C_Left_B
                            lblカラーから.Left = .mintPosX + C_Left_C
                            Me.txtカラーTo.Left = .mintPosX + C_Left_D
                            cboカラーTo.Left = .mintPosX + C_Left_E
                            lblカラーNmFrom.Top = .mintPosY + C_Top_A
                            lblカラーNmTo.Top = .mintPosY + C_Top_A
                            lblカラーNote.Top = .mintPosY + C_Top_A
                            lblカラーNmFrom.Left = .mintPosX + C_Left_A
                            lblカラーNmTo.Left = .mintPosX + C_Left_D
                            lblカラーNote.Left = .mintPosX + C_Left_A
                            lblカラーNmFrom.Text = ""
                            lblカラーNmTo.Text = ""
                            lblカラーNote.Text = ""
                            lblカラー.Visible = True
                            Me.txtカラーFrom.Visible = True
                            cboカラーFrom.Visible = True
                            If .mintToTxtFlag = 1 Then
                                lblカラーから.Visible = True
                                Me.txtカラーTo.Visible = True
                                cboカラーTo.Visible = True
                                ' "####0" with no leading zeros: 5 becomes "5".
                                Me.txtカラーFrom.Text = Format(.mlngInitFrom, "####0")
                                ' For example, mlngInitTo 12 shows "12".
                                Me.txtカラーTo.Text = Format(.mlngInitTo, "####0")
                            Else
                                Me.txtカラーFrom.Text = Format(.mlngInitFrom, "####0")
                            End If
                            If .mintNoteFlag = 2 Then
                                '表示なし
                            ElseIf .mintNoteFlag = 1 Then
                                ' The note is filled in and shown without hiding the emptied name
                                ' labels.
                                lblカラーNote.Visible = True
                                lblカラーNote.Text = .mstrNoteContents
                            Else
                                lblカラーNmFrom.Visible = True
                                If .mintToTxtFlag = 1 Then
                                    lblカラーNmTo.Visible = True
                                End If
                            End If

                            '関数が呼ばれる度にintFirstTabIndexに一番若いIndex入れる
                            'data_Sentaku_baseの変更によりTabindexが設定されるため処理店舗の場合は行う
                            If .mintFlag = 1 AndAlso intFirstTabIndex > Me.txtカラーFrom.TabIndex Then
                                mtxtBoxFirst = Me.txtカラーFrom
                                intFirstTabIndex = Me.txtカラーFrom.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intFirstTabIndex > Me.txtカラーTo.TabIndex Then
                                mtxtBoxFirst = Me.txtカラーTo
                                intFirstTabIndex = Me.txtカラーTo.TabIndex
                            End If
                            If .mintFlag = 1 AndAlso intLastTabIndex < Me.txtカラーFrom.TabIndex Then
                                mtxtBoxLast = Me.txtカラーFrom
                                intLastTabIndex = Me.txtカラーFrom.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intLastTabIndex < Me.txtカラーTo.TabIndex Then
                                mtxtBoxLast = Me.txtカラーTo
                                intLastTabIndex = Me.txtカラーTo.TabIndex
                            End If
                        End If

                    ' Same structure and defaults pattern as row 17.
                    Case C_サイズ
                        ' This row uses the same steps and pattern as the カラー row, on the size
                        ' controls.
                        If .mintFlag <> 0 Then
                            lblサイズ.Text = .mstrName
                            Me.txtサイズFrom.TabIndex = (.mintIndex * 2) - 1 'TabInedex設定
                            Me.txtサイズFrom.TabStop = True
                            Me.txtサイズTo.TabIndex = .mintIndex * 2
                            Me.txtサイズTo.TabStop = True
                            '入力項目のサイズ
                            Me.txtサイズFrom.NnsMaxByte = .mintNnsMaxByte
                            Me.txtサイズTo.NnsMaxByte = .mintNnsMaxByte
                            'VB6のLen(str)の代替であるが、True、Falseで結果が異なる時がある
                            Me.txtサイズFrom.MaxLength = .mintNnsMaxByte
                            Me.txtサイズTo.MaxLength = .mintNnsMaxByte
                            '入力項目に最大入力数
                            Me.txtサイズFrom.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            Me.txtサイズTo.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            'XPでのVisible不具合対応
                            lblサイズ.Top = .mintPosY
                            Me.txtサイズFrom.Top = .mintPosY
                            cboサイズFrom.Top = .mintPosY
                            lblサイズから.Top = .mintPosY
                            Me.txtサイズTo.Top = .mintPosY
                            cboサイズTo.Top = .mintPosY
                            lblサイズ.Left = .mintPosX
                            Me.txtサイズFrom.Left = .mintPosX + C_Left_A
                            cboサイズFrom.Left = .mintPosX + C_Left_B
                            lblサイズから.Left = .mintPosX + C_Left_C
                            Me.txtサイズTo.Left = .mintPosX + C_Left_D
                            cboサイズTo.Left = .mintPosX + C_Left_E
                            lblサイズNmFrom.Top = .mintPosY + C_Top_A
                            lblサイズNmTo.Top = .mintPosY + C_Top_A
                            lblサイズNote.Top = .mintPosY + C_Top_A
                            lblサイズNmFrom.Left = .mintPosX + C_Left_A
                            lblサイズNmTo.Left = .mintPosX + C_Left_D
                            lblサイズNote.Left = .mintPosX + C_Left_A
                            lblサイズNmFrom.Text = ""
                            lblサイズNmTo.Text = ""
                            lblサイズNote.Text = ""
                            lblサイズ.Visible = True
                            Me.txtサイズFrom.Visible = True
                            cboサイズFrom.Visible = True
                            If .mintToTxtFlag = 1 Then
                                lblサイズから.Visible = True
                                Me.txtサイズTo.Visible = True
                                cboサイズTo.Visible = True
                                ' For example, mlngInitFrom 0 shows "0" and mlngInitTo 99 shows
                                ' "99".
                                Me.txtサイズFrom.Text = Format(.mlngInitFrom, "####0")
                                Me.txtサイズTo.Text = Format(.mlngInitTo, "####0")
                            Else
                                Me.txtサイズFrom.Text = Format(.mlngInitFrom, "####0")
                            End If
                            If .mintNoteFlag = 2 Then
                                '表示なし
                            ElseIf .mintNoteFlag = 1 Then
                                lblサイズNote.Visible = True
                                lblサイズNote.Text = .mstrNoteContents
                            Else
                                lblサイズNmFrom.Visible = True
                                If .mintToTxtFlag = 1 Then
                                    lblサイズNmTo.Visible = True
                                End If
                            End If

                            '関数が呼ばれる度にintFirstTabIndexに一番若いIndex入れる
                            'data_Sentaku_baseの変更によりTabindexが設定されるため処理店舗の場合は行う
                            If .mintFlag = 1 AndAlso intFirstTabIndex > Me.txtサイズFrom.TabIndex Then
                                mtxtBoxFirst = Me.txtサイズFrom
                                intFirstTabIndex = Me.txtサイズFrom.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intFirstTabIndex > Me.txtサイズTo.TabIndex Then
                                mtxtBoxFirst = Me.txtサイズTo
                                intFirstTabIndex = Me.txtサイズTo.TabIndex
                            End If
                            If .mintFlag = 1 AndAlso intLastTabIndex < Me.txtサイズFrom.TabIndex Then
                                mtxtBoxLast = Me.txtサイズFrom
                                intLastTabIndex = Me.txtサイズFrom.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intLastTabIndex < Me.txtサイズTo.TabIndex Then
                                mtxtBoxLast = Me.txtサイズTo
                                intLastTabIndex = Me.txtサイズTo.TabIndex
                            End If
                        End If

                    ' Follows the same flag 1 versus delegated split as rows 6, 7 and 8.
                    Case C_季節
                        ' The caption shows for any nonzero flag, while the inputs, the defaults
                        ' and the helper call depend on whether mintFlag is exactly 1.
                        If .mintFlag <> 0 Then
                            lbl季節.Text = .mstrName
                            Me.txt季節From.TabIndex = (.mintIndex * 2) - 1 'TabInedex設定
                            Me.txt季節From.TabStop = True
                            Me.txt季節To.TabIndex = .mintIndex * 2
                            Me.txt季節To.TabStop = True
                            '入力項目のサイズ
                            Me.txt季節From.NnsMaxByte = .mintNnsMaxByte
                            Me.txt季節To.NnsMaxByte = .mintNnsMaxByte
                            'VB6のLen(str)の代替であるが、True、Falseで結果が異なる時がある
                            Me.txt季節From.MaxLength = .mintNnsMaxByte
                            Me.txt季節To.MaxLength = .mintNnsMaxByte
                            '入力項目に最大入力数
                            Me.txt季節From.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            Me.txt季節To.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            'XPでのVisible不具合対応
                            lbl季節.Top = .mintPosY
                            Me.txt季節From.Top = .mintPosY
                            cbo季節From.Top = .mintPosY
                            lbl季節から.Top = .mintPosY
                            Me.txt季節To.Top = .mintPosY
                            cbo季節To.Top = .mintPosY
                            lbl季節.Left = .mintPosX
                            Me.txt季節From.Left = .mintPosX + C_Left_A
                            cbo季節From.Left = .mintPosX + C_Left_B
                            lbl季節から.Left = .mintPosX + C_Left_C
                            Me.txt季節To.Left = .mintPosX + C_Left_D
                            cbo季節To.Left = .mintPosX + C_Left_E
                            lbl季節NmFrom.Top = .mintPosY + C_Top_A
                            lbl季節NmTo.Top = .mintPosY + C_Top_A
                            ' This label is spelled lbl季節note with a lowercase n. Visual Basic
                            ' ignores case, so it is the same identifier however it is written.
                            lbl季節note.Top = .mintPosY + C_Top_A
                            lbl季節NmFrom.Left = .mintPosX + C_Left_A
                            lbl季節NmTo.Left = .mintPosX + C_Left_D
                            lbl季節note.Left = .mintPosX + C_Left_A
                            lbl季節NmFrom.Text = ""
                            lbl季節NmTo.Text = ""
                            lbl季節note.Text = ""
                            lbl季節.Visible = True

                            ' Only flag 1 shows the inputs. Any other nonzero value shows just the
                            ' caption and calls the helper after zeroing mintToTxtFlag.
                            If .mintFlag = 1 Then
                                Me.txt季節From.Visible = True
                                cbo季節From.Visible = True
                                If .mintToTxtFlag = 1 Then
                                    lbl季節から.Visible = True
                                    Me.txt季節To.Visible = True
                                    cbo季節To.Visible = True
                                    ' "########0" gives significant digits only, with at least one
                                    ' digit: 0 becomes "0".
                                    Me.txt季節From.Text = Format(.mlngInitFrom, "########0")
                                    ' For example, mlngInitTo 500000 shows "500000".
                                    Me.txt季節To.Text = Format(.mlngInitTo, "########0")
                                Else
                                    Me.txt季節From.Text = Format(.mlngInitFrom, "########0")
                                End If
                                If .mintNoteFlag = 2 Then
                                    '表示なし
                                ElseIf .mintNoteFlag = 1 Then
                                    ' The note is shown without hiding the name labels, which were
                                    ' emptied above.
                                    lbl季節note.Visible = True
                                    lbl季節note.Text = .mstrNoteContents
                                Else
                                    lbl季節NmFrom.Visible = True
                                    If .mintToTxtFlag = 1 Then
                                        lbl季節NmTo.Visible = True
                                    End If
                                End If
                            Else
                                .mintToTxtFlag = 0
                                ' Sub画面項目セット季節_Sub runs after the reset, so it sees this entry
                                ' with mintToTxtFlag 0.
                                Call Sub画面項目セット季節_Sub()
                            End If
                            '関数が呼ばれる度にintFirstTabIndexに一番若いIndex入れる
                            'data_Sentaku_baseの変更によりTabindexが設定されるため処理店舗の場合は行う
                            If .mintFlag = 1 AndAlso intFirstTabIndex > Me.txt季節From.TabIndex Then
                                ' A delegated season row reaches these checks with a mintFlag
                                ' other than 1 and mintToTxtFlag 0. With the values this method
                                ' leaves, it is never chosen.
                                mtxtBoxFirst = Me.txt季節From
                                intFirstTabIndex = Me.txt季節From.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intFirstTabIndex > Me.txt季節To.TabIndex Then
                                mtxtBoxFirst = Me.txt季節To
                                intFirstTabIndex = Me.txt季節To.TabIndex
                            End If
                            If .mintFlag = 1 AndAlso intLastTabIndex < Me.txt季節From.TabIndex Then
                                mtxtBoxLast = Me.txt季節From
                                intLastTabIndex = Me.txt季節From.TabIndex
                            End If
                            If .mintToTxtFlag = 1 AndAlso intLastTabIndex < Me.txt季節To.TabIndex Then
                                mtxtBoxLast = Me.txt季節To
                                intLastTabIndex = Me.txt季節To.TabIndex
                            End If
                        End If

                    ' The year-month-day row always shows its picker. A range uses the table
                    ' defaults, while a single value uses today's date.
                    Case C_年月日
                        ' Any nonzero flag shows the From side with its picker. This row's
                        ' first/last checks sit inside this test.
                        If .mintFlag <> 0 Then
                            lbl年月日.Text = .mstrName
                            txt年月日From.TabIndex = (.mintIndex * 2) - 1 'TabInedex設定
                            txt年月日From.TabStop = True
                            txt年月日To.TabIndex = (.mintIndex * 2)
                            txt年月日To.TabStop = True
                            '入力項目のサイズ
                            txt年月日From.NnsMaxByte = .mintNnsMaxByte
                            txt年月日To.NnsMaxByte = .mintNnsMaxByte
                            txt年月日From.MaxLength = .mintNnsMaxByte
                            txt年月日To.MaxLength = .mintNnsMaxByte
                            '入力項目に最大入力数
                            txt年月日From.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            txt年月日To.NnsMaxValue = 10 ^ (.mintNnsMaxByte) - 1
                            'XPでのVisible不具合対応
                            lbl年月日.Top = .mintPosY
                            txt年月日From.Top = .mintPosY
                            cbo年月日From.Top = .mintPosY
                            lbl年月日から.Top = .mintPosY
                            txt年月日To.Top = .mintPosY
                            cbo年月日To.Top = .mintPosY
                            lbl年月日.Left = .mintPosX
                            txt年月日From.Left = .mintPosX + C_Left_A
                            cbo年月日From.Left = .mintPosX + C_Left_B
                            lbl年月日から.Left = .mintPosX + C_Left_C
                            txt年月日To.Left = .mintPosX + C_Left_D
                            cbo年月日To.Left = .mintPosX + C_Left_E
                            lbl年月日NmFrom.Top = .mintPosY + C_Top_A
                            lbl年月日NmTo.Top = .mintPosY + C_Top_A
                            lbl年月日note.Top = .mintPosY + C_Top_A
                            lbl年月日NmFrom.Left = .mintPosX + C_Left_A
                            lbl年月日NmTo.Left = .mintPosX + C_Left_D
                            lbl年月日note.Left = .mintPosX + C_Left_A
                            lbl年月日NmFrom.Text = ""
                            lbl年月日NmTo.Text = ""
                            lbl年月日note.Text = ""
                            lbl年月日.Visible = True
                            txt年月日From.Visible = True
                            cbo年月日From.Visible = True
                            ' With no To box, today's date replaces mlngInitFrom in the table
                            ' entry. It is written as yyyyMMdd text and converted implicitly
                            ' because Option Strict is Off. Any later reader of this entry sees
                            ' today's date, not the configured default.
                            If .mintToTxtFlag = 1 Then
                                lbl年月日から.Visible = True
                                txt年月日To.Visible = True
                                cbo年月日To.Visible = True
                                ' Both ends use the "0000/00/00" pattern: 12345678 becomes
                                ' "1234/56/78".
                                txt年月日From.Text = Format(.mlngInitFrom, "0000/00/00")
                                ' The slashes here come from a numeric pattern and are always
                                ' literal. On the year-month row's single value, by contrast, "/"
                                ' in a date format follows the culture's separator.
                                txt年月日To.Text = Format(.mlngInitTo, "0000/00/00")
                            Else
                                'VB6で処理なし
                                .mlngInitFrom = Today.ToString("yyyyMMdd")
                                ' The eight date digits go through the same "0000/00/00" pattern
                                ' as a range start, so the box shows slashes between year, month
                                ' and day.
                                txt年月日From.Text = Format(.mlngInitFrom, "0000/00/00")
                            End If
                            If .mintNoteFlag = 2 Then
                                '表示なし
                            ElseIf .mintNoteFlag = 1 Then
                                ' The note is filled in and shown, but the name labels keep their
                                ' Visible state on this row.
                                lbl年月日note.Visible = True
                                lbl年月日note.Text = .mstrNoteContents
                            Else
                                lbl年月日NmFrom.Visible = True
                                If .mintToTxtFlag = 1 Then
                                    lbl年月日NmTo.Visible = True
                                End If
                            End If
                            '関数が呼ばれる度にintFirstTabIndexに一番若いIndex入れる
                            'data_Sentaku_baseの変更によりTabindexが設定されるため処理店舗の場合は行う
                            If .mintFlag = 1 AndAlso intFirstTabIndex > txt年月日From.TabIndex Then
                                ' These checks are inside the mintFlag test, so a hidden date row
                                ' is never chosen as the first or last input.
                                mtxtBoxFirst = txt年月日From
                                intFirstTabIndex = txt年月日From.TabIndex
                            End If
                            ' With mintFlag 2, the From check above fails. A range's To box can
                            ' therefore still become the first input, even though From is visible
                            ' and sits one slot earlier.
                            If .mintToTxtFlag = 1 AndAlso intFirstTabIndex > txt年月日To.TabIndex Then
                                mtxtBoxFirst = txt年月日To
                                intFirstTabIndex = txt年月日To.TabIndex
                            End If
                            If .mintFlag = 1 AndAlso intLastTabIndex < txt年月日From.TabIndex Then
                                mtxtBoxLast = txt年月日From
                                intLastTabIndex = txt年月日From.TabIndex
                            End If
                            ' As on every row, To is compared after From. A range whose slots are
                            ' the highest so far therefore leaves mtxtBoxLast on this To box.
                            If .mintToTxtFlag = 1 AndAlso intLastTabIndex < txt年月日To.TabIndex Then
                                mtxtBoxLast = txt年月日To
                                intLastTabIndex = txt年月日To.TabIndex
                            End If
                        End If
                End Select
            End With
        Next

    End Sub

End Class
