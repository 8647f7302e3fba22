''' <summary>Start (settings, database, header, layout, combos, initial values) and F1 close.</summary>
Public Class StartTests

    <Fact>
    Public Sub Start_ShowsTheConditionScreenFromTheSettingsAndTheDatabase()
        Screen.Use(Sub(f)
                       Assert.Equal("売上伝票印刷", f.lblTitle.Text)
                       Assert.Equal("H0509YS", f.lblProgramID.Text)
                       ' Store, terminal and staff codes come from the terminal settings.
                       Assert.Equal({"1", "1", "1"}, {f.lblMyTenpoCD.Text, f.lblMyTanmatuCD.Text, f.lblMyTantoCD.Text})
                       Assert.Equal({"店舗", "日付", "得意先", "担当者", "伝票番号"}, {f.lbl店舗.Text, f.lbl日付.Text, f.lbl得意先.Text, f.lbl担当者.Text, f.lblレポート.Text})
                       Assert.True(f.txt店舗To.Visible AndAlso f.txt日付To.Visible AndAlso f.txtレポートTo.Visible)
                       ' Boxes for conditions this screen does not use stay hidden.
                       Assert.False(f.txt年月From.Visible OrElse f.txt部門From.Visible OrElse f.txt商品From.Visible)
                       ' The default dates run from the first of the current month to today.
                       Assert.Equal({"0", "99999", Today.ToString("yyyy/MM/01"), Today.ToString("yyyy/MM/dd")},
                                    {f.txt店舗From.Text, f.txt店舗To.Text, f.txt日付From.Text, f.txt日付To.Text})
                       Assert.Equal({2, 3, 2}, {f.cbo店舗From.Items.Count, f.cbo得意先From.Items.Count, f.cbo担当者From.Items.Count})
                       Assert.True(f.chk納品書.Checked)
                       Assert.False(f.chk控え.Checked OrElse f.chk受領書.Checked)
                       Assert.Equal({True, False, True, False, True, True, True, False}, {f.btnFunc01.Visible, f.btnFunc02.Visible, f.btnFunc03.Visible, f.btnFunc04.Visible, f.btnFunc05.Visible, f.btnFunc06.Visible, f.btnFunc07.Visible, f.btnFunc08.Visible})
                       Assert.StartsWith("店舗コードを入力して下さい。", f.lblMessage.Text)
                       ' Focus starts on the first box, matching the store-code prompt.
                       Assert.Same(f.txt店舗From, f.ActiveControl)
                       ' The connection stays open while the screen is up; the F1 test checks that
                       ' it closes.
                       Assert.Equal(ConnectionState.Open, f.gobjCommDB.mcnnMate.State)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Start_TakesASingleMakerBoxAsTheLastInputAndAFixedEndDate()
        ' Each row replaces a whole element of the settings file. Here the maker condition gets a
        ' single box, and the date row carries a fixed end date that the screen uses instead of
        ' today.
        Screen.UseWithRows({"<Xmlメーカー>メーカー,1,0,200,480,6,0,0,,0,0,999999,6,0,メーカー", "<Xml日付>日付,1,0,200,180,2,0,0,,1,1,20240531,8,0,日付"},
                           Sub(f)
                               Assert.Equal("2024/05/31", f.txt日付To.Text)
                               Assert.False(f.txtメーカーTo.Visible)
                               ' Down stops at the last shown box.
                               f.txtメーカーFrom.Focus()
                               Ui.Press(f.txtメーカーFrom, Keys.Down)
                               Assert.Same(f.txtメーカーFrom, f.ActiveControl)
                           End Sub)
    End Sub

    <Fact>
    Public Sub F1_ClosesAndWritesTheStaffSettingsBack()
        Ui.Run(Sub()
                   Dim f = Screen.Open()
                   Dim settings = Path.Combine(Screen.Folder, "INI", "端末設定.xml")
                   ' The level is changed on disk after the screen has loaded. Finding 3 again
                   ' below proves that F1 writes its own values over the file.
                   File.WriteAllText(settings, File.ReadAllText(settings).Replace("<Xml担当Level>3<", "<Xml担当Level>0<"))
                   Ui.Press(f.txt店舗From, Keys.F1)
                   Assert.True(f.IsDisposed)
                   Assert.Contains("<Xml担当Level>3</Xml担当Level>", File.ReadAllText(settings))
                   Assert.Contains("<Xml担当者>1</Xml担当者>", File.ReadAllText(settings))
                   ' The form is disposed, but its connection object can still be read, and it
                   ' must be closed.
                   Assert.Equal(ConnectionState.Closed, f.gobjCommDB.mcnnMate.State)
               End Sub)
    End Sub

End Class
