' Fills two text boxes with fixed lists chosen by whatever ComboBox10 currently shows, using one
' of two 20-entry string tables. Chouken looks the selection up in Waza02 and Oogataken looks it
' up in Waza03. Each output line is another entry's text, a space and a hard-coded number, and the
' lines are joined with vbCrLf. Both methods read the same combo box and overwrite the same two
' boxes, TextBox10 and TextBox11, so only the result of the most recent call stays on screen. In
' both tables, position 0 is a hub that every other entry refers back to.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chouken uses these 20 texts both as case labels and as output lines, reading the elements at
    ''' run time. Editing a string here changes which combo item selects a case and what every line
    ''' that uses it shows. A combo item must equal one of these strings exactly for any branch to
    ''' run. If two entries were equal, the later case could never be reached, because Select Case
    ''' stops at the first match.
    ''' </summary>
    Dim Waza02 As String() = {"長剣技1", "長剣技2", "長剣技3", "長剣技4", "長剣技5", "長剣技6", "長剣技7", "長剣技8", "長剣技9", _
        "長剣技10", "長剣技11", "長剣技12", "長剣技13", "長剣技14", "長剣技15", "長剣技16", "長剣技17", "長剣技18", "長剣技19", "長剣技20"}

    ''' <summary>
    ''' Oogataken uses this table in the same way that Chouken uses Waza02. Every Case and every
    ''' output line refers to an entry by its position from 0 to 19, so reordering the entries
    ''' silently changes every list that names them.
    ''' </summary>
    Dim Waza03 As String() = {"大型剣技1", "大型剣技2", "大型剣技3", "大型剣技4", "大型剣技5", "大型剣技6", "大型剣技7", "大型剣技8", _
        "大型剣技9", "大型剣技10", "大型剣技11", "大型剣技12", "大型剣技13", "大型剣技14", "大型剣技15", "大型剣技16", "大型剣技17", "大型剣技18", _
        "大型剣技19", "大型剣技20"}

    ''' <summary>
    ''' Runs the one branch whose Waza02 entry equals the selection and writes two fixed lists.
    ''' Every case from position 1 to 19 starts its TextBox10 list with position 0, using the same
    ''' number that position 0's own TextBox11 list gives it. For example, position 9 shows position
    ''' 0 with 59, and position 0 lists position 9 with 59. Any number changed here has to be
    ''' changed in the matching line of the other case too, or the two views will disagree.
    ''' </summary>
    Private Sub Chouken()
        ' SelectedItem is typed as Object, so each comparison with a String case is resolved at
        ' run time. When the selection is not one of the Waza02 strings, for instance a Waza03
        ' text, no branch runs and both boxes keep their earlier contents.
        Select Case ComboBox10.SelectedItem
            Case Waza02(0)
                ' TextBox10 has to be blanked explicitly for position 0, which has no entries of
                ' its own there. Otherwise the list from the previous selection would stay
                ' visible.
                TextBox10.Text = ""
                ' Lists positions 1 to 19 in order, so this block holds the position-0 number for
                ' every other entry. Each of those cases repeats its number on its first TextBox10
                ' line.
                TextBox11.Text = Waza02(1) & " 24" & vbCrLf _
                               & Waza02(2) & " 28" & vbCrLf _
                               & Waza02(3) & " 16" & vbCrLf _
                               & Waza02(4) & " 23" & vbCrLf _
                               & Waza02(5) & " 35" & vbCrLf _
                               & Waza02(6) & " 69" & vbCrLf _
                               & Waza02(7) & " 21" & vbCrLf _
                               & Waza02(8) & " 37" & vbCrLf _
                               & Waza02(9) & " 59" & vbCrLf _
                               & Waza02(10) & " 48" & vbCrLf _
                               & Waza02(11) & " 48" & vbCrLf _
                               & Waza02(12) & " 72" & vbCrLf _
                               & Waza02(13) & " 57" & vbCrLf _
                               & Waza02(14) & " 23" & vbCrLf _
                               & Waza02(15) & " 31" & vbCrLf _
                               & Waza02(16) & " 27" & vbCrLf _
                               & Waza02(17) & " 37" & vbCrLf _
                               & Waza02(18) & " 49" & vbCrLf _
                               & Waza02(19) & " 51"
            ' Example: selecting Waza02(1) gives TextBox10 one line, the name at position 0
            ' followed by 24. TextBox11 gets seven lines, the first being the name at position 4
            ' followed by 23.
            Case Waza02(1)
                TextBox10.Text = Waza02(0) & " 24"
                TextBox11.Text = Waza02(4) & " 23" & vbCrLf _
                               & Waza02(9) & " 51" & vbCrLf _
                               & Waza02(10) & " 47" & vbCrLf _
                               & Waza02(13) & " 52" & vbCrLf _
                               & Waza02(14) & " 23" & vbCrLf _
                               & Waza02(15) & " 30" & vbCrLf _
                               & Waza02(18) & " 49"
            ' Mirrored pairs also occur away from position 0. Here position 7 is listed with 26,
            ' and position 7's case lists position 2 with 26 in TextBox11. Position 8 appears in
            ' both of this case's boxes, with 28 above and 34 below. Those two numbers match the
            ' lines for position 2 in position 8's TextBox11 and TextBox10.
            Case Waza02(2)
                TextBox10.Text = Waza02(0) & " 28" & vbCrLf _
                               & Waza02(7) & " 26" & vbCrLf _
                               & Waza02(8) & " 28" & vbCrLf _
                               & Waza02(14) & " 28"
                TextBox11.Text = Waza02(5) & " 29" & vbCrLf _
                               & Waza02(8) & " 34" & vbCrLf _
                               & Waza02(15) & " 28" & vbCrLf _
                               & Waza02(16) & " 25"
            Case Waza02(3)
                TextBox10.Text = Waza02(0) & " 16"
                TextBox11.Text = Waza02(4) & " 23" & vbCrLf _
                               & Waza02(17) & " 31"
            ' Positions 4 and 16 each list the other in both boxes, with the numbers crossed over.
            ' Here position 16 is shown with 23 in TextBox10 and 25 in TextBox11. Position 16's
            ' case shows position 4 with 25 in TextBox10 and 23 in TextBox11.
            Case Waza02(4)
                TextBox10.Text = Waza02(0) & " 23" & vbCrLf _
                               & Waza02(1) & " 23" & vbCrLf _
                               & Waza02(3) & " 23" & vbCrLf _
                               & Waza02(14) & " 23" & vbCrLf _
                               & Waza02(15) & " 23" & vbCrLf _
                               & Waza02(16) & " 23" & vbCrLf _
                               & Waza02(17) & " 23"
                TextBox11.Text = Waza02(16) & " 25" & vbCrLf _
                               & Waza02(17) & " 34" & vbCrLf _
                               & Waza02(19) & " 46"
            Case Waza02(5)
                TextBox10.Text = Waza02(0) & " 35" & vbCrLf _
                               & Waza02(2) & " 29" & vbCrLf _
                               & Waza02(14) & " 32" & vbCrLf _
                               & Waza02(15) & " 32" & vbCrLf _
                               & Waza02(17) & " 32"
                TextBox11.Text = Waza02(6) & " 62" & vbCrLf _
                               & Waza02(9) & " 43"
            Case Waza02(6)
                TextBox10.Text = Waza02(0) & " 69" & vbCrLf _
                               & Waza02(5) & " 62" & vbCrLf _
                               & Waza02(8) & " 62" & vbCrLf _
                               & Waza02(14) & " 68" & vbCrLf _
                               & Waza02(15) & " 61"
                ' An empty string is written here instead of leaving the box alone, so that a list
                ' left over from an earlier selection is not shown beside this one. Every other
                ' case that blanks TextBox11 does so for the same reason.
                TextBox11.Text = ""
            Case Waza02(7)
                TextBox10.Text = Waza02(0) & " 21" & vbCrLf _
                               & Waza02(16) & " 21"
                TextBox11.Text = Waza02(2) & " 26" & vbCrLf _
                               & Waza02(8) & " 34" & vbCrLf _
                               & Waza02(11) & " 48" & vbCrLf _
                               & Waza02(16) & " 25" & vbCrLf _
                               & Waza02(19) & " 46"
            Case Waza02(8)
                TextBox10.Text = Waza02(0) & " 37" & vbCrLf _
                               & Waza02(2) & " 34" & vbCrLf _
                               & Waza02(7) & " 34" & vbCrLf _
                               & Waza02(10) & " 34" & vbCrLf _
                               & Waza02(14) & " 34"
                TextBox11.Text = Waza02(2) & " 28" & vbCrLf _
                               & Waza02(6) & " 62" & vbCrLf _
                               & Waza02(10) & " 47" & vbCrLf _
                               & Waza02(15) & " 28"
            Case Waza02(9)
                TextBox10.Text = Waza02(0) & " 59" & vbCrLf _
                               & Waza02(1) & " 51" & vbCrLf _
                               & Waza02(5) & " 43" & vbCrLf _
                               & Waza02(14) & " 47"
                TextBox11.Text = ""
            Case Waza02(10)
                TextBox10.Text = Waza02(0) & " 48" & vbCrLf _
                               & Waza02(1) & " 47" & vbCrLf _
                               & Waza02(8) & " 47" & vbCrLf _
                               & Waza02(14) & " 39"
                TextBox11.Text = Waza02(8) & " 34"
            Case Waza02(11)
                TextBox10.Text = Waza02(0) & " 48" & vbCrLf _
                               & Waza02(7) & " 48"
                TextBox11.Text = ""
            Case Waza02(12)
                TextBox10.Text = Waza02(0) & " 72" & vbCrLf _
                               & Waza02(13) & " 59"
                TextBox11.Text = ""
            ' Positions 12 and 13 point at each other with the same number, 59. Position 13 lists
            ' position 12 in TextBox11, and position 12 lists position 13 in TextBox10.
            Case Waza02(13)
                TextBox10.Text = Waza02(0) & " 57" & vbCrLf _
                               & Waza02(1) & " 52"
                TextBox11.Text = Waza02(12) & " 59"
            Case Waza02(14)
                TextBox10.Text = Waza02(0) & " 23" & vbCrLf _
                               & Waza02(1) & " 23"
                TextBox11.Text = Waza02(2) & " 28" & vbCrLf _
                               & Waza02(4) & " 23" & vbCrLf _
                               & Waza02(5) & " 32" & vbCrLf _
                               & Waza02(6) & " 68" & vbCrLf _
                               & Waza02(8) & " 34" & vbCrLf _
                               & Waza02(9) & " 47" & vbCrLf _
                               & Waza02(10) & " 39" & vbCrLf _
                               & Waza02(15) & " 26" & vbCrLf _
                               & Waza02(17) & " 34"
            Case Waza02(15)
                TextBox10.Text = Waza02(0) & " 31" & vbCrLf _
                               & Waza02(1) & " 30" & vbCrLf _
                               & Waza02(2) & " 28" & vbCrLf _
                               & Waza02(8) & " 28" & vbCrLf _
                               & Waza02(14) & " 26" & vbCrLf _
                               & Waza02(17) & " 30"
                ' Each entry listed here shows position 15 again in its own TextBox10, with the
                ' same number. For example, position 6 shows 61, position 5 shows 32 and position
                ' 4 shows 23.
                TextBox11.Text = Waza02(4) & " 23" & vbCrLf _
                               & Waza02(5) & " 32" & vbCrLf _
                               & Waza02(6) & " 61"
            Case Waza02(16)
                TextBox10.Text = Waza02(0) & " 27" & vbCrLf _
                               & Waza02(2) & " 25" & vbCrLf _
                               & Waza02(4) & " 25" & vbCrLf _
                               & Waza02(7) & " 25"
                TextBox11.Text = Waza02(4) & " 23" & vbCrLf _
                               & Waza02(7) & " 21" & vbCrLf _
                               & Waza02(17) & " 34" & vbCrLf _
                               & Waza02(19) & " 46"
            Case Waza02(17)
                TextBox10.Text = Waza02(0) & " 37" & vbCrLf _
                               & Waza02(3) & " 31" & vbCrLf _
                               & Waza02(4) & " 34" & vbCrLf _
                               & Waza02(14) & " 34" & vbCrLf _
                               & Waza02(16) & " 34"
                TextBox11.Text = Waza02(4) & " 23" & vbCrLf _
                               & Waza02(5) & " 32" & vbCrLf _
                               & Waza02(15) & " 30"
            Case Waza02(18)
                TextBox10.Text = Waza02(0) & " 49" & vbCrLf _
                               & Waza02(1) & " 49"
                TextBox11.Text = ""
            ' All three of this case's TextBox10 lines after position 0 carry 46. Positions 4, 7
            ' and 16 each list position 19 with 46 in their own TextBox11. This entry never
            ' appears in anyone's TextBox10, so its TextBox11 is empty.
            Case Waza02(19)
                TextBox10.Text = Waza02(0) & " 51" & vbCrLf _
                               & Waza02(4) & " 46" & vbCrLf _
                               & Waza02(7) & " 46" & vbCrLf _
                               & Waza02(16) & " 46"
                TextBox11.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Applies the same scheme as Chouken to the Waza03 table and writes to the same two boxes.
    ''' Position 0's case clears TextBox10 and lists all 19 other entries in TextBox11. Every other
    ''' case starts TextBox10 with position 0 and that entry's number from the hub list, for example
    ''' 64 for position 7 and 18 for position 8.
    ''' </summary>
    Private Sub Oogataken()
        ' If the combo holds a Waza02 text when this runs, nothing matches and the boxes keep
        ' their previous lists.
        Select Case ComboBox10.SelectedItem
            Case Waza03(0)
                TextBox10.Text = ""
                ' Each number here must match the first TextBox10 line in the case for the listed
                ' position. For example, position 19 is listed with 62, and position 19's case
                ' opens TextBox10 with position 0 and 62.
                TextBox11.Text = Waza03(1) & " 28" & vbCrLf _
                               & Waza03(2) & " 21" & vbCrLf _
                               & Waza03(3) & " 35" & vbCrLf _
                               & Waza03(4) & " 47" & vbCrLf _
                               & Waza03(5) & " 41" & vbCrLf _
                               & Waza03(6) & " 44" & vbCrLf _
                               & Waza03(7) & " 64" & vbCrLf _
                               & Waza03(8) & " 18" & vbCrLf _
                               & Waza03(9) & " 28" & vbCrLf _
                               & Waza03(10) & " 37" & vbCrLf _
                               & Waza03(11) & " 59" & vbCrLf _
                               & Waza03(12) & " 72" & vbCrLf _
                               & Waza03(13) & " 59" & vbCrLf _
                               & Waza03(14) & " 27" & vbCrLf _
                               & Waza03(15) & " 30" & vbCrLf _
                               & Waza03(16) & " 38" & vbCrLf _
                               & Waza03(17) & " 49" & vbCrLf _
                               & Waza03(18) & " 51" & vbCrLf _
                               & Waza03(19) & " 62"
            ' Position 1's TextBox11 lines are mirrored in its neighbours' cases. Position 10's
            ' case shows position 1 with 34 in TextBox10, and position 14's case shows position 1
            ' with 25 in TextBox10.
            Case Waza03(1)
                TextBox10.Text = Waza03(0) & " 28" & vbCrLf _
                               & Waza03(2) & " 28" & vbCrLf _
                               & Waza03(3) & " 28" & vbCrLf _
                               & Waza03(10) & " 28" & vbCrLf _
                               & Waza03(15) & " 28" & vbCrLf _
                               & Waza03(16) & " 28"
                TextBox11.Text = Waza03(10) & " 34" & vbCrLf _
                               & Waza03(14) & " 25"
            Case Waza03(2)
                TextBox10.Text = Waza03(0) & " 21" & vbCrLf _
                               & Waza03(4) & " 19" & vbCrLf _
                               & Waza03(15) & " 19"
                ' Position 12 is listed here with 71 and position 11 with 17. Cases 12 and 11 each
                ' show position 2 in TextBox10 with those same numbers.
                TextBox11.Text = Waza03(1) & " 28" & vbCrLf _
                               & Waza03(3) & " 29" & vbCrLf _
                               & Waza03(7) & " 58" & vbCrLf _
                               & Waza03(8) & " 18" & vbCrLf _
                               & Waza03(11) & " 17" & vbCrLf _
                               & Waza03(12) & " 71" & vbCrLf _
                               & Waza03(15) & " 27" & vbCrLf _
                               & Waza03(16) & " 35" & vbCrLf _
                               & Waza03(19) & " 56"
            Case Waza03(3)
                TextBox10.Text = Waza03(0) & " 35" & vbCrLf _
                               & Waza03(2) & " 29" & vbCrLf _
                               & Waza03(10) & " 29" & vbCrLf _
                               & Waza03(15) & " 32" & vbCrLf _
                               & Waza03(19) & " 32"
                TextBox11.Text = Waza03(1) & " 28" & vbCrLf _
                               & Waza03(10) & " 34" & vbCrLf _
                               & Waza03(15) & " 27" & vbCrLf _
                               & Waza03(16) & " 35" & vbCrLf _
                               & Waza03(19) & " 56"
            Case Waza03(4)
                TextBox10.Text = Waza03(0) & " 47" & vbCrLf _
                               & Waza03(15) & " 46"
                TextBox11.Text = Waza03(2) & " 19" & vbCrLf _
                               & Waza03(8) & " 18" & vbCrLf _
                               & Waza03(14) & " 25" & vbCrLf _
                               & Waza03(15) & " 27" & vbCrLf _
                               & Waza03(19) & " 56"
            Case Waza03(5)
                TextBox10.Text = Waza03(0) & " 41" & vbCrLf _
                               & Waza03(14) & " 41" & vbCrLf _
                               & Waza03(16) & " 41" & vbCrLf _
                               & Waza03(18) & " 41"
                TextBox11.Text = Waza03(13) & " 49"
            Case Waza03(6)
                ' Position 6 is linked only to position 0, so TextBox11 is blanked to stop a
                ' previous list from remaining on screen.
                TextBox10.Text = Waza03(0) & " 44"
                TextBox11.Text = ""
            Case Waza03(7)
                TextBox10.Text = Waza03(0) & " 64" & vbCrLf _
                               & Waza03(2) & " 58" & vbCrLf _
                               & Waza03(14) & " 63" & vbCrLf _
                               & Waza03(16) & " 63" & vbCrLf _
                               & Waza03(17) & " 63" & vbCrLf _
                               & Waza03(18) & " 63"
                TextBox11.Text = Waza03(17) & " 48" & vbCrLf _
                               & Waza03(19) & " 61"
            Case Waza03(8)
                TextBox10.Text = Waza03(0) & " 18" & vbCrLf _
                               & Waza03(2) & " 18" & vbCrLf _
                               & Waza03(4) & " 18"
                ' Positions 8, 9 and 13 form a chain across the two boxes. Position 8 lists
                ' position 9 with 25, and position 9 shows position 8 with 25 in TextBox10.
                ' Position 9 then lists position 13 with 54, which position 13's case repeats in
                ' TextBox10.
                TextBox11.Text = Waza03(9) & " 25"
            Case Waza03(9)
                TextBox10.Text = Waza03(0) & " 28" & vbCrLf _
                               & Waza03(8) & " 25"
                TextBox11.Text = Waza03(13) & " 54"
            Case Waza03(10)
                TextBox10.Text = Waza03(0) & " 37" & vbCrLf _
                               & Waza03(1) & " 34" & vbCrLf _
                               & Waza03(3) & " 34" & vbCrLf _
                               & Waza03(15) & " 34"
                TextBox11.Text = Waza03(1) & " 28" & vbCrLf _
                               & Waza03(3) & " 29" & vbCrLf _
                               & Waza03(13) & " 59" & vbCrLf _
                               & Waza03(15) & " 27" & vbCrLf _
                               & Waza03(19) & " 56"
            Case Waza03(11)
                TextBox10.Text = Waza03(0) & " 59" & vbCrLf _
                               & Waza03(2) & " 17" & vbCrLf _
                               & Waza03(15) & " 47"
                TextBox11.Text = ""
            Case Waza03(12)
                TextBox10.Text = Waza03(0) & " 72" & vbCrLf _
                               & Waza03(2) & " 71" & vbCrLf _
                               & Waza03(15) & " 71"
                TextBox11.Text = ""
            Case Waza03(13)
                TextBox10.Text = Waza03(0) & " 59" & vbCrLf _
                               & Waza03(5) & " 49" & vbCrLf _
                               & Waza03(9) & " 54" & vbCrLf _
                               & Waza03(10) & " 59" & vbCrLf _
                               & Waza03(14) & " 59" & vbCrLf _
                               & Waza03(16) & " 59" & vbCrLf _
                               & Waza03(18) & " 59"
                ' Position 13 has seven TextBox10 lines but appears only in other cases' TextBox11
                ' lists, so its own TextBox11 is cleared.
                TextBox11.Text = ""
            Case Waza03(14)
                TextBox10.Text = Waza03(0) & " 27" & vbCrLf _
                               & Waza03(1) & " 25" & vbCrLf _
                               & Waza03(4) & " 25"
                TextBox11.Text = Waza03(5) & " 41" & vbCrLf _
                               & Waza03(7) & " 63" & vbCrLf _
                               & Waza03(13) & " 59" & vbCrLf _
                               & Waza03(16) & " 32" & vbCrLf _
                               & Waza03(17) & " 50" & vbCrLf _
                               & Waza03(18) & " 46"
            Case Waza03(15)
                TextBox10.Text = Waza03(0) & " 30" & vbCrLf _
                               & Waza03(2) & " 27" & vbCrLf _
                               & Waza03(3) & " 27" & vbCrLf _
                               & Waza03(4) & " 27" & vbCrLf _
                               & Waza03(10) & " 27" & vbCrLf _
                               & Waza03(16) & " 27" & vbCrLf _
                               & Waza03(19) & " 27"
                ' This is the longest TextBox11 list in either method, at ten lines. Each entry in
                ' it shows position 15 again in its own TextBox10 with the same number. For
                ' example, position 4 shows 46 and position 17 shows 41.
                TextBox11.Text = Waza03(1) & " 28" & vbCrLf _
                               & Waza03(2) & " 19" & vbCrLf _
                               & Waza03(3) & " 32" & vbCrLf _
                               & Waza03(4) & " 46" & vbCrLf _
                               & Waza03(10) & " 34" & vbCrLf _
                               & Waza03(11) & " 47" & vbCrLf _
                               & Waza03(12) & " 71" & vbCrLf _
                               & Waza03(16) & " 35" & vbCrLf _
                               & Waza03(17) & " 41" & vbCrLf _
                               & Waza03(18) & " 46"
            Case Waza03(16)
                TextBox10.Text = Waza03(0) & " 38" & vbCrLf _
                               & Waza03(2) & " 35" & vbCrLf _
                               & Waza03(3) & " 35" & vbCrLf _
                               & Waza03(14) & " 32" & vbCrLf _
                               & Waza03(15) & " 35" & vbCrLf _
                               & Waza03(18) & " 35" & vbCrLf _
                               & Waza03(19) & " 35"
                TextBox11.Text = Waza03(1) & " 28" & vbCrLf _
                               & Waza03(5) & " 41" & vbCrLf _
                               & Waza03(7) & " 63" & vbCrLf _
                               & Waza03(13) & " 59" & vbCrLf _
                               & Waza03(15) & " 27" & vbCrLf _
                               & Waza03(17) & " 45" & vbCrLf _
                               & Waza03(18) & " 46"
            Case Waza03(17)
                TextBox10.Text = Waza03(0) & " 49" & vbCrLf _
                               & Waza03(7) & " 48" & vbCrLf _
                               & Waza03(14) & " 50" & vbCrLf _
                               & Waza03(15) & " 41" & vbCrLf _
                               & Waza03(16) & " 45"
                TextBox11.Text = Waza03(7) & " 63"
            Case Waza03(18)
                TextBox10.Text = Waza03(0) & " 51" & vbCrLf _
                               & Waza03(14) & " 46" & vbCrLf _
                               & Waza03(15) & " 46" & vbCrLf _
                               & Waza03(16) & " 46"
                TextBox11.Text = Waza03(5) & " 41" & vbCrLf _
                               & Waza03(7) & " 63" & vbCrLf _
                               & Waza03(13) & " 59" & vbCrLf _
                               & Waza03(16) & " 35"
            Case Waza03(19)
                TextBox10.Text = Waza03(0) & " 62" & vbCrLf _
                               & Waza03(2) & " 56" & vbCrLf _
                               & Waza03(3) & " 56" & vbCrLf _
                               & Waza03(4) & " 56" & vbCrLf _
                               & Waza03(7) & " 61" & vbCrLf _
                               & Waza03(10) & " 56"
                ' This is the last branch, and there is no Case Else, so any other text falls
                ' through with no change. Each line here is mirrored in TextBox10 of the listed
                ' position: position 3 shows 32, position 15 shows 27 and position 16 shows 35.
                TextBox11.Text = Waza03(3) & " 32" & vbCrLf _
                               & Waza03(15) & " 27" & vbCrLf _
                               & Waza03(16) & " 35"
        End Select
    End Sub
End Class
