''' <summary>Condition entry: code names and From→To copy, combos, search list, calendar, help line, F3, month range.</summary>
Public Class EntryTests

    <Fact>
    Public Sub CodeEntry_ShowsTheNameAndCopiesItToTheToBox()
        Screen.Use(Sub(f)
                       ' Typing a From code fills the From name and copies both the code and the
                       ' name to the To side, so a single code gives a range of one item.
                       Screen.Type(f.txt店舗From, "1")
                       Assert.Equal({"本店", "1", "本店"}, {f.lbl店舗NmFrom.Text, f.txt店舗To.Text, f.lbl店舗NmTo.Text})
                       ' Once the From code is entered, focus lands in the matching To box, ready
                       ' to widen the range.
                       Assert.Same(f.txt店舗To, f.ActiveControl)
                       ' The copy works the same for the customer and staff pairs, so the rule is
                       ' not tied to the store boxes.
                       Screen.Type(f.txt得意先From, "1002")
                       Assert.Equal({"有限会社みどり文具", "1002", "有限会社みどり文具"}, {f.lbl得意先NmFrom.Text, f.txt得意先To.Text, f.lbl得意先NmTo.Text})
                       Screen.Type(f.txt担当者From, "2")
                       Assert.Equal({"佐藤　花子", "2", "佐藤　花子"}, {f.lbl担当者NmFrom.Text, f.txt担当者To.Text, f.lbl担当者NmTo.Text})
                   End Sub)
    End Sub

    <Fact>
    Public Sub CodeEntry_UnknownCodeAndCopyFlagRules()
        Screen.Use(Sub(f)
                       ' An unknown code is still copied to the To box, and both name labels are
                       ' left empty.
                       Screen.Type(f.txt店舗From, "7")
                       Assert.Equal({"", "7", ""}, {f.lbl店舗NmFrom.Text, f.txt店舗To.Text, f.lbl店舗NmTo.Text})
                       ' The To box's own code names itself and copies nothing back.
                       Screen.Type(f.txt店舗To, "2")
                       Assert.Equal({"7", "", "駅前店"}, {f.txt店舗From.Text, f.lbl店舗NmFrom.Text, f.lbl店舗NmTo.Text})
                       ' Copy flag 0: the name shows, the To box keeps its value.
                       f.gudt項目Data(11).mintCopyFlag = 0
                       Screen.Type(f.txt担当者From, "1")
                       ' 99999 is the initial To value, as the F3 test also shows for the store
                       ' pair.
                       Assert.Equal({"山田　太郎", "99999"}, {f.lbl担当者NmFrom.Text, f.txt担当者To.Text})
                   End Sub)
    End Sub

    <Fact>
    Public Sub Combo_PutsTheCodeAndNameOfThePickedRow()
        Screen.Use(Sub(f)
                       ' Setting SelectedIndex in code does not raise SelectionChangeCommitted,
                       ' which WinForms raises only for a user's choice, so the test raises it by
                       ' hand.
                       f.cbo得意先From.SelectedIndex = 2
                       Ui.Raise(f.cbo得意先From, "OnSelectionChangeCommitted")
                       ' Index 2 is the third customer row, 1003, in the same order (1001, 1002,
                       ' 1003) that the search list shows.
                       Assert.Equal({"1003", "さくら食品株式会社"}, {f.txt得意先From.Text, f.lbl得意先NmFrom.Text})
                       ' The To list keeps its own row.
                       Assert.Equal(0, f.cbo得意先to.SelectedIndex)
                   End Sub)
    End Sub

    <Fact>
    Public Sub SearchList_PicksACodeOrCancels()
        Screen.Use(Sub(f)
                       Dim rows As String = Nothing
                       Dim condition As String = Nothing
                       ' The dialog handler is set up before the Home key that opens the search
                       ' list, and it records the condition label and the rows before it picks
                       ' one.
                       Ui.Answer(Of frmMASTER_GET.mfrmMASTER_GET)(Sub(d)
                                                                     condition = d.mstrInCond1_Name
                                                                     ' SubItems(1) is the name column, so rows holds the
                                                                     ' store names in list order.
                                                                     rows = String.Join(",", d.lvwList.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text))
                                                                     ' Item 1 is the second row, 駅前店, so the From box
                                                                     ' should receive code 2.
                                                                     d.lvwList.Items(1).Selected = True
                                                                     d.Pick()
                                                                 End Sub)
                       f.txt店舗From.Focus()
                       Ui.Press(f.txt店舗From, Keys.Home)
                       Assert.Equal("本店,駅前店", rows)
                       Assert.Equal("店舗:", condition)
                       Assert.Equal({"2", "駅前店"}, {f.txt店舗From.Text, f.lbl店舗NmFrom.Text})
                       ' After a pick, focus moves on from the From box, unlike the cancel case
                       ' below.
                       Assert.NotSame(f.txt店舗From, f.ActiveControl)
                       ' The customer list; cancel leaves the box as it was.
                       Ui.Answer(Of frmMASTER_GET.mfrmMASTER_GET)(Sub(d)
                                                                     ' ListViewItem.Text is the first subitem, the code
                                                                     ' column, so this time rows holds the customer
                                                                     ' codes.
                                                                     rows = String.Join(",", d.lvwList.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
                                                                     ' Closing without Pick is the cancel path, so the
                                                                     ' box keeps 0 and focus stays on it.
                                                                     d.Close()
                                                                 End Sub)
                       f.txt得意先From.Focus()
                       Ui.Press(f.txt得意先From, Keys.Home)
                       Assert.Equal("1001,1002,1003", rows)
                       Assert.Equal("0", f.txt得意先From.Text)
                       Assert.Same(f.txt得意先From, f.ActiveControl)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Calendar_OpensOnTheBoxDateAndWritesThePickedDay()
        Screen.Use(Sub(f)
                       ' The box date decides where the calendar opens, with the selection on
                       ' 05/10 and the month view starting 05/01.
                       f.txt日付From.Text = "2024/05/10"
                       Dim opened, shown As Date
                       ' A click on a day selects it and raises DateSelected, as the mouse does under Mono.
                       Dim day = New Date(2024, 5, 20)
                       Ui.Answer(Of FrmMCalendar.mFrmMCalendar)(Sub(c)
                                                                   opened = c.mclMCalender1.SelectionStart
                                                                   ' GetDisplayRange(True) gives only the fully shown
                                                                   ' month, so its start is the first day of the month
                                                                   ' that holds the box date.
                                                                   shown = c.mclMCalender1.GetDisplayRange(True).Start
                                                                   c.mclMCalender1.SetDate(day)
                                                                   Ui.Raise(c.mclMCalender1, "OnDateSelected", New DateRangeEventArgs(day, day))
                                                                   ' The close is guarded because choosing a date may
                                                                   ' already have closed the calendar.
                                                                   If c.Visible Then c.Close()
                                                               End Sub)
                       f.txt日付From.Focus()
                       Ui.Press(f.txt日付From, Keys.Home)
                       Assert.Equal(New Date(2024, 5, 10), opened)
                       Assert.Equal(New Date(2024, 5, 1), shown)
                       Assert.Equal("2024/05/20", f.txt日付From.Text)
                       ' Picking the From date moves focus on to the To date.
                       Assert.Same(f.txt日付To, f.ActiveControl)
                       ' The ▼ beside the To date opens it too; Esc leaves the date.
                       Dim before = f.txt日付To.Text
                       Ui.Answer(Of FrmMCalendar.mFrmMCalendar)(Sub(c) Ui.Press(c, Keys.Escape))
                       ' Raising OnClick on the ▼ combo opens the calendar for the To date, the
                       ' same way the Home key does for the From date.
                       Ui.Raise(f.cbo日付To, "OnClick")
                       Assert.Equal(before, f.txt日付To.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub HelpLine_FollowsTheFocusAndArrowsMoveBetweenBoxes()
        Screen.Use(Sub(f)
                       f.txt得意先From.Focus()
                       ' Pumping messages lets the focus change reach the form before the help
                       ' line is read.
                       Ui.Pump(100)
                       Assert.StartsWith("得意先コードを入力して下さい。", f.lblMessage.Text)
                       ' Down moves within a pair first, from From to To, and then from To to the
                       ' next item's From, which switches the help line to staff.
                       Ui.Press(f.txt得意先From, Keys.Down)
                       Assert.Same(f.txt得意先To, f.ActiveControl)
                       Ui.Press(f.txt得意先To, Keys.Down)
                       Assert.StartsWith("担当者コードを入力して下さい。", f.lblMessage.Text)
                       ' Up from the staff From goes back to the customer To, the reverse of the
                       ' Down steps.
                       Ui.Press(f.txt担当者From, Keys.Up)
                       Assert.Same(f.txt得意先To, f.ActiveControl)
                   End Sub)
    End Sub

    <Fact>
    Public Sub F3_BringsBackTheInitialValues()
        Screen.Use(Sub(f)
                       Screen.Type(f.txt店舗From, "2")
                       f.txt日付From.Text = "2024/05/01"
                       f.chk受領書.Checked = True
                       f.chk納品書.Checked = False
                       ' F3 is pressed from the store To box, and the reset covers the dates and
                       ' check boxes as well as the focused pair.
                       Ui.Press(f.txt店舗To, Keys.F3)
                       Assert.Equal({"0", "99999", "", ""}, {f.txt店舗From.Text, f.txt店舗To.Text, f.lbl店舗NmFrom.Text, f.lbl店舗NmTo.Text})
                       ' The initial From date is the first day of the current month, so the
                       ' expected text is built from Today.
                       Assert.Equal(Today.ToString("yyyy/MM/01"), f.txt日付From.Text)
                       ' The check boxes return to 納品書 on and 受領書 off, the reverse of what was set
                       ' above.
                       Assert.True(f.chk納品書.Checked)
                       Assert.False(f.chk受領書.Checked)
                       Assert.Equal("", f.lblMessage.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub MonthRange_SetsTheDateRangeByTheClosingDay()
        ' The extra settings row shows the month boxes, and with closing day 0 the months 2024/04
        ' to 2024/05 cover whole calendar months, 04/01 to 05/31.
        Screen.UseWithRows({"<Xml年月>年月,1,0,200,480,6,0,0,,1,202404,202405,6,0,売上年月"},
                           Sub(f)
                               Assert.True(f.txt年月From.Visible)
                               Assert.Equal({"2024/04", "2024/05", "2024/04/01", "2024/05/31"}, {f.txt年月From.Text, f.txt年月To.Text, f.txt日付From.Text, f.txt日付To.Text})
                               ' The new closing day takes effect only when F3 works out the
                               ' initial values again.
                               f.gudtSystmInfo.mintSIME = 20
                               Ui.Press(f.txt店舗From, Keys.F3)
                               ' With closing on the 20th, the range starts the day after the
                               ' March close (03/20 + 1 = 03/21) and ends on the May close, 05/20.
                               Assert.Equal({"2024/03/21", "2024/05/20"}, {f.txt日付From.Text, f.txt日付To.Text})
                           End Sub)
    End Sub

    <Fact>
    Public Sub InputBox_FormatsOnLeavingAndKeepsAValueOutOfRange()
        Screen.Use(Sub(f)
                       ' On leaving the box, an eight-digit date gets its slashes, so 20240105
                       ' becomes 2024/01/05.
                       Screen.Type(f.txt日付From, "20240105")
                       Assert.Equal("2024/01/05", f.txt日付From.Text)
                       Dim message As String = Nothing
                       ' The message handler is set before the entry so that the message text can
                       ' be captured and checked.
                       Ui.AnswerMessage(Sub(m) message = m)
                       Screen.Type(f.txt担当者From, "123456")
                       ' 123456 is above the 0-99999 range, so the message appears and focus stays
                       ' in the box.
                       Assert.Equal("入力は 0-99999 です。", message)
                       Assert.Same(f.txt担当者From, f.ActiveControl)
                       ' An empty staff From box becomes 0, the lowest code in the range.
                       Screen.Type(f.txt担当者From, "")
                       Assert.Equal("0", f.txt担当者From.Text)
                   End Sub)
    End Sub

End Class
