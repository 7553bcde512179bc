' Builds a date picker from three combo boxes for month, day and year. Load fills the month list
' with twelve names and the year list with integers from 1900 to the current year, and disables
' the day list. Choosing a month enables the day list and refills it with that month's day
' numbers, without reading the chosen year.
#Region "Using directives"
Imports System
Imports System.Drawing
Imports System.Windows.Forms
#End Region

Partial Public Class MonthDayYearPicker
    ''' <summary>
    ''' The change handler matches these exact strings, so renaming an entry would leave the day
    ''' list unfilled for that month.
    ''' </summary>
    Private m_months() As String = {"January", "February", "March", "April", _
    "May", "June", "July", "August", "September", "October", _
    "November", "December"}

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub MonthDayYearPicker_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Item index follows array order, so index 0 is January.
        cmbMonth.Items.AddRange(m_months)

        Dim i As Integer

        ' Inclusive range from 1900 to this year, added as Integer values rather than text.
        For i = 1900 To Date.Today.Year
            cmbYear.Items.Add(i)
        Next i

        ' No day list exists until a month is chosen.
        cmbDay.Enabled = False
    End Sub

    Private Sub cmbMonth_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbMonth.SelectedIndexChanged
        ' The guard is needed because setting index 0 on an empty list throws. This runs before
        ' the list is rebuilt, so it acts on the previous month's days.
        If cmbDay.Items.Count > 0 Then
            cmbDay.SelectedIndex = 0
        End If

        Dim i As Integer

        ' Each block clears the days and adds integers 1 to the month's length. For example, April
        ' gives 30 items, and Clear drops any earlier day selection.
        If cmbMonth.SelectedItem = "January" Then
            cmbDay.Enabled = True
            cmbDay.Items.Clear()
            For i = 1 To 31
                cmbDay.Items.Add(i)
            Next i

        End If

        If cmbMonth.SelectedItem = "February" Then
            cmbDay.Enabled = True
            cmbDay.Items.Clear()
            ' February always gets 29, whatever year is selected.
            For i = 1 To 29
                cmbDay.Items.Add(i)
            Next i
        End If

        If cmbMonth.SelectedItem = "March" Then
            cmbDay.Enabled = True
            cmbDay.Items.Clear()
            For i = 1 To 31
                cmbDay.Items.Add(i)
            Next i
        End If

        If cmbMonth.SelectedItem = "April" Then
            cmbDay.Enabled = True
            cmbDay.Items.Clear()
            For i = 1 To 30
                cmbDay.Items.Add(i)
            Next i
        End If

        If cmbMonth.SelectedItem = "May" Then
            cmbDay.Enabled = True
            cmbDay.Items.Clear()
            For i = 1 To 31
                cmbDay.Items.Add(i)
            Next i
        End If

        If cmbMonth.SelectedItem = "June" Then
            cmbDay.Enabled = True
            cmbDay.Items.Clear()
            For i = 1 To 30
                cmbDay.Items.Add(i)
            Next i
        End If

        If cmbMonth.SelectedItem = "July" Then
            cmbDay.Enabled = True
            cmbDay.Items.Clear()
            For i = 1 To 31
                cmbDay.Items.Add(i)
            Next i
        End If

        If cmbMonth.SelectedItem = "August" Then
            cmbDay.Enabled = True
            cmbDay.Items.Clear()
            For i = 1 To 31
                cmbDay.Items.Add(i)
            Next i
        End If

        If cmbMonth.SelectedItem = "September" Then
            cmbDay.Enabled = True
            cmbDay.Items.Clear()
            For i = 1 To 30
                cmbDay.Items.Add(i)
            Next i
        End If

        If cmbMonth.SelectedItem = "October" Then
            cmbDay.Enabled = True
            cmbDay.Items.Clear()
            For i = 1 To 31
                cmbDay.Items.Add(i)
            Next i
        End If

        If cmbMonth.SelectedItem = "November" Then
            cmbDay.Enabled = True
            cmbDay.Items.Clear()
            For i = 1 To 30
                cmbDay.Items.Add(i)
            Next i
        End If

        ' Month names are distinct, so only one of these independent checks matches per change.
        If cmbMonth.SelectedItem = "December" Then
            cmbDay.Enabled = True
            cmbDay.Items.Clear()
            For i = 1 To 31
                cmbDay.Items.Add(i)
            Next i
        End If

    End Sub

End Class
