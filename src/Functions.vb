''' <summary>
''' Handlers that PersonalInformation attaches to its text boxes in Load.
''' </summary>
Public Module Functions

    ''' <summary>
    ''' Selecting all the text on entry lets the next keystroke replace the value.
    ''' </summary>
    Public Sub EnterSelectAll(ByVal sender As Object, ByVal e As System.EventArgs)
        CType(sender, TextBox).SelectAll()
    End Sub

    ''' <summary>
    ''' Lets through digits and control keys such as Backspace, and blocks every other key.
    ''' </summary>
    Public Sub DigitOnly(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

End Module
