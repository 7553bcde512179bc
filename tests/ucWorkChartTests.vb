Imports ControlLib1

Public Class ucWorkChartTests

    <Fact>
    Public Sub FillWeekBoxesShowsTheMonthAndEachSunday()
        Dim chart As New ucWorkChart
        Using host As Form = ShowOnForm(chart)
            ' The first of this month is a Sunday, so the week boxes hold day 1 and every seventh
            ' day after it, written as month/day. The label puts two spaces between the month name
            ' and the year.
            chart.FillWeekBoxes(3, 2015)
            Assert.Equal("March  2015", chart.lblMonthYear.Text)
            Assert.Equal({"3/1", "3/8", "3/15", "3/22", "3/29"},
                {chart.txtWeek1.Text, chart.txtWeek2.Text, chart.txtWeek3.Text, chart.txtWeek4.Text, chart.txtWeek5.Text})

            ' A month with four Sundays leaves the fifth week box empty.
            chart.FillWeekBoxes(2, 2015)
            ' This month has only 28 days and also starts on a Sunday, so it has four Sundays.
            Assert.Equal("February  2015", chart.lblMonthYear.Text)
            Assert.Equal({"2/1", "2/8", "2/15", "2/22", ""},
                {chart.txtWeek1.Text, chart.txtWeek2.Text, chart.txtWeek3.Text, chart.txtWeek4.Text, chart.txtWeek5.Text})
        End Using
    End Sub

    <Fact>
    Public Sub HoursGiveWeeklyAndMonthlyPayAtRate()
        Dim chart As New ucWorkChart
        Using host As Form = ShowOnForm(chart)
            For Each dayName As String In {"Sun", "Mon", "Tues", "Wed", "Thurs", "Fri", "Sat"}
                For week As Integer = 1 To 5
                    ' Day boxes are found by the name "txt", then the day, then the week, such as
                    ' txtTues3, and each one starts at "0".
                    Assert.Equal("0", chart.Controls("txt" & dayName & week).Text)
                Next
            Next

            ' Sums are recomputed when the focus leaves a box. Week 1 has 8 + 7.5 = 15.5 hours and
            ' pays 77.5, so the default rate is 5. Week 2 has 3 hours, paying 15. The month has
            ' 18.5 hours, paying 92.5.
            TypeInto(host, chart.txtSun1, "8", chart.txtMon1)
            TypeInto(host, chart.txtMon1, "7.5", chart.txtSun2)
            TypeInto(host, chart.txtSun2, "3", chart.txtMon2)

            Assert.Equal("77.5", chart.txtTotalPay1.Text)
            Assert.Equal("15", chart.txtTotalPay2.Text)
            Assert.Equal("18.5", chart.txtMonthlyHours.Text)
            Assert.Equal("92.5", chart.txtMonthlyPay.Text)

            ' A Rate that the host sets after Load is used from then on.
            chart.Rate = 10
            ' Week 5 gets 1 hour at rate 10, paying 10. Monthly pay is 19.5 × 10 = 195, so it is
            ' all the month's hours at the new rate and not the stored weekly pays 77.5 + 15 + 10.
            TypeInto(host, chart.txtSat5, "1", chart.txtSun1)

            Assert.Equal("10", chart.txtTotalPay5.Text)
            Assert.Equal("19.5", chart.txtMonthlyHours.Text)
            Assert.Equal("195", chart.txtMonthlyPay.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DayBoxesTakeOnlyDigitsAndADot()
        Dim chart As New ucWorkChart
        Using host As Form = ShowOnForm(chart)
            Assert.True(KeyBlocked(chart.txtWed3, "a"c))
            Assert.False(KeyBlocked(chart.txtWed3, "7"c))
            ' The dot is let through so that hours such as 7.5 can be typed. Keys are checked one
            ' at a time, so an entry like "1.2.3" can still be typed.
            Assert.False(KeyBlocked(chart.txtWed3, "."c))
            Assert.False(KeyBlocked(chart.txtWed3, ControlChars.Back))
        End Using
    End Sub

    <Fact>
    Public Sub LeavingADayBoxWithTooManyHoursOrNoNumberPutsZeroBackAndSumsAgain()
        Dim chart As New ucWorkChart
        Using host As Form = ShowOnForm(chart)
            TypeInto(host, chart.txtMon4, "2", chart.txtWed5)
            For Each entry As String In {"25", "1.2.3"}
                ' Mon4 holds 2 hours and Tues4 holds 6, so week 4 has 8 hours before the bad
                ' entry.
                TypeInto(host, chart.txtTues4, "6", chart.txtWed5)
                ' The message box would block until dismissed, so MessageShownBy closes it from a
                ' timer and returns its text.
                Dim shown As String = MessageShownBy(host, Sub() TypeInto(host, chart.txtTues4, entry, chart.txtWed5))

                Assert.Equal("Enter a number that is less than 25.", shown)
                Assert.Equal("0", chart.txtTues4.Text)
                ' The week and the month are summed again without the hours that were replaced.
                Assert.Equal("10", chart.txtTotalPay4.Text)
                Assert.Equal(10, chart.TotalPay4)
                Assert.Equal("2", chart.txtMonthlyHours.Text)
                Assert.Equal("10", chart.txtMonthlyPay.Text)
            Next
        End Using
    End Sub

End Class
