'*****************************************************************************************
'*　クラス名　　　　：　rptNorretra（売上伝票　納品書／納品書（控）／受領書）
'*　１伝票・１印刷種別で１ページ（KUBN, TENPO, KYAKU, DDATE, DENP, DENP_TYPE で改ページ）
'*****************************************************************************************
Public Class rptNorretra

    ''' <summary>
    ''' The caller fills these public fields and STaxDt before the report runs; ReportStart reads
    ''' gint敬称 and gudtSystmInfo once.
    ''' </summary>
    Public gobjCommDB As clsCommDB.mclsCommDB
    Public gudtSystmInfo As clsSYSTM.mclsSYSTM.Data
    Public gobjTaxmf As clsTAXMF.mclsTAXMF
    Public gint敬称 As Integer = 0

    '税率別の消費税（KUBN, DDATE, DENP, TAXRATE 毎）
    Public Property STaxDt As DataTable

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub rptNorretra_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        '敬称（1:御中　その他:様）
        If gint敬称 = 1 Then
            lbl敬称.Text = "御中"
        Else
            lbl敬称.Text = "様"
        End If

        '会社情報
        With gudtSystmInfo
            lbl会社名.Text = .mstrNM
            lbl会社住所1.Text = "〒" & .mstrZIPCD & "　" & .mstrADDR1
            lbl会社住所2.Text = .mstrADDR2
            lbl会社TEL.Text = "TEL " & .mstrTEL & "　FAX " & .mstrFAX
        End With
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        '名称なし（JAN = 0）の行は JAN を印字しない
        If CInt(Me.Fields("FLG_NM").Value) = 0 Then
            txtJAN.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Prints one line per tax rate for the current slip, highest rate first. Each line adds the
    ''' two taxed-amount columns and the two tax columns; HTaxedAmount is not printed. For example,
    ''' a 10% row with 1000 and 500 prints as 10%対象 with 1,500.
    ''' </summary>
    Private Sub GroupFooter6_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter6.Format
        '同じ伝票（KUBN, DDATE, DENP）の税率別の行
        Dim sb As New System.Text.StringBuilder
        ' When no tax table has been set, the label is left empty.
        If STaxDt IsNot Nothing Then
            Dim strWhere As String = String.Format("KUBN = {0} AND DDATE = {1} AND DENP = {2}",
                                                   CInt(Me.Fields("KUBN").Value), CInt(Me.Fields("DDATE").Value), CInt(Me.Fields("DENP").Value))
            For Each dr As DataRow In STaxDt.Select(strWhere, "TAXRATE DESC")
                sb.AppendLine(String.Format("{0,2}%対象 {1,12:#,##0}　消費税 {2,10:#,##0}",
                                            dr("TAXRATE"),
                                            CDec(dr("STaxedAmount")) + CDec(dr("UTaxedAmount")),
                                            CDec(dr("STax")) + CDec(dr("UTax"))))
            Next
        End If
        ' TrimEnd drops the newline after the last line, so the label ends without a blank line.
        lblTAXLINES.Text = sb.ToString.TrimEnd
    End Sub

End Class
