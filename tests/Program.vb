''' <summary>
''' Opens the main form as the program does and shows the tab under test.
''' </summary>
Module Program
    Function Open(ByVal tab As Integer) As WindowsApplication1.Form1
        Dim form As New WindowsApplication1.Form1()
        form.Show()
        form.TabControl1.SelectedIndex = tab
        Application.DoEvents()
        Return form
    End Function
End Module
