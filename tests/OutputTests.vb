''' <summary>F7 PDF file (GetPdfFileName, the save dialog, PdfExport) and F6 print (PrintQuick).</summary>
Public Class OutputTests

    ''' <summary>Answers the save dialog with a file name, or cancels it when fileName is Nothing.</summary>
    Private Shared Sub AnswerSave(ByVal fileName As String)
        ' The save dialog is found by the type name of its form, and its buttons by their
        ' captions, Cancel or Save.
        Ui.AnswerForm(Function(d) d.GetType.Name = "DialogForm",
                      Sub(d)
                          Dim buttons = d.Controls.OfType(Of Button)()
                          If fileName Is Nothing Then
                              buttons.First(Function(b) b.Text = "Cancel").PerformClick()
                          Else
                              ' The name goes into the combo box that takes typed text, since a
                              ' DropDownList combo accepts only its listed items.
                              d.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = fileName
                              buttons.First(Function(b) b.Text = "Save").PerformClick()
                          End If
                      End Sub)
    End Sub

    <Fact>
    Public Sub F7_WritesThePdfFileChosenInTheDialog()
        Dim pdf = Path.Combine(Path.GetTempPath(), "h0509ys-test.PDF")
        ' The file is deleted first, so finding it afterwards shows that this run wrote it.
        File.Delete(pdf)
        Screen.Use(Sub(f)
                       PreviewTests.SampleRange(f)
                       AnswerSave(pdf)
                       Ui.Press(f.txt店舗From, Keys.F7)
                       Assert.True(File.Exists(pdf))
                       Dim content = File.ReadAllText(pdf)
                       Assert.StartsWith("%PDF", content)
                       ' The \b keeps the /Pages tree node out of the count, so 4 counts the page
                       ' objects, one for each printed page.
                       Assert.Equal(4, Text.RegularExpressions.Regex.Matches(content, "/Type\s*/Page\b").Count)
                       Assert.Equal("ＰＤＦを作成しました", f.lblMessage.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub F7_CancelOrAnotherExtensionWritesNoFile()
        Dim txt = Path.Combine(Path.GetTempPath(), "h0509ys-test.txt")
        File.Delete(txt)
        Screen.Use(Sub(f)
                       PreviewTests.SampleRange(f)
                       ' Cancel gives status 1, and a name that doesn't end with the checked
                       ' extension gives status 2; neither writes a file.
                       AnswerSave(Nothing)
                       Ui.Press(f.txt店舗From, Keys.F7)
                       Assert.Equal(1, f.gobjCommDB.mintCSV_Write_Status)
                       AnswerSave(txt)
                       Ui.Press(f.txt店舗From, Keys.F7)
                       Assert.Equal(2, f.gobjCommDB.mintCSV_Write_Status)
                       Assert.False(File.Exists(txt))
                       Assert.Equal("", f.lblMessage.Text)
                       ' The message line and the progress bar are checked to stay at their start
                       ' values after both refusals.
                       Assert.Equal(0, f.ProgressBar1.Value)
                   End Sub)
    End Sub

    ''' <summary>The number of jobs that the printer PDF has completed.</summary>
    Private Shared Function CompletedJobs() As Integer
        ' lpstat lists the completed jobs of the printer named PDF one per line, so the number of
        ' non-empty lines is the job count.
        Using p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("lpstat", "-W completed -o PDF") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim lines = p.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
            ' The output is read to the end before WaitForExit, so a full output pipe cannot keep
            ' the process from exiting.
            p.WaitForExit()
            Return lines
        End Using
    End Function

    <Fact>
    Public Sub F6_PrintsToTheSetPrinterOrAsksForOne()
        Screen.Use(Sub(f)
                       PreviewTests.SampleRange(f)
                       Dim asked = 0
                       Dim isPrintDialog = Function(d As Form) d.GetType.Name = "DialogForm" AndAlso d.Text = "Print"
                       Dim countAndClose As Action(Of Form) = Sub(d)
                                                                  asked += 1
                                                                  d.Close()
                                                              End Sub
                       ' An empty name, NON and a printer that does not exist each make F6 open
                       ' the print dialog, so asked reaches 3.
                       For Each printer In {"", "NON", "NO-SUCH-PRINTER"}
                           f.gobjCommDB.Xml初期設定.Xmlプリンター = printer
                           Ui.AnswerForm(isPrintDialog, countAndClose)
                           Ui.Press(f.txt店舗From, Keys.F6)
                       Next
                       Assert.Equal(3, asked)
                       ' The settings name the cups-pdf printer: no dialog, and CUPS completes the job.
                       f.gobjCommDB.Xml初期設定.Xmlプリンター = "PDF"
                       ' The count is taken before F6, so any rise belongs to this job.
                       Dim before = CompletedJobs()
                       Ui.AnswerForm(isPrintDialog, countAndClose)
                       Ui.Press(f.txt店舗From, Keys.F6)
                       Assert.Equal(3, asked)
                       Dim printed As Func(Of Boolean) = Function() CompletedJobs() > before
                       ' CUPS finishes the job apart from the form, so the test polls for up to 30
                       ' seconds, pumping messages for 500 ms between checks.
                       Dim until = Date.Now.AddSeconds(30)
                       While Not printed() AndAlso Date.Now < until
                           Ui.Pump(500)
                       End While
                       Assert.True(printed())
                       Assert.Equal("", f.lblMessage.Text)
                   End Sub)
    End Sub

End Class
