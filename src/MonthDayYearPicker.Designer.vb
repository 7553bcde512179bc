Partial Public Class MonthDayYearPicker
    Inherits System.Windows.Forms.UserControl

    Protected Overloads Overrides Sub Dispose(disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If

        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Public WithEvents cmbDay As System.Windows.Forms.ComboBox
    Public WithEvents cmbYear As System.Windows.Forms.ComboBox
    Public WithEvents cmbMonth As System.Windows.Forms.ComboBox

#Region "Component Designer generated code"
    ''' <summary> 
    ''' Required method for Designer support - do not modify 
    ''' the contents of this method with the code editor. 
    ''' </summary> 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbYear = New System.Windows.Forms.ComboBox()
        Me.cmbMonth = New System.Windows.Forms.ComboBox()
        Me.cmbDay = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'cmbYear
        '
        Me.cmbYear.Location = New System.Drawing.Point(160, 6)
        Me.cmbYear.Name = "cmbYear"
        Me.cmbYear.Size = New System.Drawing.Size(64, 21)
        Me.cmbYear.TabIndex = 6
        Me.cmbYear.Text = "Year"
        '
        'cmbMonth
        '
        Me.cmbMonth.Location = New System.Drawing.Point(8, 6)
        Me.cmbMonth.Name = "cmbMonth"
        Me.cmbMonth.Size = New System.Drawing.Size(80, 21)
        Me.cmbMonth.TabIndex = 5
        Me.cmbMonth.Text = "Month"
        '
        'cmbDay
        '
        Me.cmbDay.Location = New System.Drawing.Point(96, 6)
        Me.cmbDay.Name = "cmbDay"
        Me.cmbDay.Size = New System.Drawing.Size(56, 21)
        Me.cmbDay.TabIndex = 7
        Me.cmbDay.Text = "Day"
        '
        'MonthDayYearPicker
        '
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmbDay, Me.cmbYear, Me.cmbMonth})
        Me.Name = "MonthDayYearPicker"
        Me.Size = New System.Drawing.Size(232, 32)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
