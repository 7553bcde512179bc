Imports ControlLib1

Public Class MonthDayYearPickerTests

    <Fact>
    Public Sub LoadFillsListsAndChoosingAMonthFillsItsDays()
        Dim picker As New MonthDayYearPicker
        Using host As Form = ShowOnForm(picker)
            Assert.Equal(12, picker.cmbMonth.Items.Count)
            Assert.Equal("January", picker.cmbMonth.Items(0))
            Assert.Equal("December", picker.cmbMonth.Items(11))
            Assert.Equal(116, picker.cmbYear.Items.Count)
            Assert.Equal(1900, picker.cmbYear.Items(0))
            Assert.Equal(2015, picker.cmbYear.Items(115))
            Assert.False(picker.cmbDay.Enabled)

            picker.cmbMonth.SelectedItem = "February"

            Assert.True(picker.cmbDay.Enabled)
            Assert.Equal(28, picker.cmbDay.Items.Count)
            Assert.Equal(28, picker.cmbDay.Items(27))
        End Using
    End Sub

    <Fact>
    Public Sub SwitchingToAThirtyDayMonthDropsDay31()
        Dim picker As New MonthDayYearPicker
        Using host As Form = ShowOnForm(picker)
            picker.cmbMonth.SelectedItem = "January"
            Assert.Equal(31, picker.cmbDay.Items.Count)
            picker.cmbDay.SelectedItem = 31

            picker.cmbMonth.SelectedItem = "April"

            Assert.Equal(30, picker.cmbDay.Items.Count)
            Assert.False(picker.cmbDay.Items.Contains(31))
        End Using
    End Sub

End Class
