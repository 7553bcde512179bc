' Lays out one month as five week rows of seven day boxes and turns the hours typed into them into
' weekly and monthly pay at an hourly rate. On load it attaches a key filter to every day box,
' sets the rate to 5 and fills each box with "0". The host calls FillWeekBoxes to label each row
' with the date of its Sunday. Entering a day box zeroes that week's totals and the month's
' totals. Leaving it re-sums the week's seven boxes, multiplies by Rate, then re-sums every day
' box on the control for the month. The running totals are kept in the private fields behind the
' public properties, which the Enter, Leave and monthly routines all share.
Imports System.Text.RegularExpressions

Public Class ucWorkChart

    ''' <summary>
    ''' Hourly pay rate used by every weekly and monthly pay calculation; it is set to 5 on load and
    ''' exposed through Rate so a host can change it.
    ''' </summary>
    Private sngRate As Single
    ''' <summary>
    ''' Week 1 pay and hours are recomputed whenever a week-1 day box loses focus and zeroed when
    ''' one gains focus; the fields for weeks 2 to 5 below follow the same pattern for their own
    ''' rows.
    ''' </summary>
    Private sngTotalPay1 As Single
    Private sngTotalHours1 As Single
    Private sngTotalPay2 As Single      ' This contains the total pay for a given week
    Private sngTotalHours2 As Single
    Private sngTotalPay3 As Single      ' This contains the total pay for a given week
    Private sngTotalHours3 As Single
    Private sngTotalPay4 As Single      ' This contains the total pay for a given week
    Private sngTotalHours4 As Single
    Private sngTotalPay5 As Single
    Private sngTotalHours5 As Single
    ''' <summary>
    ''' Month totals; CalculateMonthlyData adds onto MonthlyHours rather than replacing it, so these
    ''' rely on an Enter handler having zeroed them first.
    ''' </summary>
    Private sngMonthlyHours As Single
    Private sngMonthlyPay As Single

    Public Property Rate() As Single
        Get
            Return sngRate
        End Get
        Set(ByVal Value As Single)
            sngRate = Value
        End Set
    End Property

    Public Property TotalPay1() As Single
        Get
            Return sngTotalPay1
        End Get
        Set(ByVal Value As Single)
            sngTotalPay1 = Value
        End Set
    End Property

    Public Property TotalHours1() As Single
        Get
            Return sngTotalHours1
        End Get
        Set(ByVal Value As Single)
            sngTotalHours1 = Value
        End Set
    End Property

    Public Property TotalPay2() As Single
        Get
            Return sngTotalPay2
        End Get
        Set(ByVal Value As Single)
            sngTotalPay2 = Value
        End Set
    End Property

    Public Property TotalHours2() As Single
        Get
            Return sngTotalHours2
        End Get
        Set(ByVal Value As Single)
            sngTotalHours2 = Value
        End Set
    End Property

    Public Property TotalPay3() As Single
        Get
            Return sngTotalPay3
        End Get
        Set(ByVal Value As Single)
            sngTotalPay3 = Value
        End Set
    End Property

    Public Property TotalHours3() As Single
        Get
            Return sngTotalHours3
        End Get
        Set(ByVal Value As Single)
            sngTotalHours3 = Value
        End Set
    End Property

    Public Property TotalPay4() As Single
        Get
            Return sngTotalPay4
        End Get
        Set(ByVal Value As Single)
            sngTotalPay4 = Value
        End Set
    End Property

    Public Property TotalHours4() As Single
        Get
            Return sngTotalHours4
        End Get
        Set(ByVal Value As Single)
            sngTotalHours4 = Value
        End Set
    End Property

    Public Property TotalPay5() As Single
        Get
            Return sngTotalPay5
        End Get
        Set(ByVal Value As Single)
            sngTotalPay5 = Value
        End Set
    End Property

    Public Property TotalHours5() As Single
        Get
            Return sngTotalHours5
        End Get
        Set(ByVal Value As Single)
            sngTotalHours5 = Value
        End Set
    End Property

    Public Property MonthlyHours() As Single
        Get
            Return sngMonthlyHours
        End Get
        Set(ByVal Value As Single)
            sngMonthlyHours = Value
        End Set
    End Property

    Public Property MonthlyPay() As Single
        Get
            Return sngMonthlyPay
        End Get
        Set(ByVal Value As Single)
            sngMonthlyPay = Value
        End Set
    End Property

    Private Sub ucWorkChart_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Handlers are attached before any user input can reach the boxes, so the digit filter
        ' applies from the first keystroke.
        AddHandlers()
        Rate = 5
        ' Filling every day box with "0" lets the Leave handlers and CalculateMonthlyData call
        ' Single.Parse on all 35 boxes without meeting empty text.
        FillDayBoxes()

    End Sub

    ''' <summary>
    ''' Returns the day number of the month's first Sunday by testing each date from the 1st. One is
    ''' always found within the first seven days, so the zero default is not returned for a valid
    ''' year and month. For example, a month whose 1st is a Wednesday gives 5.
    ''' </summary>
    Private Function FindFirstSunday(ByVal year As Integer, ByVal month As Integer) As Integer
        Dim intNumDays As Integer = DateTime.DaysInMonth(year, month)
        Dim firstSunday As Integer
        Dim date1 As DateTime

        For counter As Integer = 1 To intNumDays
            date1 = New DateTime(year, month, counter)
            If date1.DayOfWeek.Equals(DayOfWeek.Sunday) Then
                firstSunday = counter
                Exit For
            End If
        Next

        Return firstSunday

    End Function

    ''' <summary>
    ''' Builds the Sunday dates by stepping 7 days from firstDay until the step passes daysInMonth.
    ''' With firstDay 5 and 31 days the array holds "5", "12", "19" and "26", and slot 4 stays
    ''' Nothing. With firstDay 1 it holds 1, 8, 15, 22 and 29. Because firstDay is at most 7,
    ''' firstDay + 35 always exceeds 31, so slot 5 is never filled.
    ''' </summary>
    Private Function FindDates(ByVal firstDay As Integer, ByVal daysInMonth As Integer) As String()
        Dim startDay As Integer = firstDay
        Dim arrDates(5) As String

        arrDates(0) = startDay.ToString
        For counter As Integer = 1 To 5
            startDay = startDay + 7
            If startDay > daysInMonth Then Exit For
            ' The Integer is converted to String implicitly by this assignment.
            arrDates(counter) = startDay

        Next

        Return arrDates

    End Function

    ''' <summary>
    ''' Public entry point for the host. It labels the header with the month name and year, and each
    ''' week row with the month and the day of its Sunday, e.g. "3/5". The parameter order here is
    ''' month then year, while FindFirstSunday takes year then month.
    ''' </summary>
    Public Sub FillWeekBoxes(ByVal month As Integer, ByVal year As Integer)
        Dim firstSunday As Integer = FindFirstSunday(year, month)
        Dim arrDates() As String

        arrDates = FindDates(firstSunday, DateTime.DaysInMonth(year, month))

        ' Change the month represented with a number into its name
        Dim strMonth As String = MonthAC.Month.MonthByString(CShort(month))
        lblMonthYear.Text = strMonth & "  " & year.ToString

        txtWeek1.Text = month.ToString & "/" & arrDates(0)
        txtWeek2.Text = month.ToString & "/" & arrDates(1)
        txtWeek3.Text = month.ToString & "/" & arrDates(2)
        txtWeek4.Text = month.ToString & "/" & arrDates(3)
        ' Only the fifth row can be absent, because every month has at least 28 days. An unfilled
        ' slot holds Nothing, which VB's string <> treats as equal to "", so the box is cleared
        ' rather than keeping a previous month's date.
        If arrDates(4) <> "" Then txtWeek5.Text = month.ToString & "/" & arrDates(4) Else txtWeek5.Text = ""

    End Sub

    Private Sub FillDayBoxes()

        txtSun1.Text = "0"
        txtMon1.Text = "0"
        txtTues1.Text = "0"
        txtWed1.Text = "0"
        txtThurs1.Text = "0"
        txtFri1.Text = "0"
        txtSat1.Text = "0"
        txtSun2.Text = "0"
        txtMon2.Text = "0"
        txtTues2.Text = "0"
        txtWed2.Text = "0"
        txtThurs2.Text = "0"
        txtFri2.Text = "0"
        txtSat2.Text = "0"
        txtSun3.Text = "0"
        txtMon3.Text = "0"
        txtTues3.Text = "0"
        txtWed3.Text = "0"
        txtThurs3.Text = "0"
        txtFri3.Text = "0"
        txtSat3.Text = "0"
        txtSun4.Text = "0"
        txtMon4.Text = "0"
        txtTues4.Text = "0"
        txtWed4.Text = "0"
        txtThurs4.Text = "0"
        txtFri4.Text = "0"
        txtSat4.Text = "0"
        txtSun5.Text = "0"
        txtMon5.Text = "0"
        txtTues5.Text = "0"
        txtWed5.Text = "0"
        txtThurs5.Text = "0"
        txtFri5.Text = "0"
        txtSat5.Text = "0"

    End Sub

    ''' <summary>
    ''' Sums every direct child TextBox that is 56 pixels wide, which is how the day boxes are told
    ''' apart, then prices the total at Rate. It adds onto MonthlyHours without clearing it, so a
    ''' correct figure depends on the Enter handlers having reset it to 0 beforehand. Single.Parse
    ''' throws here if a day box holds text it cannot read. For example, 40 hours in total at rate 5
    ''' gives MonthlyPay 200.
    ''' </summary>
    Private Sub CalculateMonthlyData()

        'Calculate the total hours for the month
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is TextBox Then
                ' Resizing a day box, or giving another TextBox this width, changes which boxes
                ' are counted.
                If ctrl.Width = 56 Then  'we know the Day boxes are this width
                    MonthlyHours = MonthlyHours + Single.Parse(CType(ctrl, TextBox).Text)
                End If
            End If
        Next

        MonthlyPay = MonthlyHours * Rate
        txtMonthlyHours.Text = MonthlyHours.ToString
        txtMonthlyPay.Text = MonthlyPay.ToString

    End Sub


    ''' <summary>
    ''' Writes a new XML file with a WorkHistory root holding twelve Month elements numbered 1 to 12
    ''' in their value attribute. Each Month has a week attribute and Sun to Sat plus PayTotal child
    ''' elements, all set to 0. The XmlTextWriter creates or overwrites fileName, and Close flushes
    ''' and ends the file.
    ''' </summary>
    Private Sub CreateXMLDocument(ByVal fileName As String)
        'Create an xml file to contain the workperiod data
        Dim objWriter As New Xml.XmlTextWriter(fileName, System.Text.Encoding.UTF8)
        Dim intMonthCounter As Integer

        objWriter.Formatting = Xml.Formatting.Indented
        objWriter.Indentation = 2
        objWriter.QuoteChar = ControlChars.Quote
        ' Passing True marks the XML declaration as standalone.
        objWriter.WriteStartDocument(True)
        objWriter.WriteStartElement("WorkHistory")     'write the document root element

        For intMonthCounter = 1 To 12
            objWriter.WriteStartElement("Month")    'add the record
            objWriter.WriteAttributeString("value", intMonthCounter.ToString) 'set the attributes
            ' The numeric 0 arguments here and below are turned into the string "0" by VB's
            ' implicit conversion.
            objWriter.WriteAttributeString("week", 0)
            objWriter.WriteElementString("Sun", 0)
            objWriter.WriteElementString("Mon", 0)
            objWriter.WriteElementString("Tues", 0)
            objWriter.WriteElementString("Wed", 0)
            objWriter.WriteElementString("Thurs", 0)
            objWriter.WriteElementString("Fri", 0)
            objWriter.WriteElementString("Sat", 0)
            objWriter.WriteElementString("PayTotal", 0)
            objWriter.WriteEndElement()        'close the Month element
        Next
        objWriter.WriteEndElement()        ' close the document root

        objWriter.WriteEndDocument()
        objWriter.Close()
    End Sub

    Private Sub AddHandlers()
        'This adds handlers for all the day textboxes to filter for numbers only

        AddHandler txtSun1.KeyPress, AddressOf KeypressDigitsOnlyHandler
        ' Every one of the 35 day boxes gets the same handler. A day box added to the layout also
        ' needs a line here, a line in FillDayBoxes, and a place in the Handles clauses of its
        ' week's Enter and Leave handlers.
        AddHandler txtSun2.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtSun3.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtSun4.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtSun5.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtMon1.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtMon2.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtMon3.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtMon4.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtMon5.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtTues1.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtTues2.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtTues3.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtTues4.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtTues5.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtWed1.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtWed2.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtWed3.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtWed4.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtWed5.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtThurs1.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtThurs2.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtThurs3.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtThurs4.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtThurs5.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtFri1.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtFri2.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtFri3.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtFri4.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtFri5.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtSat1.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtSat2.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtSat3.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtSat4.KeyPress, AddressOf KeypressDigitsOnlyHandler
        AddHandler txtSat5.KeyPress, AddressOf KeypressDigitsOnlyHandler

    End Sub

    ' Filter the user input to numbers and decimal point
    Public Sub KeypressDigitsOnlyHandler(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs)

        ' The pattern matches only a literal period; the Char is converted to a one-character
        ' string for IsMatch.
        Dim r As Regex = New Regex("[.]")
        Try
            ' A key is kept only if it is a digit, a control key such as Backspace, or a period;
            ' setting Handled suppresses everything else. Several periods can still be typed, e.g.
            ' "1.2.3", and the Leave handler later rejects that text as non-numeric and resets the
            ' box to "0".
            If (Not Char.IsDigit(e.KeyChar)) And Not Char.IsControl(e.KeyChar) _
            And Not r.IsMatch(e.KeyChar) Then

                e.Handled = True
            End If

        Catch ex As System.Exception
            MessageBox.Show("Number or decimal was not entered")
        End Try

    End Sub

    ''' <summary>
    ''' Runs when any week-1 day box gains focus. Zeroing the month and week-1 totals gives
    ''' CalculateMonthlyData a clean start when the box is left. Selecting all the text lets the
    ''' next keystrokes replace the old value.
    ''' </summary>
    Public Sub Text_Enter1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSun1.Enter, txtMon1.Enter, txtTues1.Enter, txtWed1.Enter, txtThurs1.Enter, txtFri1.Enter, txtSat1.Enter

        MonthlyPay = 0
        MonthlyHours = 0
        TotalPay1 = 0
        TotalHours1 = 0

        Dim txtbox As TextBox = CType(sender, TextBox)
        txtbox.SelectAll()

    End Sub

    ''' <summary>
    ''' Same steps as Text_Enter1, applied to the week-2 row and its totals.
    ''' </summary>
    Public Sub Text_Enter2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSun2.Enter, txtMon2.Enter, txtTues2.Enter, txtWed2.Enter, txtThurs2.Enter, txtFri2.Enter, txtSat2.Enter

        MonthlyPay = 0
        MonthlyHours = 0
        TotalPay2 = 0
        TotalHours2 = 0

        Dim txtbox As TextBox = CType(sender, TextBox)
        txtbox.SelectAll()

    End Sub

    ''' <summary>
    ''' Same steps as Text_Enter1, applied to the week-3 row and its totals.
    ''' </summary>
    Public Sub Text_Enter3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSun3.Enter, txtMon3.Enter, txtTues3.Enter, txtWed3.Enter, txtThurs3.Enter, txtFri3.Enter, txtSat3.Enter

        MonthlyPay = 0
        MonthlyHours = 0
        TotalPay3 = 0
        TotalHours3 = 0

        Dim txtbox As TextBox = CType(sender, TextBox)
        txtbox.SelectAll()

    End Sub

    ''' <summary>
    ''' Same steps as Text_Enter1, applied to the week-4 row and its totals.
    ''' </summary>
    Public Sub Text_Enter4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSun4.Enter, txtMon4.Enter, txtTues4.Enter, txtWed4.Enter, txtThurs4.Enter, txtFri4.Enter, txtSat4.Enter

        MonthlyPay = 0
        MonthlyHours = 0
        TotalPay4 = 0
        TotalHours4 = 0

        Dim txtbox As TextBox = CType(sender, TextBox)
        txtbox.SelectAll()

    End Sub

    ''' <summary>
    ''' Same steps as Text_Enter1, applied to the week-5 row and its totals.
    ''' </summary>
    Public Sub Text_Enter5(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSun5.Enter, txtMon5.Enter, txtTues5.Enter, txtWed5.Enter, txtThurs5.Enter, txtFri5.Enter, txtSat5.Enter

        MonthlyPay = 0
        MonthlyHours = 0
        TotalPay5 = 0
        TotalHours5 = 0

        Dim txtbox As TextBox = CType(sender, TextBox)
        txtbox.SelectAll()

    End Sub

    ''' <summary>
    ''' Runs when a week-1 day box loses focus, but only that box is checked to be numeric and under
    ''' 25. The week is then the sum of all seven week-1 boxes, priced at Rate and shown in
    ''' txtTotalPay1 before the month is refreshed. For example, 8 hours on Monday and 0 elsewhere
    ''' at rate 5 gives 8 hours and 40.
    ''' </summary>
    Private Sub AddTotalPayWeek1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSun1.Leave, txtMon1.Leave, txtTues1.Leave, txtWed1.Leave, txtThurs1.Leave, txtFri1.Leave, txtSat1.Leave


        ' AndAlso keeps CDbl from running on text that IsNumeric rejected; 24.5 passes and 25 does
        ' not.
        If IsNumeric(CType(sender, TextBox).Text) AndAlso CDbl(CType(sender, TextBox).Text) < 25 Then

            TotalHours1 = Single.Parse(txtSun1.Text) + Single.Parse(txtMon1.Text) + Single.Parse(txtTues1.Text) + Single.Parse(txtWed1.Text) + Single.Parse(txtThurs1.Text) + Single.Parse(txtFri1.Text) + Single.Parse(txtSat1.Text)
            TotalPay1 = TotalHours1 * Rate
            txtTotalPay1.Text = TotalPay1.ToString
            CalculateMonthlyData()
        Else
            ' Putting "0" back keeps this box parseable; running this handler again sums the
            ' week and the month with it.
            CType(sender, TextBox).Text = "0"
            ' The repeated call sees "0", which passes the check, so the recursion goes only one
            ' level deep and the totals are updated before the message appears.
            AddTotalPayWeek1(sender, e)
            MessageBox.Show("Enter a number that is less than 25.")
        End If

    End Sub

    ''' <summary>
    ''' Same steps as AddTotalPayWeek1, applied to the week-2 boxes and txtTotalPay2.
    ''' </summary>
    Private Sub AddTotalPayWeek2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSun2.Leave, txtMon2.Leave, txtTues2.Leave, txtWed2.Leave, txtThurs2.Leave, txtFri2.Leave, txtSat2.Leave

        If IsNumeric(CType(sender, TextBox).Text) AndAlso CDbl(CType(sender, TextBox).Text) < 25 Then
            TotalHours2 = Single.Parse(txtSun2.Text) + Single.Parse(txtMon2.Text) + Single.Parse(txtTues2.Text) + Single.Parse(txtWed2.Text) + Single.Parse(txtThurs2.Text) + Single.Parse(txtFri2.Text) + Single.Parse(txtSat2.Text)
            TotalPay2 = TotalHours2 * Rate
            txtTotalPay2.Text = TotalPay2.ToString
            CalculateMonthlyData()
        Else
            CType(sender, TextBox).Text = "0"
            ' As in week 1, the repeated call reads "0" and takes the summing branch once.
            AddTotalPayWeek2(sender, e)
            MessageBox.Show("Enter a number that is less than 25.")
        End If

    End Sub

    ''' <summary>
    ''' Same steps as AddTotalPayWeek1, applied to the week-3 boxes and txtTotalPay3.
    ''' </summary>
    Private Sub AddTotalPayWeek3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSun3.Leave, txtMon3.Leave, txtTues3.Leave, txtWed3.Leave, txtThurs3.Leave, txtFri3.Leave, txtSat3.Leave

        If IsNumeric(CType(sender, TextBox).Text) AndAlso CDbl(CType(sender, TextBox).Text) < 25 Then
            TotalHours3 = Single.Parse(txtSun3.Text) + Single.Parse(txtMon3.Text) + Single.Parse(txtTues3.Text) + Single.Parse(txtWed3.Text) + Single.Parse(txtThurs3.Text) + Single.Parse(txtFri3.Text) + Single.Parse(txtSat3.Text)
            TotalPay3 = TotalHours3 * Rate
            txtTotalPay3.Text = TotalPay3.ToString
            CalculateMonthlyData()
        Else
            CType(sender, TextBox).Text = "0"
            AddTotalPayWeek3(sender, e)
            MessageBox.Show("Enter a number that is less than 25.")
        End If

    End Sub

    ''' <summary>
    ''' Same steps as AddTotalPayWeek1, applied to the week-4 boxes and txtTotalPay4.
    ''' </summary>
    Private Sub AddTotalPayWeek4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSun4.Leave, txtMon4.Leave, txtTues4.Leave, txtWed4.Leave, txtThurs4.Leave, txtFri4.Leave, txtSat4.Leave

        If IsNumeric(CType(sender, TextBox).Text) AndAlso CDbl(CType(sender, TextBox).Text) < 25 Then
            TotalHours4 = Single.Parse(txtSun4.Text) + Single.Parse(txtMon4.Text) + Single.Parse(txtTues4.Text) + Single.Parse(txtWed4.Text) + Single.Parse(txtThurs4.Text) + Single.Parse(txtFri4.Text) + Single.Parse(txtSat4.Text)
            TotalPay4 = TotalHours4 * Rate
            txtTotalPay4.Text = TotalPay4.ToString
            CalculateMonthlyData()
        Else
            CType(sender, TextBox).Text = "0"
            AddTotalPayWeek4(sender, e)
            MessageBox.Show("Enter a number that is less than 25.")
        End If

    End Sub

    ''' <summary>
    ''' Same steps as AddTotalPayWeek1, applied to the week-5 boxes and txtTotalPay5. The week-5 day
    ''' boxes keep their "0" even when FillWeekBoxes blanks the fifth week label, so they still add
    ''' to the month.
    ''' </summary>
    Private Sub AddTotalPayWeek5(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSun5.Leave, txtMon5.Leave, txtTues5.Leave, txtWed5.Leave, txtThurs5.Leave, txtFri5.Leave, txtSat5.Leave

        If IsNumeric(CType(sender, TextBox).Text) AndAlso CDbl(CType(sender, TextBox).Text) < 25 Then
            TotalHours5 = Single.Parse(txtSun5.Text) + Single.Parse(txtMon5.Text) + Single.Parse(txtTues5.Text) + Single.Parse(txtWed5.Text) + Single.Parse(txtThurs5.Text) + Single.Parse(txtFri5.Text) + Single.Parse(txtSat5.Text)
            TotalPay5 = TotalHours5 * Rate
            txtTotalPay5.Text = TotalPay5.ToString
            CalculateMonthlyData()
        Else
            CType(sender, TextBox).Text = "0"
            AddTotalPayWeek5(sender, e)
            MessageBox.Show("Enter a number that is less than 25.")
        End If

    End Sub


End Class
