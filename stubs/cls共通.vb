' Stand-in for the shared class library cls共通, which can't be had here: the date helper
' mCls日付管理, turning a range of months (yyyyMM) into a range of dates (yyyyMMdd) by the
' company's closing day.
Namespace cls共通

    Public Class mCls日付管理

        Public mint週開始 As Integer
        Public mint期首 As Integer
        ''' <summary>Closing day: 0, or the month's last day or later, closes on the month's end.</summary>
        Public mint締日 As Integer
        Public mintStart年月度 As Integer
        Public mintEnd年月度 As Integer
        Public mintStart月日付 As Integer
        Public mintEnd月日付 As Integer

        ''' <summary>From the first day of the start month's period to the last day of the end month's period.</summary>
        Public Function Fnc年月範囲取得() As Boolean
            Try
                mintStart月日付 = ToInt(PeriodEnd(mintStart年月度 \ 100, mintStart年月度 Mod 100, -1).AddDays(1))
                mintEnd月日付 = ToInt(PeriodEnd(mintEnd年月度 \ 100, mintEnd年月度 Mod 100, 0))
                Return True
            Catch ex As ArgumentException
                Return False
            End Try
        End Function

        ''' <summary>The closing date of the month offset from year/month.</summary>
        Private Function PeriodEnd(ByVal intYear As Integer, ByVal intMonth As Integer, ByVal intOffset As Integer) As Date
            Dim first As Date = New Date(intYear, intMonth, 1).AddMonths(intOffset)
            Dim days As Integer = Date.DaysInMonth(first.Year, first.Month)
            If mint締日 <= 0 OrElse mint締日 >= days Then Return first.AddDays(days - 1)
            Return first.AddDays(mint締日 - 1)
        End Function

        Private Shared Function ToInt(ByVal d As Date) As Integer
            Return d.Year * 10000 + d.Month * 100 + d.Day
        End Function

    End Class

End Namespace
