Imports System.Reflection

' Windows Forms under Mono wants one thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shows controls on a Form and drives them through their own events, as a user would.
''' </summary>
Module FormHelpers

    ''' <summary>
    ''' Shows the control on a new Form, so that its Load runs. Dispose the Form to close it.
    ''' </summary>
    Function ShowOnForm(ByVal control As Control) As Form
        Dim host As New Form With {.Width = control.Width + 40, .Height = control.Height + 60}
        host.Controls.Add(control)
        host.Show()
        Application.DoEvents()
        Return host
    End Function

    ''' <summary>
    ''' Raises KeyPress through the text box's own OnKeyPress; True when a handler blocked the key.
    ''' </summary>
    Function KeyBlocked(ByVal box As TextBox, ByVal key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, New Object() {e})
        Return e.Handled
    End Function

    ''' <summary>
    ''' Moves the focus into box, types text and moves the focus on to nextBox, so that Enter
    ''' and Leave fire.
    ''' </summary>
    Sub TypeInto(ByVal host As Form, ByVal box As TextBox, ByVal text As String, ByVal nextBox As Control)
        host.ActiveControl = box
        box.Text = text
        host.ActiveControl = nextBox
    End Sub

    ''' <summary>
    ''' Runs action and closes the message box that it opens. Returns that message, or Nothing
    ''' when no message box opened.
    ''' </summary>
    Function MessageShownBy(ByVal host As Form, ByVal action As Action) As String
        Dim shown As String = Nothing
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    If open IsNot host Then
                        ' Mono's message box form keeps its message in this field.
                        shown = CStr(open.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(open))
                        open.Close()
                        Exit For
                    End If
                Next
            End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Dispose()
        End Try
        Return shown
    End Function

End Module
