Partial Class PersonalInformation
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents grpPersonalInfo As System.Windows.Forms.GroupBox
    Public WithEvents rbFemale As System.Windows.Forms.RadioButton
    Public WithEvents rbMale As System.Windows.Forms.RadioButton
    Public WithEvents txtFirst As System.Windows.Forms.TextBox
    Public WithEvents txtMiddle As System.Windows.Forms.TextBox
    Public WithEvents txtLast As System.Windows.Forms.TextBox
    Public WithEvents txtSoc1 As System.Windows.Forms.TextBox
    Public WithEvents txtSoc2 As System.Windows.Forms.TextBox
    Public WithEvents MonthDayYearPicker As ControlLib1.MonthDayYearPicker
    Public WithEvents txtSoc3 As System.Windows.Forms.TextBox
    Public WithEvents lblFirstName As System.Windows.Forms.Label
    Public WithEvents lblMiddleName As System.Windows.Forms.Label
    Public WithEvents lblLastName As System.Windows.Forms.Label
    Public WithEvents lblSSN As System.Windows.Forms.Label
    Public WithEvents lblGender As System.Windows.Forms.Label
    Public WithEvents lblSeperator1 As System.Windows.Forms.Label
    Public WithEvents lblBirthDate As System.Windows.Forms.Label
    Public WithEvents lblSeperator2 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.grpPersonalInfo = New System.Windows.Forms.GroupBox
        Me.MonthDayYearPicker = New ControlLib1.MonthDayYearPicker
        Me.lblSeperator2 = New System.Windows.Forms.Label
        Me.lblSeperator1 = New System.Windows.Forms.Label
        Me.txtSoc1 = New System.Windows.Forms.TextBox
        Me.txtSoc2 = New System.Windows.Forms.TextBox
        Me.txtSoc3 = New System.Windows.Forms.TextBox
        Me.rbFemale = New System.Windows.Forms.RadioButton
        Me.rbMale = New System.Windows.Forms.RadioButton
        Me.lblFirstName = New System.Windows.Forms.Label
        Me.lblMiddleName = New System.Windows.Forms.Label
        Me.lblLastName = New System.Windows.Forms.Label
        Me.lblSSN = New System.Windows.Forms.Label
        Me.lblGender = New System.Windows.Forms.Label
        Me.lblBirthDate = New System.Windows.Forms.Label
        Me.txtFirst = New System.Windows.Forms.TextBox
        Me.txtMiddle = New System.Windows.Forms.TextBox
        Me.txtLast = New System.Windows.Forms.TextBox
        Me.grpPersonalInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpPersonalInfo
        '
        Me.grpPersonalInfo.Controls.AddRange(New System.Windows.Forms.Control() {Me.MonthDayYearPicker, Me.lblSeperator2, Me.lblSeperator1, Me.txtSoc1, Me.txtSoc2, Me.txtSoc3, Me.rbFemale, Me.rbMale, Me.lblFirstName, Me.lblMiddleName, Me.lblLastName, Me.lblSSN, Me.lblGender, Me.lblBirthDate, Me.txtFirst, Me.txtMiddle, Me.txtLast})
        Me.grpPersonalInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpPersonalInfo.Location = New System.Drawing.Point(0, 8)
        Me.grpPersonalInfo.Name = "grpPersonalInfo"
        Me.grpPersonalInfo.Size = New System.Drawing.Size(344, 240)
        Me.grpPersonalInfo.TabIndex = 21
        Me.grpPersonalInfo.TabStop = False
        Me.grpPersonalInfo.Text = "Personal Information"
        '
        'MonthDayYearPicker
        '
        Me.MonthDayYearPicker.Location = New System.Drawing.Point(104, 192)
        Me.MonthDayYearPicker.Name = "MonthDayYearPicker"
        Me.MonthDayYearPicker.Size = New System.Drawing.Size(232, 32)
        Me.MonthDayYearPicker.TabIndex = 14
        '
        'lblSeperator2
        '
        Me.lblSeperator2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeperator2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblSeperator2.Location = New System.Drawing.Point(264, 128)
        Me.lblSeperator2.Name = "lblSeperator2"
        Me.lblSeperator2.Size = New System.Drawing.Size(8, 16)
        Me.lblSeperator2.TabIndex = 33
        Me.lblSeperator2.Text = "-"
        Me.lblSeperator2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeperator1
        '
        Me.lblSeperator1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeperator1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblSeperator1.Location = New System.Drawing.Point(216, 128)
        Me.lblSeperator1.Name = "lblSeperator1"
        Me.lblSeperator1.Size = New System.Drawing.Size(8, 16)
        Me.lblSeperator1.TabIndex = 32
        Me.lblSeperator1.Text = "-"
        Me.lblSeperator1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSoc1
        '
        Me.txtSoc1.Location = New System.Drawing.Point(176, 128)
        Me.txtSoc1.MaxLength = 3
        Me.txtSoc1.Name = "txtSoc1"
        Me.txtSoc1.Size = New System.Drawing.Size(32, 20)
        Me.txtSoc1.TabIndex = 7
        Me.txtSoc1.Text = ""
        '
        'txtSoc2
        '
        Me.txtSoc2.Location = New System.Drawing.Point(232, 128)
        Me.txtSoc2.MaxLength = 2
        Me.txtSoc2.Name = "txtSoc2"
        Me.txtSoc2.Size = New System.Drawing.Size(24, 20)
        Me.txtSoc2.TabIndex = 8
        Me.txtSoc2.Text = ""
        '
        'txtSoc3
        '
        Me.txtSoc3.Location = New System.Drawing.Point(280, 128)
        Me.txtSoc3.MaxLength = 4
        Me.txtSoc3.Name = "txtSoc3"
        Me.txtSoc3.Size = New System.Drawing.Size(40, 20)
        Me.txtSoc3.TabIndex = 9
        Me.txtSoc3.Text = ""
        '
        'rbFemale
        '
        Me.rbFemale.Location = New System.Drawing.Point(240, 160)
        Me.rbFemale.Name = "rbFemale"
        Me.rbFemale.Size = New System.Drawing.Size(64, 24)
        Me.rbFemale.TabIndex = 12
        Me.rbFemale.TabStop = True
        Me.rbFemale.Text = "Female"
        '
        'rbMale
        '
        Me.rbMale.Location = New System.Drawing.Point(176, 160)
        Me.rbMale.Name = "rbMale"
        Me.rbMale.Size = New System.Drawing.Size(48, 24)
        Me.rbMale.TabIndex = 11
        Me.rbMale.TabStop = True
        Me.rbMale.Text = "Male"
        '
        'lblFirstName
        '
        Me.lblFirstName.Location = New System.Drawing.Point(24, 32)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(64, 23)
        Me.lblFirstName.TabIndex = 0
        Me.lblFirstName.Text = "First Name"
        '
        'lblMiddleName
        '
        Me.lblMiddleName.Location = New System.Drawing.Point(24, 64)
        Me.lblMiddleName.Name = "lblMiddleName"
        Me.lblMiddleName.Size = New System.Drawing.Size(72, 23)
        Me.lblMiddleName.TabIndex = 2
        Me.lblMiddleName.Text = "Middle Name"
        '
        'lblLastName
        '
        Me.lblLastName.Location = New System.Drawing.Point(24, 96)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(64, 23)
        Me.lblLastName.TabIndex = 4
        Me.lblLastName.Text = "Last Name"
        '
        'lblSSN
        '
        Me.lblSSN.Location = New System.Drawing.Point(24, 128)
        Me.lblSSN.Name = "lblSSN"
        Me.lblSSN.Size = New System.Drawing.Size(88, 16)
        Me.lblSSN.TabIndex = 6
        Me.lblSSN.Text = "Social Security #"
        '
        'lblGender
        '
        Me.lblGender.Location = New System.Drawing.Point(24, 160)
        Me.lblGender.Name = "lblGender"
        Me.lblGender.Size = New System.Drawing.Size(48, 23)
        Me.lblGender.TabIndex = 10
        Me.lblGender.Text = "Gender"
        '
        'lblBirthDate
        '
        Me.lblBirthDate.Location = New System.Drawing.Point(24, 200)
        Me.lblBirthDate.Name = "lblBirthDate"
        Me.lblBirthDate.Size = New System.Drawing.Size(56, 16)
        Me.lblBirthDate.TabIndex = 13
        Me.lblBirthDate.Text = "BirthDate"
        '
        'txtFirst
        '
        Me.txtFirst.Location = New System.Drawing.Point(176, 32)
        Me.txtFirst.Name = "txtFirst"
        Me.txtFirst.TabIndex = 1
        Me.txtFirst.Text = ""
        '
        'txtMiddle
        '
        Me.txtMiddle.Location = New System.Drawing.Point(176, 64)
        Me.txtMiddle.Name = "txtMiddle"
        Me.txtMiddle.TabIndex = 3
        Me.txtMiddle.Text = ""
        '
        'txtLast
        '
        Me.txtLast.Location = New System.Drawing.Point(176, 96)
        Me.txtLast.Name = "txtLast"
        Me.txtLast.TabIndex = 5
        Me.txtLast.Text = ""
        '
        'PersonalInformation
        '
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.grpPersonalInfo})
        Me.Name = "PersonalInformation"
        Me.Size = New System.Drawing.Size(352, 256)
        Me.grpPersonalInfo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
