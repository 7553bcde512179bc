Namespace MonthAC

    ''' <summary>
    ''' Turns a month number into its name, for ucWorkChart.FillWeekBoxes.
    ''' </summary>
    Public Class Month

        ''' <summary>
        ''' month runs 1 to 12 and gives "January" to "December", in English whatever the
        ''' machine's culture.
        ''' </summary>
        Public Shared Function MonthByString(ByVal month As Short) As String
            Return Globalization.CultureInfo.InvariantCulture.DateTimeFormat.GetMonthName(month)
        End Function

    End Class

End Namespace
