' Shows, for the name picked in ComboBox10, two lists of other names from the Waza06 table, each
' followed by a number, in TextBox10 and TextBox11. Konbou reads the selection, matches it by
' string equality against the table and overwrites both boxes with lines joined by vbCrLf. The two
' members share only the Waza06 array, which its field initializer fills as the form is built.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Twenty names, indexed 0 to 19. Konbou both matches against them and builds its output from
    ''' them, so renaming one changes the text it matches and every line that mentions it. Names
    ''' must stay distinct, since a duplicate would make the later Case with that name unreachable.
    ''' </summary>
    Dim Waza06() As String = {"棍棒技1", "棍棒技2", "棍棒技3", "棍棒技4", "棍棒技5", "棍棒技6", "棍棒技7", "棍棒技8", "棍棒技9", _
        "棍棒技10", "棍棒技11", "棍棒技12", "棍棒技13", "棍棒技14", "棍棒技15", "棍棒技16", "棍棒技17", "棍棒技18", "棍棒技19", "棍棒技20"}

    ''' <summary>
    ''' Each Case holds a fixed table for one selected name: the lines for both boxes, each written
    ''' as name, space, number.
    ''' </summary>
    Private Sub Konbou()
        ' SelectedItem is an Object compared late-bound with strings, so its text must equal the
        ' name exactly. If nothing matches, including when nothing is selected, no Case runs and
        ' both boxes keep their previous text.
        Select Case ComboBox10.SelectedItem
            Case Waza06(0)
                ' The first name lists nothing in TextBox10, and TextBox11 lists all nineteen
                ' others.
                TextBox10.Text = ""
                ' Links are written from both ends. Waza06(1) with 21 here reappears as Waza06(0)
                ' with 21 in TextBox10 under Case Waza06(1), so a changed number needs its mirror
                ' changed too.
                TextBox11.Text = Waza06(1) & " 21" & vbCrLf & Waza06(2) & " 33" & vbCrLf & Waza06(3) & " 39" & vbCrLf & Waza06(4) & " 48" & vbCrLf & Waza06(5) & " 47" & vbCrLf & Waza06(6) & " 45" & vbCrLf & Waza06(7) & " 66" & vbCrLf & Waza06(8) & " 24" & vbCrLf & Waza06(9) & " 22" & vbCrLf & Waza06(10) & " 40" & vbCrLf & Waza06(11) & " 30" & vbCrLf & Waza06(12) & " 69" & vbCrLf & Waza06(13) & " 66" & vbCrLf & Waza06(14) & " 28" & vbCrLf & Waza06(15) & " 39" & vbCrLf & Waza06(16) & " 36" & vbCrLf & Waza06(17) & " 50" & vbCrLf & Waza06(18) & " 51" & vbCrLf & Waza06(19) & " 52"
            Case Waza06(1)
                ' Lines appear in source order with no trailing break, so this box shows the
                ' entries for Waza06(0) 21, Waza06(3) 20 and Waza06(5) 19.
                TextBox10.Text = Waza06(0) & " 21" & vbCrLf & Waza06(3) & " 20" & vbCrLf & Waza06(5) & " 19"
                TextBox11.Text = Waza06(2) & " 33" & vbCrLf & Waza06(11) & " 30" & vbCrLf & Waza06(13) & " 60" & vbCrLf & Waza06(14) & " 28"
            Case Waza06(2)
                TextBox10.Text = Waza06(0) & " 33" & vbCrLf & Waza06(1) & " 33" & vbCrLf & Waza06(9) & " 33" & vbCrLf & Waza06(14) & " 33" & vbCrLf & Waza06(16) & " 33"
                TextBox11.Text = Waza06(3) & " 36" & vbCrLf & Waza06(4) & " 44" & vbCrLf & Waza06(14) & " 26" & vbCrLf & Waza06(17) & " 45"
            Case Waza06(3)
                TextBox10.Text = Waza06(0) & " 39" & vbCrLf & Waza06(2) & " 36" & vbCrLf & Waza06(6) & " 36" & vbCrLf & Waza06(9) & " 36" & vbCrLf & Waza06(14) & " 36" & vbCrLf & Waza06(15) & " 36"
                ' One pair can carry different numbers in the two boxes. Waza06(6) is 36 in
                ' TextBox10 above but 41 here, matching Case Waza06(6), where Waza06(3) is 41 in
                ' TextBox10 and 36 in TextBox11.
                TextBox11.Text = Waza06(1) & " 20" & vbCrLf & Waza06(6) & " 41" & vbCrLf & Waza06(7) & " 60" & vbCrLf & Waza06(9) & " 22" & vbCrLf & Waza06(11) & " 33" & vbCrLf & Waza06(12) & " 69" & vbCrLf & Waza06(14) & " 28" & vbCrLf & Waza06(15) & " 35" & vbCrLf & Waza06(16) & " 36" & vbCrLf & Waza06(18) & " 46" & vbCrLf & Waza06(19) & " 52"
            Case Waza06(4)
                TextBox10.Text = Waza06(0) & " 48" & vbCrLf & Waza06(2) & " 44" & vbCrLf & Waza06(5) & " 44" & vbCrLf & Waza06(6) & " 44" & vbCrLf & Waza06(8) & " 44" & vbCrLf & Waza06(9) & " 40" & vbCrLf & Waza06(14) & " 48" & vbCrLf & Waza06(16) & " 48" & vbCrLf & Waza06(17) & " 48"
                ' Assigning an empty string, rather than skipping the box, stops lines from an
                ' earlier selection from staying visible. The other Cases that blank a box rely on
                ' the same thing.
                TextBox11.Text = ""
            Case Waza06(5)
                TextBox10.Text = Waza06(0) & " 47" & vbCrLf & Waza06(9) & " 42"
                TextBox11.Text = Waza06(1) & " 19" & vbCrLf & Waza06(4) & " 44" & vbCrLf & Waza06(7) & " 66" & vbCrLf & Waza06(8) & " 21" & vbCrLf & Waza06(9) & " 22" & vbCrLf & Waza06(11) & " 30" & vbCrLf & Waza06(14) & " 26"
            Case Waza06(6)
                TextBox10.Text = Waza06(0) & " 45" & vbCrLf & Waza06(3) & " 41" & vbCrLf & Waza06(14) & " 45" & vbCrLf & Waza06(18) & " 41" & vbCrLf & Waza06(19) & " 41"
                TextBox11.Text = Waza06(3) & " 36" & vbCrLf & Waza06(4) & " 44" & vbCrLf & Waza06(10) & " 36"
            Case Waza06(7)
                TextBox10.Text = Waza06(0) & " 66" & vbCrLf & Waza06(3) & " 60" & vbCrLf & Waza06(5) & " 66" & vbCrLf & Waza06(9) & " 66"
                TextBox11.Text = ""
            Case Waza06(8)
                TextBox10.Text = Waza06(0) & " 24" & vbCrLf & Waza06(5) & " 21"
                TextBox11.Text = Waza06(4) & " 44" & vbCrLf & Waza06(14) & " 26" & vbCrLf & Waza06(17) & " 45" & vbCrLf & Waza06(18) & " 46"
            Case Waza06(9)
                TextBox10.Text = Waza06(0) & " 22" & vbCrLf & Waza06(3) & " 22" & vbCrLf & Waza06(5) & " 22" & vbCrLf & Waza06(14) & " 22"
                TextBox11.Text = Waza06(2) & " 33" & vbCrLf & Waza06(3) & " 36" & vbCrLf & Waza06(4) & " 40" & vbCrLf & Waza06(5) & " 42" & vbCrLf & Waza06(7) & " 66" & vbCrLf & Waza06(12) & " 69" & vbCrLf & Waza06(13) & " 66" & vbCrLf & Waza06(14) & " 24" & vbCrLf & Waza06(15) & " 35"
            Case Waza06(10)
                TextBox10.Text = Waza06(0) & " 40" & vbCrLf & Waza06(6) & " 36"
                TextBox11.Text = ""
            Case Waza06(11)
                TextBox10.Text = Waza06(0) & " 30" & vbCrLf & Waza06(1) & " 30" & vbCrLf & Waza06(3) & " 33" & vbCrLf & Waza06(5) & " 30" & vbCrLf & Waza06(14) & " 33"
                TextBox11.Text = Waza06(13) & " 54"
            Case Waza06(12)
                TextBox10.Text = Waza06(0) & " 69" & vbCrLf & Waza06(3) & " 69" & vbCrLf & Waza06(9) & " 69" & vbCrLf & Waza06(15) & " 63"
                TextBox11.Text = ""
            Case Waza06(13)
                TextBox10.Text = Waza06(0) & " 66" & vbCrLf & Waza06(1) & " 60" & vbCrLf & Waza06(9) & " 66" & vbCrLf & Waza06(11) & " 54" & vbCrLf & Waza06(14) & " 66"
                TextBox11.Text = ""
            Case Waza06(14)
                ' This Case has the longest lists. A name may sit in both boxes with different
                ' numbers, such as Waza06(3) with 28 here and 36 in TextBox11.
                TextBox10.Text = Waza06(0) & " 28" & vbCrLf & Waza06(1) & " 28" & vbCrLf & Waza06(2) & " 26" & vbCrLf & Waza06(3) & " 28" & vbCrLf & Waza06(5) & " 26" & vbCrLf & Waza06(8) & " 26" & vbCrLf & Waza06(9) & " 24" & vbCrLf & Waza06(16) & " 24" & vbCrLf & Waza06(19) & " 26"
                TextBox11.Text = Waza06(2) & " 33" & vbCrLf & Waza06(3) & " 36" & vbCrLf & Waza06(4) & " 48" & vbCrLf & Waza06(6) & " 45" & vbCrLf & Waza06(9) & " 22" & vbCrLf & Waza06(11) & " 33" & vbCrLf & Waza06(13) & " 66" & vbCrLf & Waza06(15) & " 35" & vbCrLf & Waza06(16) & " 32" & vbCrLf & Waza06(19) & " 48"
            Case Waza06(15)
                TextBox10.Text = Waza06(0) & " 39" & vbCrLf & Waza06(3) & " 35" & vbCrLf & Waza06(9) & " 35" & vbCrLf & Waza06(14) & " 35" & vbCrLf & Waza06(18) & " 38"
                TextBox11.Text = Waza06(3) & " 36" & vbCrLf & Waza06(12) & " 63"
            Case Waza06(16)
                TextBox10.Text = Waza06(0) & " 36" & vbCrLf & Waza06(3) & " 36" & vbCrLf & Waza06(14) & " 32" & vbCrLf & Waza06(17) & " 33" & vbCrLf & Waza06(18) & " 33"
                TextBox11.Text = Waza06(2) & " 33" & vbCrLf & Waza06(4) & " 48" & vbCrLf & Waza06(14) & " 24" & vbCrLf & Waza06(17) & " 49" & vbCrLf & Waza06(18) & " 46" & vbCrLf & Waza06(19) & " 42"
            Case Waza06(17)
                TextBox10.Text = Waza06(0) & " 50" & vbCrLf & Waza06(2) & " 45" & vbCrLf & Waza06(8) & " 45" & vbCrLf & Waza06(16) & " 49" & vbCrLf & Waza06(19) & " 40"
                TextBox11.Text = Waza06(4) & " 48" & vbCrLf & Waza06(16) & " 33" & vbCrLf & Waza06(19) & " 48"
            Case Waza06(18)
                TextBox10.Text = Waza06(0) & " 51" & vbCrLf & Waza06(3) & " 46" & vbCrLf & Waza06(8) & " 46" & vbCrLf & Waza06(16) & " 46" & vbCrLf & Waza06(19) & " 42"
                TextBox11.Text = Waza06(6) & " 41" & vbCrLf & Waza06(15) & " 38" & vbCrLf & Waza06(16) & " 33" & vbCrLf & Waza06(19) & " 48"
            Case Waza06(19)
                TextBox10.Text = Waza06(0) & " 52" & vbCrLf & Waza06(3) & " 52" & vbCrLf & Waza06(14) & " 48" & vbCrLf & Waza06(16) & " 42" & vbCrLf & Waza06(17) & " 48" & vbCrLf & Waza06(18) & " 48"
                ' The mirror rule still holds in the last Case. Waza06(17) at 40 here matches
                ' Waza06(19) at 40 in TextBox10 under Case Waza06(17).
                TextBox11.Text = Waza06(6) & " 41" & vbCrLf & Waza06(14) & " 26" & vbCrLf & Waza06(17) & " 40" & vbCrLf & Waza06(18) & " 42"
        End Select

    End Sub
End Class
