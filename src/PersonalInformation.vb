Imports System.ComponentModel

Public Class PersonalInformation
    Inherits System.Windows.Forms.UserControl

    Dim m_months() As String = {"January", "February", "March", "April", _
            "May", "June", "July", "August", "September", _
            "October", "November", "December"}

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub PersonalInformation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each AddHandler adds another subscription, so these lines must run only once per
        ' control.
        AddHandler Me.txtFirst.Enter, AddressOf Functions.EnterSelectAll
        AddHandler Me.txtMiddle.Enter, AddressOf Functions.EnterSelectAll
        AddHandler Me.txtLast.Enter, AddressOf Functions.EnterSelectAll
        AddHandler Me.txtSoc1.Enter, AddressOf Functions.EnterSelectAll
        AddHandler Me.txtSoc2.Enter, AddressOf Functions.EnterSelectAll
        AddHandler Me.txtSoc3.Enter, AddressOf Functions.EnterSelectAll
        AddHandler Me.txtSoc1.KeyPress, AddressOf Functions.DigitOnly
        AddHandler Me.txtSoc2.KeyPress, AddressOf Functions.DigitOnly
        AddHandler Me.txtSoc3.KeyPress, AddressOf Functions.DigitOnly
    End Sub

    Private Sub txtSoc1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSoc1.TextChanged
        ' This also fires when Text is set from code, which moves focus then too.
        If Me.txtSoc1.Text.Length = Me.txtSoc1.MaxLength Then
            Me.txtSoc2.Focus()
        End If
    End Sub

    Private Sub txtSoc2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSoc2.TextChanged
        ' Focus moves on once the middle group is full. txtSoc3 has no such handler because it is
        ' the last field.
        If Me.txtSoc2.Text.Length = Me.txtSoc2.MaxLength Then
            Me.txtSoc3.Focus()
        End If
    End Sub
End Class
