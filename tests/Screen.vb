''' <summary>Opens the condition screen the way the program does (its default instance) and waits until it is shown.</summary>
Public Module Screen

    Public ReadOnly Property Folder As String
        Get
            Return Application.StartupPath
        End Get
    End Property

    Public Function Open() As Global.H0509YS.H0509YS
        Dim f = Global.H0509YS.My.MyProject.Forms.H0509YS
        f.Show()
        Ui.Pump(1000)
        Return f
    End Function

    ''' <summary>Runs body on the forms thread with the screen open, and closes it afterwards.</summary>
    Public Sub Use(ByVal body As Action(Of Global.H0509YS.H0509YS))
        Ui.Run(Sub()
                   Dim f = Open()
                   Try
                       body(f)
                   Finally
                       If Not f.IsDisposed Then f.Close()
                   End Try
               End Sub)
    End Sub

    ''' <summary>Runs Use with rows of the settings file replaced (each given as "<Xml名>fields"), and puts the file back.</summary>
    Public Sub UseWithRows(ByVal rows As String(), ByVal body As Action(Of Global.H0509YS.H0509YS))
        Dim ini = Path.Combine(Folder, "INI", "H0509YS_売上伝票印刷.xml")
        Dim original = File.ReadAllBytes(ini)
        Dim sjis = Text.Encoding.GetEncoding("Shift_JIS")
        Dim copy = sjis.GetString(original)
        For Each row In rows
            copy = Text.RegularExpressions.Regex.Replace(copy, row.Substring(0, row.IndexOf(">"c) + 1) & "[^<]*<", row & "<")
        Next
        File.WriteAllBytes(ini, sjis.GetBytes(copy))
        Try
            Use(body)
        Finally
            File.WriteAllBytes(ini, original)
        End Try
    End Sub

    ''' <summary>Sets a box's text as typed and leaves it, so that it is validated.</summary>
    Public Sub Type(ByVal box As TextBox, ByVal text As String)
        box.Focus()
        box.Text = text
        Ui.Press(box, Keys.Enter)
    End Sub

End Module
