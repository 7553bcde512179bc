Imports ControlLib1

Public Class PersonalInformationTests

    <Fact>
    Public Sub SocialSecurityBoxesTakeDigitsAndMoveTheFocusOnWhenFull()
        Dim info As New PersonalInformation
        ' ShowOnForm must come first, because the DigitOnly and EnterSelectAll handlers are
        ' attached only in Load.
        Using host As Form = ShowOnForm(info)
            For Each box As TextBox In {info.txtSoc1, info.txtSoc2, info.txtSoc3}
                Assert.True(KeyBlocked(box, "a"c))
                Assert.False(KeyBlocked(box, "5"c))
                Assert.False(KeyBlocked(box, ControlChars.Back))
            Next

            ' Three digits fill the first box and two fill the second. Filling a box moves the
            ' focus on, but only once the box already holds the focus.
            host.ActiveControl = info.txtSoc1
            info.txtSoc1.Text = "123"
            Assert.True(info.txtSoc2.Focused)

            info.txtSoc2.Text = "45"
            Assert.True(info.txtSoc3.Focused)
        End Using
    End Sub

    <Fact>
    Public Sub EnteringANameBoxAgainSelectsAllItsText()
        Dim info As New PersonalInformation
        Using host As Form = ShowOnForm(info)
            For Each box As TextBox In {info.txtFirst, info.txtMiddle, info.txtLast}
                host.ActiveControl = box
                box.Text = "Ann"
                ' The caret is left at 1 with nothing selected, so the full selection checked
                ' below can come only from Enter when the focus returns.
                box.Select(1, 0)
                host.ActiveControl = info.txtSoc3

                host.ActiveControl = box

                Assert.Equal(0, box.SelectionStart)
                Assert.Equal(3, box.SelectionLength)
            Next
        End Using
    End Sub

End Class
