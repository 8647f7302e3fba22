' Stand-in for the NnsTextBox control library, which can't be had here: a TextBox with the Nns*
' settings that the form's designer sets. Enter moves to the next control (NnsNextFocus), focus
' selects all (NnsSelAll), NnsCharMode / NnsMode / NnsMaxByte limit typing, and on leaving an empty
' box takes NnsDefault, a number takes NnsFormat, and one outside NnsMinValue..NnsMaxValue shows
' NnsMsg and keeps the focus.
Imports System.ComponentModel
Imports System.Text

Namespace NnsTextBox

    Public Class NnsTextBox
        Inherits TextBox

        Public Enum CHAR_MODE
            All_Char = 0
            [DEFAULT] = 0
            NUMBER_ONLY = 1
            半角のみ入力可 = 2
        End Enum

        Public Enum USE_MODE
            MODE_ENTER = 0
            Only_0_9 = 1
            数値 = 1
            MODE_DATE = 2
            Only_Date = 2
            [DATE] = 2
            日付 = 2
            MODE_JPDATE = 3
        End Enum

        Public Property NnsCharMode As CHAR_MODE
        Public Property NnsMode As USE_MODE
        Public Property NnsDecimal As Integer
        Public Property NnsDefault As String = ""
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean = True
        Public Property NnsFormat As String = ""
        Public Property NnsMaxByte As Integer
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMsg As String = ""
        Public Property NnsNextFocus As Boolean = True
        Public Property NnsOnlyChar As String = ""
        Public Property NnsSelAll As Boolean = True
        Public Property Nnsﾏｲﾅｽ As Boolean

        Private Shared ReadOnly SJis As Encoding = Encoding.GetEncoding("Shift_JIS")
        ' Only a box that was entered is checked when it is left.
        Private mEntered As Boolean

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            mEntered = True
            If NnsSelAll Then SelectAll()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Enter AndAlso Not e.Handled Then
                e.SuppressKeyPress = True
                If NnsNextFocus AndAlso Parent IsNot Nothing Then
                    Parent.SelectNextControl(Me, True, True, True, True)
                End If
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If Char.IsControl(e.KeyChar) Then Return
            If Not Accepts(e.KeyChar) Then
                e.Handled = True
                Return
            End If
            If NnsMaxByte > 0 Then
                Dim after As String = Text.Remove(SelectionStart, SelectionLength).Insert(SelectionStart, e.KeyChar)
                If SJis.GetByteCount(after) > NnsMaxByte Then e.Handled = True
            End If
        End Sub

        ''' <summary>Whether a typed character fits the box's modes.</summary>
        Private Function Accepts(ByVal c As Char) As Boolean
            If NnsOnlyChar <> "" AndAlso NnsOnlyChar.IndexOf(c) >= 0 Then Return True
            Select Case NnsMode
                Case USE_MODE.Only_0_9, USE_MODE.MODE_JPDATE
                    If Not Char.IsDigit(c) AndAlso Not (Nnsﾏｲﾅｽ AndAlso c = "-"c) Then Return False
                Case USE_MODE.Only_Date
                    If Not Char.IsDigit(c) AndAlso c <> "/"c Then Return False
            End Select
            Select Case NnsCharMode
                Case CHAR_MODE.NUMBER_ONLY
                    Return Char.IsDigit(c) OrElse c = "/"c OrElse (Nnsﾏｲﾅｽ AndAlso c = "-"c)
                Case CHAR_MODE.半角のみ入力可
                    Return SJis.GetByteCount(c.ToString) = 1
            End Select
            Return True
        End Function

        Protected Overrides Sub OnValidating(e As CancelEventArgs)
            MyBase.OnValidating(e)
            If Not NnsExitCheck OrElse Not mEntered Then Return
            If Text.Trim = "" Then
                Text = NnsDefault
                Return
            End If
            If NnsMode = USE_MODE.MODE_ENTER OrElse NnsFormat = "" Then Return
            Dim digits As String = Text.Replace("/", "").Replace(",", "").Replace(":", "").Trim
            Dim value As Decimal
            If Not Decimal.TryParse(digits, value) Then Return
            If value < NnsMinValue OrElse (NnsMaxValue > 0 AndAlso value > NnsMaxValue) Then
                MessageBox.Show(NnsMsg, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                e.Cancel = True
                SelectAll()
                Return
            End If
            mEntered = False
            Text = Format(value, NnsFormat)
        End Sub

    End Class

End Namespace
