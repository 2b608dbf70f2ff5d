' Fills two text boxes with the relations of whichever of the twenty Waza08 entries is selected in
' ComboBox10, one line per related entry with a number after it. Katana looks up the selection
' against the Waza08 array and writes fixed, hand-built text into TextBox10 and TextBox11. The two
' boxes mirror each other across cases: when case A lists entry B with a number in TextBox11, case
' B lists entry A with the same number in TextBox10. For example, case 1 puts Waza08(6) 49 in
' TextBox11 and case 6 puts Waza08(1) 49 in TextBox10, so changing one number means changing its
' partner.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every case label and every line of output reads this array by position (indexes 0 to 19), so
    ''' inserting or reordering entries would change what every case shows. The selected item is
    ''' compared with these strings by value, so it must equal an entry's text exactly to match.
    ''' </summary>
    Dim Waza08() As String = {"刀技1", "刀技2", "刀技3", "刀技4", "刀技5", "刀技6", "刀技7", "刀技8", "刀技9", "刀技10", "刀技11", _
        "刀技12", "刀技13", "刀技14", "刀技15", "刀技16", "刀技17", "刀技18", "刀技19", "刀技20"}
#Region "刀"
    ''' <summary>
    ''' Each case overwrites both boxes, so nothing from an earlier selection is left behind. If the
    ''' selection matches no entry, no case runs and both boxes keep their earlier text.
    ''' </summary>
    Private Sub Katana()
        ' SelectedItem is an Object, and each Case compares it with a String element by value, not
        ' by reference.
        Select Case ComboBox10.SelectedItem
            Case Waza08(0)
                TextBox10.Text = ""
                ' Entry 0 has nothing in TextBox10 and lists all nineteen other entries here. Each
                ' number here equals the one shown after Waza08(0) at the top of that entry's own
                ' TextBox10; for example, Waza08(8) 15 here matches case 8's first line, Waza08(0)
                ' 15.
                TextBox11.Text = Waza08(1) & " 28" & vbCrLf & Waza08(2) & " 40" & vbCrLf & Waza08(3) & " 47" & vbCrLf & Waza08(4) & " 42" & vbCrLf & Waza08(5) & " 45" & vbCrLf & Waza08(6) & " 54" & vbCrLf & Waza08(7) & " 44" & vbCrLf & Waza08(8) & " 15" & vbCrLf & Waza08(9) & " 28" & vbCrLf & Waza08(10) & " 25" & vbCrLf & Waza08(11) & " 37" & vbCrLf & Waza08(12) & " 52" & vbCrLf & Waza08(13) & " 59" & vbCrLf & Waza08(14) & " 57" & vbCrLf & Waza08(15) & " 25" & vbCrLf & Waza08(16) & " 27" & vbCrLf & Waza08(17) & " 38" & vbCrLf & Waza08(18) & " 50" & vbCrLf & Waza08(19) & " 62"
            Case Waza08(1)
                ' Lines are joined with vbCrLf and there is no trailing newline, so a multi-line
                ' TextBox shows one related entry per line. Waza08(0) is the first line of
                ' TextBox10 in cases 1 to 19.
                TextBox10.Text = Waza08(0) & " 28" & vbCrLf & Waza08(11) & " 28" & vbCrLf & Waza08(15) & " 28" & vbCrLf & Waza08(17) & " 28"
                ' Waza08(11) appears in both boxes here, with different numbers (28 and 34). Each
                ' value still has a partner in case 11, which lists Waza08(1) 28 in TextBox11 and
                ' Waza08(1) 34 in TextBox10.
                TextBox11.Text = Waza08(6) & " 49" & vbCrLf & Waza08(11) & " 34" & vbCrLf & Waza08(16) & " 25"
            Case Waza08(2)
                TextBox10.Text = Waza08(0) & " 40"
                TextBox11.Text = Waza08(7) & " 40"
            Case Waza08(3)
                TextBox10.Text = Waza08(0) & " 47" & vbCrLf & Waza08(4) & " 47" & vbCrLf & Waza08(6) & " 47" & vbCrLf & Waza08(7) & " 47" & vbCrLf & Waza08(12) & " 43" & vbCrLf & Waza08(15) & " 40"
                TextBox11.Text = Waza08(4) & " 42" & vbCrLf & Waza08(12) & " 47" & vbCrLf & Waza08(14) & " 52" & vbCrLf & Waza08(19) & " 52"
            Case Waza08(4)
                TextBox10.Text = Waza08(0) & " 42" & vbCrLf & Waza08(3) & " 42" & vbCrLf & Waza08(10) & " 42" & vbCrLf & Waza08(12) & " 42"
                TextBox11.Text = Waza08(3) & " 47" & vbCrLf & Waza08(8) & " 18" & vbCrLf & Waza08(10) & " 22" & vbCrLf & Waza08(16) & " 25"
            Case Waza08(5)
                TextBox10.Text = Waza08(0) & " 45" & vbCrLf & Waza08(6) & " 41" & vbCrLf & Waza08(16) & " 41" & vbCrLf & Waza08(17) & " 41" & vbCrLf & Waza08(18) & " 41"
                TextBox11.Text = Waza08(13) & " 49"
            Case Waza08(6)
                TextBox10.Text = Waza08(0) & " 54" & vbCrLf & Waza08(1) & " 49" & vbCrLf & Waza08(9) & " 49" & vbCrLf & Waza08(12) & " 49" & vbCrLf & Waza08(16) & " 49" & vbCrLf & Waza08(17) & " 49"
                TextBox11.Text = Waza08(3) & " 47" & vbCrLf & Waza08(5) & " 41" & vbCrLf & Waza08(9) & " 27" & vbCrLf & Waza08(11) & " 34" & vbCrLf & Waza08(12) & " 51" & vbCrLf & Waza08(13) & " 49" & vbCrLf & Waza08(14) & " 52" & vbCrLf & Waza08(17) & " 35" & vbCrLf & Waza08(18) & " 46" & vbCrLf & Waza08(19) & " 52"
            Case Waza08(7)
                TextBox10.Text = Waza08(0) & " 44" & vbCrLf & Waza08(2) & " 40"
                TextBox11.Text = Waza08(3) & " 47"
            Case Waza08(8)
                TextBox10.Text = Waza08(0) & " 15" & vbCrLf & Waza08(4) & " 18" & vbCrLf & Waza08(10) & " 18"
                TextBox11.Text = Waza08(9) & " 25" & vbCrLf & Waza08(10) & " 22"
            Case Waza08(9)
                TextBox10.Text = Waza08(0) & " 28" & vbCrLf & Waza08(6) & " 27" & vbCrLf & Waza08(8) & " 25"
                TextBox11.Text = Waza08(6) & " 49" & vbCrLf & Waza08(12) & " 47" & vbCrLf & Waza08(13) & " 54" & vbCrLf & Waza08(14) & " 47"
            Case Waza08(10)
                TextBox10.Text = Waza08(0) & " 25" & vbCrLf & Waza08(4) & " 22" & vbCrLf & Waza08(8) & " 22"
                TextBox11.Text = Waza08(4) & " 42" & vbCrLf & Waza08(8) & " 18" & vbCrLf & Waza08(11) & " 34"
            Case Waza08(11)
                TextBox10.Text = Waza08(0) & " 37" & vbCrLf & Waza08(1) & " 34" & vbCrLf & Waza08(6) & " 34" & vbCrLf & Waza08(10) & " 34" & vbCrLf & Waza08(15) & " 34"
                TextBox11.Text = Waza08(1) & " 28" & vbCrLf & Waza08(13) & " 59"
            Case Waza08(12)
                TextBox10.Text = Waza08(0) & " 52" & vbCrLf & Waza08(3) & " 47" & vbCrLf & Waza08(6) & " 51" & vbCrLf & Waza08(9) & " 47" & vbCrLf & Waza08(15) & " 47" & vbCrLf & Waza08(17) & " 47"
                TextBox11.Text = Waza08(3) & " 43" & vbCrLf & Waza08(4) & " 42" & vbCrLf & Waza08(6) & " 49" & vbCrLf & Waza08(13) & " 49" & vbCrLf & Waza08(14) & " 45"
            Case Waza08(13)
                TextBox10.Text = Waza08(0) & " 59" & vbCrLf & Waza08(5) & " 49" & vbCrLf & Waza08(6) & " 49" & vbCrLf & Waza08(9) & " 54" & vbCrLf & Waza08(11) & " 59" & vbCrLf & Waza08(12) & " 49" & vbCrLf & Waza08(16) & " 59" & vbCrLf & Waza08(17) & " 59" & vbCrLf & Waza08(18) & " 59"
                ' An empty string clears TextBox11 rather than leaving it alone. Entries 13, 14
                ' and 19 have no TextBox11 relations.
                TextBox11.Text = ""
            Case Waza08(14)
                TextBox10.Text = Waza08(0) & " 57" & vbCrLf & Waza08(3) & " 52" & vbCrLf & Waza08(6) & " 52" & vbCrLf & Waza08(9) & " 47" & vbCrLf & Waza08(12) & " 45"
                TextBox11.Text = ""
            Case Waza08(15)
                ' This case has only one TextBox10 line, but four TextBox11 lines, each mirrored
                ' in TextBox10 of cases 1, 3, 11 and 12.
                TextBox10.Text = Waza08(0) & " 25"
                TextBox11.Text = Waza08(1) & " 28" & vbCrLf & Waza08(3) & " 40" & vbCrLf & Waza08(11) & " 34" & vbCrLf & Waza08(12) & " 47"
            Case Waza08(16)
                TextBox10.Text = Waza08(0) & " 27" & vbCrLf & Waza08(1) & " 25" & vbCrLf & Waza08(4) & " 25"
                TextBox11.Text = Waza08(5) & " 41" & vbCrLf & Waza08(6) & " 49" & vbCrLf & Waza08(13) & " 59" & vbCrLf & Waza08(17) & " 32" & vbCrLf & Waza08(18) & " 46"
            Case Waza08(17)
                TextBox10.Text = Waza08(0) & " 38" & vbCrLf & Waza08(6) & " 35" & vbCrLf & Waza08(16) & " 32" & vbCrLf & Waza08(18) & " 35"
                TextBox11.Text = Waza08(1) & " 28" & vbCrLf & Waza08(5) & " 41" & vbCrLf & Waza08(6) & " 49" & vbCrLf & Waza08(12) & " 47" & vbCrLf & Waza08(13) & " 59" & vbCrLf & Waza08(18) & " 46"
            Case Waza08(18)
                TextBox10.Text = Waza08(0) & " 50" & vbCrLf & Waza08(6) & " 46" & vbCrLf & Waza08(16) & " 46" & vbCrLf & Waza08(17) & " 46"
                TextBox11.Text = Waza08(5) & " 41" & vbCrLf & Waza08(13) & " 59" & vbCrLf & Waza08(17) & " 35"
            Case Waza08(19)
                TextBox10.Text = Waza08(0) & " 62" & vbCrLf & Waza08(3) & " 52" & vbCrLf & Waza08(6) & " 52"
                ' The last entry ends the Select; any addition to Waza08 needs its own Case here
                ' and matching lines in its partners' cases.
                TextBox11.Text = ""
        End Select
    End Sub
#End Region
End Class
