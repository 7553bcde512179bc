Imports ControlLib1

''' <summary>
''' Drives MonthDayYearPicker on a shown Form, so that its Load fills the month and year lists
''' before any check.
''' </summary>
Public Class MonthDayYearPickerTests

    <Fact>
    Public Sub LoadFillsListsAndChoosingAMonthFillsItsDays()
        Dim picker As New MonthDayYearPicker
        Using host As Form = ShowOnForm(picker)
            Assert.Equal(12, picker.cmbMonth.Items.Count)
            Assert.Equal("January", picker.cmbMonth.Items(0))
            Assert.Equal("December", picker.cmbMonth.Items(11))
            ' Years run from 1900 to the current year Y, so there are Y − 1899 items and Y sits at
            ' index Y − 1900. The items are Integers, so they compare equal to Integer literals.
            Assert.Equal(Date.Today.Year - 1899, picker.cmbYear.Items.Count)
            Assert.Equal(1900, picker.cmbYear.Items(0))
            Assert.Equal(Date.Today.Year, picker.cmbYear.Items(Date.Today.Year - 1900))
            ' No days are listed until a month is chosen.
            Assert.False(picker.cmbDay.Enabled)

            ' Setting SelectedItem raises the selection change that a user's pick would raise, and
            ' that change fills cmbDay.
            picker.cmbMonth.SelectedItem = "February"

            Assert.True(picker.cmbDay.Enabled)
            ' The leap day can be chosen.
            Assert.Equal(29, picker.cmbDay.Items.Count)
            ' Index 28 holds day 29, so February always offers its leap day.
            Assert.Equal(29, picker.cmbDay.Items(28))
        End Using
    End Sub

    <Fact>
    Public Sub SwitchingToAThirtyDayMonthDropsDay31()
        Dim picker As New MonthDayYearPicker
        Using host As Form = ShowOnForm(picker)
            picker.cmbMonth.SelectedItem = "January"
            Assert.Equal(31, picker.cmbDay.Items.Count)
            ' Day 31 is chosen first, so the check below also shows that a chosen day the new
            ' month lacks does not stay in the list.
            picker.cmbDay.SelectedItem = 31

            picker.cmbMonth.SelectedItem = "April"

            Assert.Equal(30, picker.cmbDay.Items.Count)
            Assert.False(picker.cmbDay.Items.Contains(31))
        End Using
    End Sub

End Class
