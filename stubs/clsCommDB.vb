' Stand-in for the shared class library clsCommDB, which can't be had here: the terminal settings
' (INI\端末設定.xml beside the exe: company, store, terminal, staff, 処理店舗, 週開始曜日, 担当Level,
' PDF folder, printer and database connection), the database connection, the log file, the
' save-file dialog for written files and the message table.
Imports System.IO
Imports System.Text
Imports System.Xml.Serialization
Imports Oracle.DataAccess.Client

Namespace clsCommDB

    ''' <summary>The terminal settings file.</summary>
    Public Class Xml端末設定
        Public Xml会社 As String = "1"
        Public Xml店舗 As String = "1"
        Public Xml端末 As String = "1"
        Public Xml担当者 As String = "0"
        Public Xml処理店舗 As String = "99999"
        Public Xml週開始曜日 As String = "0"
        Public Xml担当Level As String = "0"
        Public XmlPDF_PATH As String = ""
        Public Xmlプリンター As String = ""
        Public XmlDB接続 As String = ""
    End Class

    Public Class mclsCommDB

        Public mstrPATH As String = ""
        Public mstrPGMID As String = ""
        Public Xml初期設定 As New Xml端末設定
        Public mcnnMate As OracleConnection
        Public mdtmSYSDATE As Date

        Public mstrMsg_1 As String = ""

        Public mstrCSV_Write_Title As String = ""
        Public mstrCSV_Write_Path As String = ""
        Public mstrCSV_Write_Name As String = ""
        Public mstrCSV_Write_Filter As String = ""
        Public mstrCSV_Write_Filter_Chk As String = ""
        Public mstrCSV_Write_File_Name As String = ""
        ''' <summary>0 chosen, 1 cancelled, 2 wrong extension, 9 failure.</summary>
        Public mintCSV_Write_Status As Integer

        Private ReadOnly Property SettingsFile As String
            Get
                Return Path.Combine(mstrPATH, "INI", "端末設定.xml")
            End Get
        End Property

        ''' <summary>Reads the terminal settings and makes the connection (not yet opened).</summary>
        Public Function pfc共通開始(ByVal owner As Object) As Boolean
            If MyLib.Tool.GetXmlFile(SettingsFile, Xml初期設定, "UTF-8") <> 0 Then
                psbログ出力("terminal settings not read: " & SettingsFile)
                Return False
            End If
            Try
                mcnnMate = New OracleConnection(Xml初期設定.XmlDB接続)
            Catch ex As Exception
                psbログ出力ERR(mstrPGMID, "connection settings", ex)
                Return False
            End Try
            Return True
        End Function

        Public Function pfcDBOpen() As Boolean
            Try
                mcnnMate.Open()
                Return True
            Catch ex As Exception
                psbログ出力ERR(mstrPGMID, "database open", ex)
                Return False
            End Try
        End Function

        Public Function pfcGetSysdate() As Boolean
            Try
                mdtmSYSDATE = CDate(New OracleCommand("select localtimestamp", mcnnMate).ExecuteScalar())
                Return True
            Catch ex As Exception
                psbログ出力ERR(mstrPGMID, "select localtimestamp", ex)
                mdtmSYSDATE = Now
                Return False
            End Try
        End Function

        ''' <summary>Writes the terminal settings back.</summary>
        Public Sub psb共通終了()
            Try
                Using writer As New StreamWriter(SettingsFile, False, New UTF8Encoding(False))
                    Dim serializer As New XmlSerializer(GetType(Xml端末設定))
                    serializer.Serialize(writer, Xml初期設定)
                End Using
            Catch ex As Exception
                psbログ出力ERR(mstrPGMID, "terminal settings not written: " & SettingsFile, ex)
            End Try
        End Sub

        Public Sub psbログ出力(ByVal strText As String)
            Try
                Dim folder As String = Path.Combine(mstrPATH, "LOG")
                Directory.CreateDirectory(folder)
                File.AppendAllText(Path.Combine(folder, If(mstrPGMID = "", "COMMON", mstrPGMID) & ".log"),
                                   Now.ToString("yyyy/MM/dd HH:mm:ss ") & strText & vbCrLf, Encoding.UTF8)
            Catch
            End Try
        End Sub

        Public Sub psbログ出力ERR(ByVal strPGMID As String, ByVal strText As String, ByVal ex As Exception)
            psbログ出力("ERROR " & strPGMID & " " & strText & If(ex Is Nothing, "", vbCrLf & ex.ToString))
        End Sub

        ''' <summary>The save-file dialog for a written file: sets mstrCSV_Write_File_Name and mintCSV_Write_Status.</summary>
        Public Function pfcCSV_Write_Main() As Boolean
            mstrCSV_Write_File_Name = ""
            Try
                Using dlg As New SaveFileDialog
                    dlg.Title = mstrCSV_Write_Title
                    dlg.InitialDirectory = Path.Combine(mstrPATH, mstrCSV_Write_Path)
                    Directory.CreateDirectory(dlg.InitialDirectory)
                    dlg.FileName = mstrCSV_Write_Name
                    dlg.Filter = mstrCSV_Write_Filter
                    dlg.OverwritePrompt = True
                    If dlg.ShowDialog() <> DialogResult.OK Then
                        mintCSV_Write_Status = 1
                    ElseIf Not dlg.FileName.EndsWith(mstrCSV_Write_Filter_Chk, StringComparison.OrdinalIgnoreCase) Then
                        mintCSV_Write_Status = 2
                    Else
                        mstrCSV_Write_File_Name = dlg.FileName
                        mintCSV_Write_Status = 0
                    End If
                End Using
            Catch ex As Exception
                psbログ出力ERR(mstrPGMID, "save dialog", ex)
                mintCSV_Write_Status = 9
            End Try
            Return mintCSV_Write_Status = 0
        End Function

        ''' <summary>Reads the first message numbered intFrom..intTo from the message table into mstrMsg_1.</summary>
        Public Function FncGET_MSG(ByVal intFrom As Integer, ByVal intTo As Integer) As Boolean
            mstrMsg_1 = ""
            Try
                Dim cmd As New OracleCommand("select MSG1 from MSG where MSGNO between :f and :t order by MSGNO", mcnnMate)
                cmd.Parameters.Add("f", intFrom)
                cmd.Parameters.Add("t", intTo)
                Dim value As Object = cmd.ExecuteScalar()
                If value Is Nothing OrElse IsDBNull(value) Then Return False
                mstrMsg_1 = value.ToString
                Return True
            Catch ex As Exception
                psbログ出力ERR(mstrPGMID, "MSG", ex)
                Return False
            End Try
        End Function

    End Class

End Namespace
