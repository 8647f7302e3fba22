Imports GrapeCity.ActiveReports.Document

''' <summary>F5 preview: CreateReport, GetData (the SQL), the report's pages and the viewer.</summary>
Public Class PreviewTests

    ''' <summary>Presses F5 and hands back the pages that the viewer showed (Nothing when no viewer opened).</summary>
    Friend Shared Function Preview(ByVal f As Global.H0509YS.H0509YS) As List(Of Page)
        ' Stays Nothing unless a frmView opens, which is how the tests detect that F5 stopped
        ' before showing anything.
        Dim pages As List(Of Page) = Nothing
        ' The answer is armed before the key press because the press does not come back while the
        ' form is still handling F5. A viewer shown inside that handling can only be reached by
        ' the timer that Answer starts.
        Ui.Answer(Of Global.H0509YS.frmView)(Sub(v)
                                                  ' The pages are read before Close, while the viewer
                                                  ' still holds its document.
                                                  pages = v.Viewer1.Document.Pages
                                                  v.Close()
                                              End Sub)
        ' Press raises F5 on the form first when KeyPreview is on, then on the store box.
        Ui.Press(f.txt店舗From, Keys.F5)
        Return pages
    End Function

    ''' <summary>The page's texts, top to bottom, left to right.</summary>
    Friend Shared Function TextList(ByVal page As Page) As List(Of String)
        ' Only PageText items count. Sorting by Top, then Left on equal Top, gives stable indices:
        ' the tests read index 0 as the page title and index 6 as the slip number.
        Return page.Items.OfType(Of PageText)().OrderBy(Function(t) t.Bounds.Top).ThenBy(Function(t) t.Bounds.Left).Select(Function(t) t.Text).ToList()
    End Function

    Friend Shared Function Texts(ByVal page As Page) As String
        ' The "|" join lets one Contains check several neighbouring texts in order. For example,
        ' "合計数量|4|売上金額|1,600" needs four consecutive texts.
        Return String.Join("|", TextList(page))
    End Function

    Friend Shared Sub SampleRange(ByVal f As Global.H0509YS.H0509YS)
        ' A fixed range keeps the sample slips inside the dates, whatever today's default month
        ' would be.
        f.txt日付From.Text = "2024/05/01"
        f.txt日付To.Text = "2024/05/31"
    End Sub

    <Fact>
    Public Sub F5_ShowsOnePagePerSlipAndTypeWithLinesTotalsAndTaxes()
        Screen.Use(Sub(f)
                       SampleRange(f)
                       ' With the copy and the receipt checked as well, each slip gets three
                       ' pages. Four slips give the 12 pages checked below.
                       f.chk控え.Checked = True
                       f.chk受領書.Checked = True
                       Dim pages = Preview(f)
                       Assert.Equal(12, pages.Count)
                       Dim order = pages.Select(Function(p) TextList(p)(0) & " " & TextList(p)(6)).ToList()
                       ' The slips do not come in number order: pages 0–2 are 1001, 3–5 are 1003,
                       ' 6–8 are 1002 and 9–11 are 1004.
                       Assert.Equal({"納  品  書 1001", "納  品  書（控） 1001", "受  領  書 1001", "納  品  書 1003"}, order.Take(4))
                       Assert.Equal({"納  品  書 1002", "納  品  書 1004", "受  領  書 1004"}, {order(6), order(9), order(11)})
                       Dim first = Texts(pages(0))
                       For Each part In {"2024/05/10", "株式会社青空商店|様", "150-0001", "東京都渋谷区神宮前1-2-3", "03-1111-1111", "掛売", "本店", "山田　太郎",
                                         "株式会社サンプル商事", "FAX 03-0000-0001", "1|4901000000011|緑茶　500ml|2|150|300", "3|||1|800|800",
                                         "午前着指定", "合計数量|4|売上金額|1,600", "消費税|154"}
                           Assert.Contains(part, first)
                       Next
                       ' A regex is used because the spacing between the rate blocks varies. The
                       ' bases 1,300 + 300 make the 1,600 sales amount, and the taxes 130 + 24
                       ' make the 154 checked above.
                       Assert.Matches("10%対象 +1,300　消費税 +130\s+ 8%対象 +300　消費税 +24", first)
                       ' Page 9, the first page of slip 1004, shows 掛返 where slip 1001 showed 掛売.
                       Assert.Contains("掛返", Texts(pages(9)))
                       ' After a successful preview, the message line is empty and the progress
                       ' bar is back at 0.
                       Assert.Equal("", f.lblMessage.Text)
                       Assert.Equal(0, f.ProgressBar1.Value)
                   End Sub)
    End Sub

    <Fact>
    Public Sub F5_ConditionsNarrowTheSlips()
        Screen.Use(Sub(f)
                       SampleRange(f)
                       ' A lambda, so each call previews again with the boxes as they are at that
                       ' moment.
                       Dim slips = Function() String.Join(",", Preview(f).Select(Function(p) TextList(p)(6)))
                       f.txt店舗From.Text = "2" : f.txt店舗To.Text = "2"
                       Assert.Equal("1002", slips())
                       ' Each condition is reset to its widest range before the next one is
                       ' narrowed, so the checks do not stack.
                       f.txt店舗From.Text = "0" : f.txt店舗To.Text = "99999"
                       f.txt得意先From.Text = "1001" : f.txt得意先To.Text = "1001"
                       Assert.Equal("1001,1004", slips())
                       f.txt得意先From.Text = "0" : f.txt得意先To.Text = "999999"
                       f.txt担当者From.Text = "2" : f.txt担当者To.Text = "2"
                       Assert.Equal("1002,1004", slips())
                       f.txt担当者From.Text = "0" : f.txt担当者To.Text = "99999"
                       f.txtレポートFrom.Text = "1002" : f.txtレポートTo.Text = "1003"
                       ' gint敬称 = 1 turns the honorific after the customer name from 様 into 御中.
                       f.gint敬称 = 1
                       Dim pages = Preview(f)
                       Assert.Equal("1003,1002", String.Join(",", pages.Select(Function(p) TextList(p)(6))))
                       Assert.Contains("さくら食品株式会社|御中", Texts(pages(0)))
                   End Sub)
    End Sub

    <Fact>
    Public Sub F5_ChecksTheSlipTypeAndThatDataMatches()
        Screen.Use(Sub(f)
                       Dim message As String = Nothing
                       ' Delivery slip is the only type checked at start, so unchecking it leaves
                       ' no type.
                       f.chk納品書.Checked = False
                       Ui.AnswerMessage(Sub(m) message = m)
                       Assert.Null(Preview(f))
                       Assert.Equal("印刷種別（納品書 又は 受領書）の指定がありません。", message)
                       f.chk受領書.Checked = True
                       f.txt日付From.Text = "2023/01/01"
                       f.txt日付To.Text = "2023/01/31"
                       ' Each answer fires once and drops its timer, so a new one is needed before
                       ' the second preview.
                       Ui.AnswerMessage(Sub(m) message = m)
                       Assert.Null(Preview(f))
                       Assert.Equal("該当の売上データはありません。", message)
                       ' The message line and cursor are restored on the failing paths too.
                       Assert.Equal("", f.lblMessage.Text)
                       Assert.Equal(Cursors.Default, f.Cursor)
                   End Sub)
    End Sub

End Class
