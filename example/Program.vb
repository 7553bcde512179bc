Imports ControlLib1

''' <summary>
''' Shows a PersonalInformation above a ucWorkChart for this month on one Form.
''' </summary>
Module Program

    Sub Main()
        Dim info As New PersonalInformation
        Dim chart As New ucWorkChart With {.Top = info.Bottom}
        chart.FillWeekBoxes(Today.Month, Today.Year)

        Dim window As New Form With {.Text = "ControlLib1 example"}
        window.ClientSize = New Drawing.Size(Math.Max(info.Width, chart.Width), chart.Bottom)
        window.Controls.AddRange(New Control() {info, chart})
        Application.Run(window)
    End Sub

End Module
