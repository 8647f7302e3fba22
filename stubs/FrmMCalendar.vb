' Stand-in for the shared calendar dialog library FrmMCalendar, which can't be had here: a modal
' MonthCalendar that opens on its SelectionEnd, with the first day of the week from Ini週開始曜日
' (0 Sunday .. 6 Saturday). Enter or a click on a day (Mono's DateSelected) picks it, Esc cancels.
Namespace FrmMCalendar

    Public Class mFrmMCalendar
        Inherits Form

        Public WithEvents mclMCalender1 As New MonthCalendar
        Public Ini週開始曜日 As Integer
        Public mblnOutFlag As Boolean
        Public mdtmOutDate As Date

        Public Sub New()
            StartPosition = FormStartPosition.Manual
            FormBorderStyle = FormBorderStyle.FixedToolWindow
            KeyPreview = True
            mclMCalender1.Font = New Font("ＭＳ ゴシック", 9.75F)
            mclMCalender1.MaxSelectionCount = 1
            mclMCalender1.Location = New Point(0, 0)
            Controls.Add(mclMCalender1)
            ClientSize = mclMCalender1.Size
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            mblnOutFlag = False
            mclMCalender1.FirstDayOfWeek = CType((Ini週開始曜日 + 6) Mod 7, Day)
            ' SetDate also brings the day's month into view under Mono.
            mclMCalender1.SetDate(mclMCalender1.SelectionEnd)
            ClientSize = mclMCalender1.Size
        End Sub

        ''' <summary>Takes the selected day and closes.</summary>
        Public Sub Pick()
            mdtmOutDate = mclMCalender1.SelectionStart.Date
            mblnOutFlag = True
            Close()
        End Sub

        Private Sub mclMCalender1_DateSelected(sender As Object, e As DateRangeEventArgs) Handles mclMCalender1.DateSelected
            Pick()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Enter Then
                e.Handled = True
                Pick()
            ElseIf e.KeyCode = Keys.Escape Then
                e.Handled = True
                Close()
            End If
        End Sub

    End Class

End Namespace
