Imports System.Reflection

''' <summary>
''' Opens the main form as the program does and shows the tab under test, raises the key events
''' that a user's typing raises, and repeats a user's clicks.
''' </summary>
Module Program
    Function Open(ByVal tab As Integer) As WindowsApplication1.Form1
        Dim form As New WindowsApplication1.Form1()
        form.Show()
        form.TabControl1.SelectedIndex = tab
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Types the text into the box and releases Enter, as KeyUp handlers see it.</summary>
    Sub EnterUp(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        Raise(box, "OnKeyUp", New KeyEventArgs(Keys.Enter))
    End Sub

    ''' <summary>Types the text into the box and presses Enter, as KeyPress handlers see it.</summary>
    Sub EnterPress(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        Raise(box, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
    End Sub

    ''' <summary>Clicks the button the given number of times.</summary>
    Sub Click(ByVal button As Button, ByVal times As Integer)
        For i As Integer = 1 To times
            button.PerformClick()
        Next
    End Sub

    Private Sub Raise(ByVal box As Control, ByVal method As String, ByVal args As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, New Object() {args})
    End Sub
End Module
