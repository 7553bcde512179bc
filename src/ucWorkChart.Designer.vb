<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucWorkChart
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtTotalPay5 = New System.Windows.Forms.TextBox
        Me.txtTotalPay4 = New System.Windows.Forms.TextBox
        Me.txtTotalPay3 = New System.Windows.Forms.TextBox
        Me.txtTotalPay2 = New System.Windows.Forms.TextBox
        Me.txtTotalPay1 = New System.Windows.Forms.TextBox
        Me.txtWeek5 = New System.Windows.Forms.TextBox
        Me.txtWeek4 = New System.Windows.Forms.TextBox
        Me.txtWeek3 = New System.Windows.Forms.TextBox
        Me.txtWeek2 = New System.Windows.Forms.TextBox
        Me.txtWeek1 = New System.Windows.Forms.TextBox
        Me.txtSat5 = New System.Windows.Forms.TextBox
        Me.txtFri5 = New System.Windows.Forms.TextBox
        Me.txtThurs5 = New System.Windows.Forms.TextBox
        Me.txtWed5 = New System.Windows.Forms.TextBox
        Me.txtTues5 = New System.Windows.Forms.TextBox
        Me.txtMon5 = New System.Windows.Forms.TextBox
        Me.txtSun5 = New System.Windows.Forms.TextBox
        Me.txtSat4 = New System.Windows.Forms.TextBox
        Me.txtFri4 = New System.Windows.Forms.TextBox
        Me.txtThurs4 = New System.Windows.Forms.TextBox
        Me.txtWed4 = New System.Windows.Forms.TextBox
        Me.txtTues4 = New System.Windows.Forms.TextBox
        Me.txtMon4 = New System.Windows.Forms.TextBox
        Me.txtSun4 = New System.Windows.Forms.TextBox
        Me.txtSat3 = New System.Windows.Forms.TextBox
        Me.txtFri3 = New System.Windows.Forms.TextBox
        Me.txtThurs3 = New System.Windows.Forms.TextBox
        Me.txtWed3 = New System.Windows.Forms.TextBox
        Me.txtTues3 = New System.Windows.Forms.TextBox
        Me.txtMon3 = New System.Windows.Forms.TextBox
        Me.txtSun3 = New System.Windows.Forms.TextBox
        Me.txtSat2 = New System.Windows.Forms.TextBox
        Me.txtFri2 = New System.Windows.Forms.TextBox
        Me.txtThurs2 = New System.Windows.Forms.TextBox
        Me.txtWed2 = New System.Windows.Forms.TextBox
        Me.txtTues2 = New System.Windows.Forms.TextBox
        Me.txtMon2 = New System.Windows.Forms.TextBox
        Me.txtSun2 = New System.Windows.Forms.TextBox
        Me.txtSat1 = New System.Windows.Forms.TextBox
        Me.txtFri1 = New System.Windows.Forms.TextBox
        Me.txtThurs1 = New System.Windows.Forms.TextBox
        Me.txtWed1 = New System.Windows.Forms.TextBox
        Me.txtTues1 = New System.Windows.Forms.TextBox
        Me.txtMon1 = New System.Windows.Forms.TextBox
        Me.txtSun1 = New System.Windows.Forms.TextBox
        Me.lblTotalPay = New System.Windows.Forms.Label
        Me.lblSat = New System.Windows.Forms.Label
        Me.lblFri = New System.Windows.Forms.Label
        Me.lblThurs = New System.Windows.Forms.Label
        Me.lblWed = New System.Windows.Forms.Label
        Me.lblTues = New System.Windows.Forms.Label
        Me.lblMon = New System.Windows.Forms.Label
        Me.lblSun = New System.Windows.Forms.Label
        Me.lblWeek = New System.Windows.Forms.Label
        Me.txtMonthlyPay = New System.Windows.Forms.TextBox
        Me.lblTotalMonthlyPay = New System.Windows.Forms.Label
        Me.lblTotalMonthlyHours = New System.Windows.Forms.Label
        Me.txtMonthlyHours = New System.Windows.Forms.TextBox
        Me.lblMonthYear = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtTotalPay5
        '
        Me.txtTotalPay5.Enabled = False
        Me.txtTotalPay5.Location = New System.Drawing.Point(464, 128)
        Me.txtTotalPay5.Name = "txtTotalPay5"
        Me.txtTotalPay5.Size = New System.Drawing.Size(112, 20)
        Me.txtTotalPay5.TabIndex = 108
        Me.txtTotalPay5.Text = ""
        Me.txtTotalPay5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTotalPay4
        '
        Me.txtTotalPay4.Enabled = False
        Me.txtTotalPay4.Location = New System.Drawing.Point(464, 112)
        Me.txtTotalPay4.Name = "txtTotalPay4"
        Me.txtTotalPay4.Size = New System.Drawing.Size(112, 20)
        Me.txtTotalPay4.TabIndex = 107
        Me.txtTotalPay4.Text = ""
        Me.txtTotalPay4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTotalPay3
        '
        Me.txtTotalPay3.Enabled = False
        Me.txtTotalPay3.Location = New System.Drawing.Point(464, 96)
        Me.txtTotalPay3.Name = "txtTotalPay3"
        Me.txtTotalPay3.Size = New System.Drawing.Size(112, 20)
        Me.txtTotalPay3.TabIndex = 106
        Me.txtTotalPay3.Text = ""
        Me.txtTotalPay3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTotalPay2
        '
        Me.txtTotalPay2.Enabled = False
        Me.txtTotalPay2.Location = New System.Drawing.Point(464, 80)
        Me.txtTotalPay2.Name = "txtTotalPay2"
        Me.txtTotalPay2.Size = New System.Drawing.Size(112, 20)
        Me.txtTotalPay2.TabIndex = 105
        Me.txtTotalPay2.Text = ""
        Me.txtTotalPay2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTotalPay1
        '
        Me.txtTotalPay1.Enabled = False
        Me.txtTotalPay1.Location = New System.Drawing.Point(464, 64)
        Me.txtTotalPay1.Name = "txtTotalPay1"
        Me.txtTotalPay1.Size = New System.Drawing.Size(112, 20)
        Me.txtTotalPay1.TabIndex = 104
        Me.txtTotalPay1.Text = ""
        Me.txtTotalPay1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWeek5
        '
        Me.txtWeek5.Enabled = False
        Me.txtWeek5.Location = New System.Drawing.Point(8, 128)
        Me.txtWeek5.Name = "txtWeek5"
        Me.txtWeek5.Size = New System.Drawing.Size(64, 20)
        Me.txtWeek5.TabIndex = 103
        Me.txtWeek5.Text = ""
        Me.txtWeek5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWeek4
        '
        Me.txtWeek4.Enabled = False
        Me.txtWeek4.Location = New System.Drawing.Point(8, 112)
        Me.txtWeek4.Name = "txtWeek4"
        Me.txtWeek4.Size = New System.Drawing.Size(64, 20)
        Me.txtWeek4.TabIndex = 102
        Me.txtWeek4.Text = ""
        Me.txtWeek4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWeek3
        '
        Me.txtWeek3.Enabled = False
        Me.txtWeek3.Location = New System.Drawing.Point(8, 96)
        Me.txtWeek3.Name = "txtWeek3"
        Me.txtWeek3.Size = New System.Drawing.Size(64, 20)
        Me.txtWeek3.TabIndex = 101
        Me.txtWeek3.Text = ""
        Me.txtWeek3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWeek2
        '
        Me.txtWeek2.Enabled = False
        Me.txtWeek2.Location = New System.Drawing.Point(8, 80)
        Me.txtWeek2.Name = "txtWeek2"
        Me.txtWeek2.Size = New System.Drawing.Size(64, 20)
        Me.txtWeek2.TabIndex = 100
        Me.txtWeek2.Text = ""
        Me.txtWeek2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWeek1
        '
        Me.txtWeek1.Enabled = False
        Me.txtWeek1.Location = New System.Drawing.Point(8, 64)
        Me.txtWeek1.Name = "txtWeek1"
        Me.txtWeek1.Size = New System.Drawing.Size(64, 20)
        Me.txtWeek1.TabIndex = 99
        Me.txtWeek1.Text = ""
        Me.txtWeek1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSat5
        '
        Me.txtSat5.Location = New System.Drawing.Point(408, 128)
        Me.txtSat5.Name = "txtSat5"
        Me.txtSat5.Size = New System.Drawing.Size(56, 20)
        Me.txtSat5.TabIndex = 98
        Me.txtSat5.Text = ""
        Me.txtSat5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFri5
        '
        Me.txtFri5.Location = New System.Drawing.Point(352, 128)
        Me.txtFri5.Name = "txtFri5"
        Me.txtFri5.Size = New System.Drawing.Size(56, 20)
        Me.txtFri5.TabIndex = 97
        Me.txtFri5.Text = ""
        Me.txtFri5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtThurs5
        '
        Me.txtThurs5.Location = New System.Drawing.Point(296, 128)
        Me.txtThurs5.Name = "txtThurs5"
        Me.txtThurs5.Size = New System.Drawing.Size(56, 20)
        Me.txtThurs5.TabIndex = 96
        Me.txtThurs5.Text = ""
        Me.txtThurs5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWed5
        '
        Me.txtWed5.Location = New System.Drawing.Point(240, 128)
        Me.txtWed5.Name = "txtWed5"
        Me.txtWed5.Size = New System.Drawing.Size(56, 20)
        Me.txtWed5.TabIndex = 95
        Me.txtWed5.Text = ""
        Me.txtWed5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTues5
        '
        Me.txtTues5.Location = New System.Drawing.Point(184, 128)
        Me.txtTues5.Name = "txtTues5"
        Me.txtTues5.Size = New System.Drawing.Size(56, 20)
        Me.txtTues5.TabIndex = 94
        Me.txtTues5.Text = ""
        Me.txtTues5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMon5
        '
        Me.txtMon5.Location = New System.Drawing.Point(128, 128)
        Me.txtMon5.Name = "txtMon5"
        Me.txtMon5.Size = New System.Drawing.Size(56, 20)
        Me.txtMon5.TabIndex = 93
        Me.txtMon5.Text = ""
        Me.txtMon5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSun5
        '
        Me.txtSun5.Location = New System.Drawing.Point(72, 128)
        Me.txtSun5.Name = "txtSun5"
        Me.txtSun5.Size = New System.Drawing.Size(56, 20)
        Me.txtSun5.TabIndex = 92
        Me.txtSun5.Text = ""
        Me.txtSun5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSat4
        '
        Me.txtSat4.Location = New System.Drawing.Point(408, 112)
        Me.txtSat4.Name = "txtSat4"
        Me.txtSat4.Size = New System.Drawing.Size(56, 20)
        Me.txtSat4.TabIndex = 91
        Me.txtSat4.Text = ""
        Me.txtSat4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFri4
        '
        Me.txtFri4.Location = New System.Drawing.Point(352, 112)
        Me.txtFri4.Name = "txtFri4"
        Me.txtFri4.Size = New System.Drawing.Size(56, 20)
        Me.txtFri4.TabIndex = 90
        Me.txtFri4.Text = ""
        Me.txtFri4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtThurs4
        '
        Me.txtThurs4.Location = New System.Drawing.Point(296, 112)
        Me.txtThurs4.Name = "txtThurs4"
        Me.txtThurs4.Size = New System.Drawing.Size(56, 20)
        Me.txtThurs4.TabIndex = 89
        Me.txtThurs4.Text = ""
        Me.txtThurs4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWed4
        '
        Me.txtWed4.Location = New System.Drawing.Point(240, 112)
        Me.txtWed4.Name = "txtWed4"
        Me.txtWed4.Size = New System.Drawing.Size(56, 20)
        Me.txtWed4.TabIndex = 88
        Me.txtWed4.Text = ""
        Me.txtWed4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTues4
        '
        Me.txtTues4.Location = New System.Drawing.Point(184, 112)
        Me.txtTues4.Name = "txtTues4"
        Me.txtTues4.Size = New System.Drawing.Size(56, 20)
        Me.txtTues4.TabIndex = 87
        Me.txtTues4.Text = ""
        Me.txtTues4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMon4
        '
        Me.txtMon4.Location = New System.Drawing.Point(128, 112)
        Me.txtMon4.Name = "txtMon4"
        Me.txtMon4.Size = New System.Drawing.Size(56, 20)
        Me.txtMon4.TabIndex = 86
        Me.txtMon4.Text = ""
        Me.txtMon4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSun4
        '
        Me.txtSun4.Location = New System.Drawing.Point(72, 112)
        Me.txtSun4.Name = "txtSun4"
        Me.txtSun4.Size = New System.Drawing.Size(56, 20)
        Me.txtSun4.TabIndex = 85
        Me.txtSun4.Text = ""
        Me.txtSun4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSat3
        '
        Me.txtSat3.Location = New System.Drawing.Point(408, 96)
        Me.txtSat3.Name = "txtSat3"
        Me.txtSat3.Size = New System.Drawing.Size(56, 20)
        Me.txtSat3.TabIndex = 84
        Me.txtSat3.Text = ""
        Me.txtSat3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFri3
        '
        Me.txtFri3.Location = New System.Drawing.Point(352, 96)
        Me.txtFri3.Name = "txtFri3"
        Me.txtFri3.Size = New System.Drawing.Size(56, 20)
        Me.txtFri3.TabIndex = 83
        Me.txtFri3.Text = ""
        Me.txtFri3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtThurs3
        '
        Me.txtThurs3.Location = New System.Drawing.Point(296, 96)
        Me.txtThurs3.Name = "txtThurs3"
        Me.txtThurs3.Size = New System.Drawing.Size(56, 20)
        Me.txtThurs3.TabIndex = 82
        Me.txtThurs3.Text = ""
        Me.txtThurs3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWed3
        '
        Me.txtWed3.Location = New System.Drawing.Point(240, 96)
        Me.txtWed3.Name = "txtWed3"
        Me.txtWed3.Size = New System.Drawing.Size(56, 20)
        Me.txtWed3.TabIndex = 81
        Me.txtWed3.Text = ""
        Me.txtWed3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTues3
        '
        Me.txtTues3.Location = New System.Drawing.Point(184, 96)
        Me.txtTues3.Name = "txtTues3"
        Me.txtTues3.Size = New System.Drawing.Size(56, 20)
        Me.txtTues3.TabIndex = 80
        Me.txtTues3.Text = ""
        Me.txtTues3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMon3
        '
        Me.txtMon3.Location = New System.Drawing.Point(128, 96)
        Me.txtMon3.Name = "txtMon3"
        Me.txtMon3.Size = New System.Drawing.Size(56, 20)
        Me.txtMon3.TabIndex = 79
        Me.txtMon3.Text = ""
        Me.txtMon3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSun3
        '
        Me.txtSun3.Location = New System.Drawing.Point(72, 96)
        Me.txtSun3.Name = "txtSun3"
        Me.txtSun3.Size = New System.Drawing.Size(56, 20)
        Me.txtSun3.TabIndex = 78
        Me.txtSun3.Text = ""
        Me.txtSun3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSat2
        '
        Me.txtSat2.Location = New System.Drawing.Point(408, 80)
        Me.txtSat2.Name = "txtSat2"
        Me.txtSat2.Size = New System.Drawing.Size(56, 20)
        Me.txtSat2.TabIndex = 77
        Me.txtSat2.Text = ""
        Me.txtSat2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFri2
        '
        Me.txtFri2.Location = New System.Drawing.Point(352, 80)
        Me.txtFri2.Name = "txtFri2"
        Me.txtFri2.Size = New System.Drawing.Size(56, 20)
        Me.txtFri2.TabIndex = 76
        Me.txtFri2.Text = ""
        Me.txtFri2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtThurs2
        '
        Me.txtThurs2.Location = New System.Drawing.Point(296, 80)
        Me.txtThurs2.Name = "txtThurs2"
        Me.txtThurs2.Size = New System.Drawing.Size(56, 20)
        Me.txtThurs2.TabIndex = 75
        Me.txtThurs2.Text = ""
        Me.txtThurs2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWed2
        '
        Me.txtWed2.Location = New System.Drawing.Point(240, 80)
        Me.txtWed2.Name = "txtWed2"
        Me.txtWed2.Size = New System.Drawing.Size(56, 20)
        Me.txtWed2.TabIndex = 74
        Me.txtWed2.Text = ""
        Me.txtWed2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTues2
        '
        Me.txtTues2.Location = New System.Drawing.Point(184, 80)
        Me.txtTues2.Name = "txtTues2"
        Me.txtTues2.Size = New System.Drawing.Size(56, 20)
        Me.txtTues2.TabIndex = 73
        Me.txtTues2.Text = ""
        Me.txtTues2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMon2
        '
        Me.txtMon2.Location = New System.Drawing.Point(128, 80)
        Me.txtMon2.Name = "txtMon2"
        Me.txtMon2.Size = New System.Drawing.Size(56, 20)
        Me.txtMon2.TabIndex = 72
        Me.txtMon2.Text = ""
        Me.txtMon2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSun2
        '
        Me.txtSun2.Location = New System.Drawing.Point(72, 80)
        Me.txtSun2.Name = "txtSun2"
        Me.txtSun2.Size = New System.Drawing.Size(56, 20)
        Me.txtSun2.TabIndex = 71
        Me.txtSun2.Text = ""
        Me.txtSun2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSat1
        '
        Me.txtSat1.Location = New System.Drawing.Point(408, 64)
        Me.txtSat1.Name = "txtSat1"
        Me.txtSat1.Size = New System.Drawing.Size(56, 20)
        Me.txtSat1.TabIndex = 70
        Me.txtSat1.Text = ""
        Me.txtSat1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFri1
        '
        Me.txtFri1.Location = New System.Drawing.Point(352, 64)
        Me.txtFri1.Name = "txtFri1"
        Me.txtFri1.Size = New System.Drawing.Size(56, 20)
        Me.txtFri1.TabIndex = 69
        Me.txtFri1.Text = ""
        Me.txtFri1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtThurs1
        '
        Me.txtThurs1.Location = New System.Drawing.Point(296, 64)
        Me.txtThurs1.Name = "txtThurs1"
        Me.txtThurs1.Size = New System.Drawing.Size(56, 20)
        Me.txtThurs1.TabIndex = 68
        Me.txtThurs1.Text = ""
        Me.txtThurs1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWed1
        '
        Me.txtWed1.Location = New System.Drawing.Point(240, 64)
        Me.txtWed1.Name = "txtWed1"
        Me.txtWed1.Size = New System.Drawing.Size(56, 20)
        Me.txtWed1.TabIndex = 67
        Me.txtWed1.Text = ""
        Me.txtWed1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTues1
        '
        Me.txtTues1.Location = New System.Drawing.Point(184, 64)
        Me.txtTues1.Name = "txtTues1"
        Me.txtTues1.Size = New System.Drawing.Size(56, 20)
        Me.txtTues1.TabIndex = 66
        Me.txtTues1.Text = ""
        Me.txtTues1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMon1
        '
        Me.txtMon1.Location = New System.Drawing.Point(128, 64)
        Me.txtMon1.Name = "txtMon1"
        Me.txtMon1.Size = New System.Drawing.Size(56, 20)
        Me.txtMon1.TabIndex = 65
        Me.txtMon1.Text = ""
        Me.txtMon1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSun1
        '
        Me.txtSun1.Location = New System.Drawing.Point(72, 64)
        Me.txtSun1.Name = "txtSun1"
        Me.txtSun1.Size = New System.Drawing.Size(56, 20)
        Me.txtSun1.TabIndex = 64
        Me.txtSun1.Text = ""
        Me.txtSun1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTotalPay
        '
        Me.lblTotalPay.Location = New System.Drawing.Point(464, 40)
        Me.lblTotalPay.Name = "lblTotalPay"
        Me.lblTotalPay.Size = New System.Drawing.Size(112, 20)
        Me.lblTotalPay.TabIndex = 63
        Me.lblTotalPay.Text = "Total Pay"
        Me.lblTotalPay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSat
        '
        Me.lblSat.Location = New System.Drawing.Point(408, 40)
        Me.lblSat.Name = "lblSat"
        Me.lblSat.Size = New System.Drawing.Size(50, 20)
        Me.lblSat.TabIndex = 62
        Me.lblSat.Text = "Sat"
        Me.lblSat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFri
        '
        Me.lblFri.Location = New System.Drawing.Point(352, 40)
        Me.lblFri.Name = "lblFri"
        Me.lblFri.Size = New System.Drawing.Size(50, 20)
        Me.lblFri.TabIndex = 61
        Me.lblFri.Text = "Fri"
        Me.lblFri.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblThurs
        '
        Me.lblThurs.Location = New System.Drawing.Point(296, 40)
        Me.lblThurs.Name = "lblThurs"
        Me.lblThurs.Size = New System.Drawing.Size(50, 20)
        Me.lblThurs.TabIndex = 60
        Me.lblThurs.Text = "Thurs"
        Me.lblThurs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWed
        '
        Me.lblWed.Location = New System.Drawing.Point(240, 40)
        Me.lblWed.Name = "lblWed"
        Me.lblWed.Size = New System.Drawing.Size(50, 20)
        Me.lblWed.TabIndex = 59
        Me.lblWed.Text = "Wed"
        Me.lblWed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTues
        '
        Me.lblTues.Location = New System.Drawing.Point(184, 40)
        Me.lblTues.Name = "lblTues"
        Me.lblTues.Size = New System.Drawing.Size(50, 20)
        Me.lblTues.TabIndex = 58
        Me.lblTues.Text = "Tues"
        Me.lblTues.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMon
        '
        Me.lblMon.Location = New System.Drawing.Point(128, 40)
        Me.lblMon.Name = "lblMon"
        Me.lblMon.Size = New System.Drawing.Size(50, 20)
        Me.lblMon.TabIndex = 57
        Me.lblMon.Text = "Mon"
        Me.lblMon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSun
        '
        Me.lblSun.Location = New System.Drawing.Point(72, 40)
        Me.lblSun.Name = "lblSun"
        Me.lblSun.Size = New System.Drawing.Size(50, 20)
        Me.lblSun.TabIndex = 56
        Me.lblSun.Text = "Sun"
        Me.lblSun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWeek
        '
        Me.lblWeek.Location = New System.Drawing.Point(8, 40)
        Me.lblWeek.Name = "lblWeek"
        Me.lblWeek.Size = New System.Drawing.Size(64, 20)
        Me.lblWeek.TabIndex = 55
        Me.lblWeek.Text = "Week"
        Me.lblWeek.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMonthlyPay
        '
        Me.txtMonthlyPay.Enabled = False
        Me.txtMonthlyPay.Location = New System.Drawing.Point(160, 160)
        Me.txtMonthlyPay.Name = "txtMonthlyPay"
        Me.txtMonthlyPay.Size = New System.Drawing.Size(112, 20)
        Me.txtMonthlyPay.TabIndex = 109
        Me.txtMonthlyPay.Text = ""
        Me.txtMonthlyPay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblTotalMonthlyPay
        '
        Me.lblTotalMonthlyPay.Location = New System.Drawing.Point(16, 160)
        Me.lblTotalMonthlyPay.Name = "lblTotalMonthlyPay"
        Me.lblTotalMonthlyPay.Size = New System.Drawing.Size(112, 20)
        Me.lblTotalMonthlyPay.TabIndex = 110
        Me.lblTotalMonthlyPay.Text = "Total Monthly Pay"
        Me.lblTotalMonthlyPay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalMonthlyHours
        '
        Me.lblTotalMonthlyHours.Location = New System.Drawing.Point(320, 160)
        Me.lblTotalMonthlyHours.Name = "lblTotalMonthlyHours"
        Me.lblTotalMonthlyHours.Size = New System.Drawing.Size(112, 20)
        Me.lblTotalMonthlyHours.TabIndex = 112
        Me.lblTotalMonthlyHours.Text = "Total Monthly Hours"
        Me.lblTotalMonthlyHours.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMonthlyHours
        '
        Me.txtMonthlyHours.Enabled = False
        Me.txtMonthlyHours.Location = New System.Drawing.Point(464, 160)
        Me.txtMonthlyHours.Name = "txtMonthlyHours"
        Me.txtMonthlyHours.Size = New System.Drawing.Size(112, 20)
        Me.txtMonthlyHours.TabIndex = 111
        Me.txtMonthlyHours.Text = ""
        Me.txtMonthlyHours.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMonthYear
        '
        Me.lblMonthYear.Location = New System.Drawing.Point(229, 8)
        Me.lblMonthYear.Name = "lblMonthYear"
        Me.lblMonthYear.Size = New System.Drawing.Size(126, 23)
        Me.lblMonthYear.TabIndex = 113
        Me.lblMonthYear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ucWorkChart
        '
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblMonthYear, Me.lblTotalMonthlyHours, Me.txtMonthlyHours, Me.lblTotalMonthlyPay, Me.txtMonthlyPay, Me.txtTotalPay5, Me.txtTotalPay4, Me.txtTotalPay3, Me.txtTotalPay2, Me.txtTotalPay1, Me.txtWeek5, Me.txtWeek4, Me.txtWeek3, Me.txtWeek2, Me.txtWeek1, Me.txtSat5, Me.txtFri5, Me.txtThurs5, Me.txtWed5, Me.txtTues5, Me.txtMon5, Me.txtSun5, Me.txtSat4, Me.txtFri4, Me.txtThurs4, Me.txtWed4, Me.txtTues4, Me.txtMon4, Me.txtSun4, Me.txtSat3, Me.txtFri3, Me.txtThurs3, Me.txtWed3, Me.txtTues3, Me.txtMon3, Me.txtSun3, Me.txtSat2, Me.txtFri2, Me.txtThurs2, Me.txtWed2, Me.txtTues2, Me.txtMon2, Me.txtSun2, Me.txtSat1, Me.txtFri1, Me.txtThurs1, Me.txtWed1, Me.txtTues1, Me.txtMon1, Me.txtSun1, Me.lblTotalPay, Me.lblSat, Me.lblFri, Me.lblThurs, Me.lblWed, Me.lblTues, Me.lblMon, Me.lblSun, Me.lblWeek})
        Me.Name = "ucWorkChart"
        Me.Size = New System.Drawing.Size(584, 192)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents lblMonthYear As System.Windows.Forms.Label
    Public WithEvents txtSun1 As System.Windows.Forms.TextBox
    Public WithEvents txtMonthlyHours As System.Windows.Forms.TextBox
    Public WithEvents lblTotalMonthlyHours As System.Windows.Forms.Label
    Public WithEvents lblTotalMonthlyPay As System.Windows.Forms.Label
    Public WithEvents lblWeek As System.Windows.Forms.Label
    Public WithEvents lblSun As System.Windows.Forms.Label
    Public WithEvents lblMon As System.Windows.Forms.Label
    Public WithEvents lblTues As System.Windows.Forms.Label
    Public WithEvents lblWed As System.Windows.Forms.Label
    Public WithEvents lblThurs As System.Windows.Forms.Label
    Public WithEvents lblFri As System.Windows.Forms.Label
    Public WithEvents lblSat As System.Windows.Forms.Label
    Public WithEvents lblTotalPay As System.Windows.Forms.Label
    Public WithEvents txtMonthlyPay As System.Windows.Forms.TextBox
    Public WithEvents txtMon1 As System.Windows.Forms.TextBox
    Public WithEvents txtTues1 As System.Windows.Forms.TextBox
    Public WithEvents txtWed1 As System.Windows.Forms.TextBox
    Public WithEvents txtThurs1 As System.Windows.Forms.TextBox
    Public WithEvents txtFri1 As System.Windows.Forms.TextBox
    Public WithEvents txtSat1 As System.Windows.Forms.TextBox
    Public WithEvents txtSun2 As System.Windows.Forms.TextBox
    Public WithEvents txtMon2 As System.Windows.Forms.TextBox
    Public WithEvents txtTues2 As System.Windows.Forms.TextBox
    Public WithEvents txtWed2 As System.Windows.Forms.TextBox
    Public WithEvents txtThurs2 As System.Windows.Forms.TextBox
    Public WithEvents txtWeek3 As System.Windows.Forms.TextBox
    Public WithEvents txtWeek2 As System.Windows.Forms.TextBox
    Public WithEvents txtFri2 As System.Windows.Forms.TextBox
    Public WithEvents txtWeek1 As System.Windows.Forms.TextBox
    Public WithEvents txtSat5 As System.Windows.Forms.TextBox
    Public WithEvents txtFri5 As System.Windows.Forms.TextBox
    Public WithEvents txtSat2 As System.Windows.Forms.TextBox
    Public WithEvents txtThurs5 As System.Windows.Forms.TextBox
    Public WithEvents txtWeek5 As System.Windows.Forms.TextBox
    Public WithEvents txtTotalPay1 As System.Windows.Forms.TextBox
    Public WithEvents txtSun3 As System.Windows.Forms.TextBox
    Public WithEvents txtTotalPay2 As System.Windows.Forms.TextBox
    Public WithEvents txtTotalPay3 As System.Windows.Forms.TextBox
    Public WithEvents txtTotalPay4 As System.Windows.Forms.TextBox
    Public WithEvents txtMon3 As System.Windows.Forms.TextBox
    Public WithEvents txtTues3 As System.Windows.Forms.TextBox
    Public WithEvents txtWed3 As System.Windows.Forms.TextBox
    Public WithEvents txtThurs3 As System.Windows.Forms.TextBox
    Public WithEvents txtFri3 As System.Windows.Forms.TextBox
    Public WithEvents txtSat3 As System.Windows.Forms.TextBox
    Public WithEvents txtSun4 As System.Windows.Forms.TextBox
    Public WithEvents txtMon4 As System.Windows.Forms.TextBox
    Public WithEvents txtTues4 As System.Windows.Forms.TextBox
    Public WithEvents txtWed4 As System.Windows.Forms.TextBox
    Public WithEvents txtThurs4 As System.Windows.Forms.TextBox
    Public WithEvents txtFri4 As System.Windows.Forms.TextBox
    Public WithEvents txtSat4 As System.Windows.Forms.TextBox
    Public WithEvents txtSun5 As System.Windows.Forms.TextBox
    Public WithEvents txtMon5 As System.Windows.Forms.TextBox
    Public WithEvents txtTues5 As System.Windows.Forms.TextBox
    Public WithEvents txtTotalPay5 As System.Windows.Forms.TextBox
    Public WithEvents txtWed5 As System.Windows.Forms.TextBox
    Public WithEvents txtWeek4 As System.Windows.Forms.TextBox

End Class
