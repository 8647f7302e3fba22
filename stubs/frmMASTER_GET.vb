' Stand-in for the shared search dialog library frmMASTER_GET, which can't be had here: a modal list of
' code and name of the master that mintInMaster names, for company mintInKaisya, narrowed by the
' optional code-range rows. Enter or double-click picks a row, Esc or closing cancels.
Imports Oracle.DataAccess.Client

Namespace frmMASTER_GET

    Public Class mfrmMASTER_GET
        Inherits Form

        Public mcnnMate As OracleConnection
        Public mobjCmn As clsCommDB.mclsCommDB

        Public mintInMaster As Integer
        Public mintInMasterSub As Integer
        Public mintInKaisya As Integer
        Public mblnInCond1_Flag As Boolean
        Public mstrInCond1_Name As String = ""
        Public mlngInCond1_From As Long
        Public mlngInCond1_To As Long
        Public mblnInCond2_Flag As Boolean
        Public mstrInCond2_Name As String = ""
        Public mlngInCond2_From As Long
        Public mlngInCond2_To As Long

        Public mblnOutFlag As Boolean
        Public mlngOutCD As Long
        Public mstrOutNM As String = ""

        Public ReadOnly lvwList As New ListView
        Private ReadOnly pnlCond As New Panel
        Private ReadOnly txtFrom(1) As TextBox
        Private ReadOnly txtTo(1) As TextBox

        ''' <summary>Master number → table; 13 is SNAME with MAIN = mintInMasterSub.</summary>
        Private Shared ReadOnly Tables As New Dictionary(Of Integer, String) From {
            {3, "TENPO"}, {5, "BUMON"}, {8, "SIIRE"}, {9, "MAKER"}, {13, "SNAME"},
            {14, "TANTO"}, {20, "KMF"}, {23, "CLASS"}, {30, "HINBAN"}}

        Public Sub New()
            Text = "検索"
            StartPosition = FormStartPosition.CenterScreen
            Size = New Size(480, 450)
            KeyPreview = True
            MinimizeBox = False
            MaximizeBox = False
            lvwList.Dock = DockStyle.Fill
            lvwList.View = View.Details
            lvwList.FullRowSelect = True
            lvwList.MultiSelect = False
            lvwList.HideSelection = False
            lvwList.Columns.Add("コード", 120, HorizontalAlignment.Right)
            lvwList.Columns.Add("名称", 300)
            pnlCond.Dock = DockStyle.Top
            Controls.Add(lvwList)
            Controls.Add(pnlCond)
            AddHandler lvwList.DoubleClick, Sub() Pick()
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            mblnOutFlag = False
            Dim conds = {mblnInCond1_Flag, mblnInCond2_Flag}
            Dim names = {mstrInCond1_Name, mstrInCond2_Name}
            Dim froms = {mlngInCond1_From, mlngInCond2_From}
            Dim tos = {mlngInCond1_To, mlngInCond2_To}
            Dim top As Integer = 4
            For i As Integer = 0 To 1
                If Not conds(i) Then Continue For
                pnlCond.Controls.Add(New Label With {.Text = names(i), .Location = New Point(8, top + 3), .AutoSize = True})
                txtFrom(i) = New TextBox With {.Text = froms(i).ToString, .Location = New Point(90, top), .Width = 100}
                txtTo(i) = New TextBox With {.Text = tos(i).ToString, .Location = New Point(220, top), .Width = 100}
                pnlCond.Controls.Add(New Label With {.Text = "～", .Location = New Point(196, top + 3), .AutoSize = True})
                pnlCond.Controls.AddRange({txtFrom(i), txtTo(i)})
                Dim btn As New Button With {.Text = "検索", .Location = New Point(330, top - 1), .Width = 70}
                AddHandler btn.Click, Sub() FillList()
                pnlCond.Controls.Add(btn)
                top += 28
            Next
            pnlCond.Height = top
            pnlCond.Visible = top > 4
            FillList()
        End Sub

        ''' <summary>Reads the code and name rows of the master into the list.</summary>
        Public Sub FillList()
            lvwList.Items.Clear()
            Dim table As String = Nothing
            If Not Tables.TryGetValue(mintInMaster, table) Then Return
            Dim code As String = If(mintInMaster = 13, "SUB", "CD")
            Dim sql As String = "select " & code & " as CD, MAX(NM) as NM from " & table & " where KAISYA = :k"
            If mintInMaster = 13 Then sql &= " and MAIN = :m and SUB > 0"
            Dim cmd As New OracleCommand()
            cmd.Connection = mcnnMate
            cmd.Parameters.Add("k", mintInKaisya)
            cmd.Parameters.Add("m", mintInMasterSub)
            For i As Integer = 0 To 1
                If txtFrom(i) Is Nothing Then Continue For
                sql &= " and " & code & " between :f" & i & " and :t" & i
                cmd.Parameters.Add("f" & i, MyLib.Tool.TrimCLng(txtFrom(i).Text, " ,"))
                cmd.Parameters.Add("t" & i, MyLib.Tool.TrimCLng(txtTo(i).Text, " ,"))
            Next
            cmd.CommandText = sql & " group by " & code & " order by " & code
            Dim reader = cmd.ExecuteReader()
            Try
                While reader.Read()
                    lvwList.Items.Add(New ListViewItem({reader("CD").ToString, reader("NM").ToString}))
                End While
            Finally
                reader.Close()
            End Try
            If lvwList.Items.Count > 0 Then
                lvwList.Items(0).Selected = True
                lvwList.Items(0).Focused = True
            End If
            lvwList.Select()
        End Sub

        ''' <summary>Takes the selected row and closes.</summary>
        Public Sub Pick()
            If lvwList.SelectedItems.Count = 0 Then Return
            mlngOutCD = CLng(lvwList.SelectedItems(0).SubItems(0).Text)
            mstrOutNM = lvwList.SelectedItems(0).SubItems(1).Text
            mblnOutFlag = True
            Close()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Enter AndAlso ActiveControl Is lvwList Then
                e.Handled = True
                Pick()
            ElseIf e.KeyCode = Keys.Escape Then
                e.Handled = True
                Close()
            End If
        End Sub

    End Class

End Namespace
