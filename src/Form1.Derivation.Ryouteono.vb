' Fills two text boxes from a fixed table keyed by the entry chosen in a combo box. The Waza09
' array holds nineteen label strings. Ryouteono compares ComboBox10's selection against those
' strings. For the matching entry it writes into TextBox10 and TextBox11 a newline-separated list
' of other labels, each followed by a space and a number. Labels are always read from the array by
' index, so the text that is matched and the text that is displayed come from the same elements.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index order matters here. Every Case below refers to entries by position, so inserting or
    ''' reordering strings changes which label each case matches and which labels it lists. Editing
    ''' a string's text keeps matching and display in step, because both read the same element.
    ''' </summary>
    Dim Waza09 As String() = {"両手斧技1", "両手斧技2", "両手斧技3", "両手斧技4", "両手斧技5", "両手斧技6", "両手斧技7", "両手斧技8", _
        "両手斧技9", "両手斧技10", "両手斧技11", "両手斧技12", "両手斧技13", "両手斧技14", "両手斧技15", "両手斧技16", "両手斧技17", "両手斧技18", _
        "両手斧技19"}

    ''' <summary>
    ''' Each matched selection overwrites both boxes in full, so no text from an earlier selection
    ''' lingers. If the selected item equals none of the nineteen strings, including when nothing is
    ''' selected, no Case runs and both boxes keep their old text.
    ''' </summary>
    Private Sub Ryouteono()
        ' SelectedItem is an Object compared against String cases. A match needs the item's value
        ' to equal the array element; holding the same position in the combo box's list is not
        ' enough.
        Select Case ComboBox10.SelectedItem
            Case Waza09(0)
                ' Index 0 has nothing for the first box, so it is blanked explicitly rather than
                ' left holding the previous selection's list.
                TextBox10.Text = ""
                ' Index 0's second list names all eighteen other entries. Each pair here
                ' reappears, mirrored, in that entry's first list. For example, index 1 with 21
                ' here matches index 0 with 21 in case Waza09(1).
                TextBox11.Text = Waza09(1) & " 21" & vbNewLine &
                                 Waza09(2) & " 15" & vbNewLine &
                                 Waza09(3) & " 37" & vbNewLine &
                                 Waza09(4) & " 35" & vbNewLine &
                                 Waza09(5) & " 33" & vbNewLine &
                                 Waza09(6) & " 50" & vbNewLine &
                                 Waza09(7) & " 63" & vbNewLine &
                                 Waza09(8) & " 31" & vbNewLine &
                                 Waza09(9) & " 30" & vbNewLine &
                                 Waza09(10) & " 45" & vbNewLine &
                                 Waza09(11) & " 66" & vbNewLine &
                                 Waza09(12) & " 27" & vbNewLine &
                                 Waza09(13) & " 33" & vbNewLine &
                                 Waza09(14) & " 49" & vbNewLine &
                                 Waza09(15) & " 51" & vbNewLine &
                                 Waza09(16) & " 52" & vbNewLine &
                                 Waza09(17) & " 64" & vbNewLine &
                                 Waza09(18) & " 62"
            Case Waza09(1)
                ' The two boxes mirror one another across cases. Index 8 with 19 in this first
                ' list matches index 1 with 19 in case Waza09(8)'s second list, so changing a
                ' number means changing it in both places.
                TextBox10.Text = Waza09(0) & " 21" & vbNewLine &
                                 Waza09(8) & " 19"
                TextBox11.Text = Waza09(5) & " 28" & vbNewLine &
                                 Waza09(8) & " 31" & vbNewLine &
                                 Waza09(10) & " 41" & vbNewLine &
                                 Waza09(15) & " 42"
            Case Waza09(2)
                TextBox10.Text = Waza09(0) & " 15" & vbNewLine &
                                 Waza09(12) & " 19"
                ' An entry may appear in both lists of the same case with different numbers. Index
                ' 12 appears here with 27 and in the first list above with 19.
                TextBox11.Text = Waza09(3) & " 33" & vbNewLine &
                                 Waza09(4) & " 29" & vbNewLine &
                                 Waza09(6) & " 46" & vbNewLine &
                                 Waza09(7) & " 58" & vbNewLine &
                                 Waza09(9) & " 30" & vbNewLine &
                                 Waza09(11) & " 60" & vbNewLine &
                                 Waza09(12) & " 27" & vbNewLine &
                                 Waza09(18) & " 56"
            Case Waza09(3)
                TextBox10.Text = Waza09(0) & " 37" & vbNewLine &
                                 Waza09(2) & " 33" & vbNewLine &
                                 Waza09(13) & " 33"
                TextBox11.Text = Waza09(7) & " 58" & vbNewLine &
                                 Waza09(14) & " 45"
            ' As in case Waza09(2), indices 12 and 18 appear in both boxes. Index 12 has 32 in the
            ' first list and 27 in the second; index 18 has 32 and 56.
            Case Waza09(4)
                TextBox10.Text = Waza09(0) & " 35" & vbNewLine &
                                 Waza09(2) & " 29" & vbNewLine &
                                 Waza09(12) & " 32" & vbNewLine &
                                 Waza09(18) & " 32"
                TextBox11.Text = Waza09(6) & " 46" & vbNewLine &
                                 Waza09(12) & " 27" & vbNewLine &
                                 Waza09(18) & " 56"
            Case Waza09(5)
                TextBox10.Text = Waza09(0) & " 33" & vbNewLine &
                                 Waza09(1) & " 28" & vbNewLine &
                                 Waza09(8) & " 29" & vbNewLine &
                                 Waza09(13) & " 25" & vbNewLine &
                                 Waza09(14) & " 38" & vbNewLine &
                                 Waza09(16) & " 25"
                ' Without a vbNewLine the box holds a single line. Index 15 with 46 mirrors index
                ' 5 with 46 in case Waza09(15)'s first list.
                TextBox11.Text = Waza09(15) & " 46"
            Case Waza09(6)
                TextBox10.Text = Waza09(0) & " 50" & vbNewLine &
                                 Waza09(2) & " 46" & vbNewLine &
                                 Waza09(4) & " 46" & vbNewLine &
                                 Waza09(7) & " 49" & vbNewLine &
                                 Waza09(8) & " 50" & vbNewLine &
                                 Waza09(12) & " 50" & vbNewLine &
                                 Waza09(18) & " 46"
                ' Cases 6, 10, 11 and 17 have empty second lists. Assigning an empty string clears
                ' whatever the previous selection left.
                TextBox11.Text = ""
            Case Waza09(7)
                TextBox10.Text = Waza09(0) & " 63" & vbNewLine &
                                 Waza09(2) & " 58" & vbNewLine &
                                 Waza09(3) & " 58" & vbNewLine &
                                 Waza09(13) & " 59" & vbNewLine &
                                 Waza09(14) & " 63" & vbNewLine &
                                 Waza09(15) & " 63" & vbNewLine &
                                 Waza09(16) & " 53"
                ' Index 6 with 49 pairs with index 7 with 49 in case Waza09(6)'s first list, and
                ' index 18 with 61 pairs with case Waza09(18)'s entry for index 7.
                TextBox11.Text = Waza09(6) & " 49" & vbNewLine &
                                 Waza09(13) & " 35" & vbNewLine &
                                 Waza09(14) & " 48" & vbNewLine &
                                 Waza09(16) & " 51" & vbNewLine &
                                 Waza09(18) & " 61"
            Case Waza09(8)
                TextBox10.Text = Waza09(0) & " 31" & vbNewLine &
                                 Waza09(1) & " 31" & vbNewLine &
                                 Waza09(13) & " 31" & vbNewLine &
                                 Waza09(16) & " 31"
                ' Index 1 with 19 here is the other half of the pair seen in case Waza09(1)'s
                ' first list.
                TextBox11.Text = Waza09(1) & " 19" & vbNewLine &
                                 Waza09(5) & " 29" & vbNewLine &
                                 Waza09(6) & " 50" & vbNewLine &
                                 Waza09(10) & " 41" & vbNewLine &
                                 Waza09(13) & " 33" & vbNewLine &
                                 Waza09(14) & " 45" & vbNewLine &
                                 Waza09(15) & " 50" & vbNewLine &
                                 Waza09(16) & " 52" & vbNewLine &
                                 Waza09(17) & " 59"
            Case Waza09(9)
                TextBox10.Text = Waza09(0) & " 30" & vbNewLine &
                                 Waza09(2) & " 30" & vbNewLine &
                                 Waza09(12) & " 30"
                ' One-line list. Index 11 with 54 mirrors index 9 with 54 in case Waza09(11)'s
                ' first list.
                TextBox11.Text = Waza09(11) & " 54"
            Case Waza09(10)
                TextBox10.Text = Waza09(0) & " 45" & vbNewLine &
                                 Waza09(1) & " 41" & vbNewLine &
                                 Waza09(8) & " 41" & vbNewLine &
                                 Waza09(13) & " 45" & vbNewLine &
                                 Waza09(16) & " 41"
                ' Empty second list, as described for case Waza09(6).
                TextBox11.Text = ""
            Case Waza09(11)
                TextBox10.Text = Waza09(0) & " 66" & vbNewLine &
                                 Waza09(2) & " 60" & vbNewLine &
                                 Waza09(9) & " 54" & vbNewLine &
                                 Waza09(12) & " 60"
                ' Empty second list. Index 11 appears only in other entries' second lists, such as
                ' index 9's with 54 and index 12's with 60.
                TextBox11.Text = ""
            Case Waza09(12)
                TextBox10.Text = Waza09(0) & " 27" & vbNewLine &
                                 Waza09(2) & " 27" & vbNewLine &
                                 Waza09(4) & " 27" & vbNewLine &
                                 Waza09(18) & " 27"
                ' Indices 2 and 4 recur from the first list with different numbers: 19 against 27,
                ' and 32 against 27.
                TextBox11.Text = Waza09(2) & " 19" & vbNewLine &
                                 Waza09(4) & " 32" & vbNewLine &
                                 Waza09(6) & " 50" & vbNewLine &
                                 Waza09(9) & " 30" & vbNewLine &
                                 Waza09(11) & " 60" & vbNewLine &
                                 Waza09(14) & " 41" & vbNewLine &
                                 Waza09(15) & " 46"
            Case Waza09(13)
                TextBox10.Text = Waza09(0) & " 33" & vbNewLine &
                                 Waza09(7) & " 35" & vbNewLine &
                                 Waza09(8) & " 33" & vbNewLine &
                                 Waza09(14) & " 33" & vbNewLine &
                                 Waza09(15) & " 33"
                ' Index 17 with 64 mirrors index 13 with 64 in case Waza09(17)'s first list. Index
                ' 10 with 45 mirrors case Waza09(10)'s first list.
                TextBox11.Text = Waza09(3) & " 33" & vbNewLine &
                                 Waza09(5) & " 25" & vbNewLine &
                                 Waza09(7) & " 59" & vbNewLine &
                                 Waza09(8) & " 31" & vbNewLine &
                                 Waza09(10) & " 45" & vbNewLine &
                                 Waza09(14) & " 49" & vbNewLine &
                                 Waza09(15) & " 46" & vbNewLine &
                                 Waza09(16) & " 42" & vbNewLine &
                                 Waza09(17) & " 64"
            Case Waza09(14)
                TextBox10.Text = Waza09(0) & " 49" & vbNewLine &
                                 Waza09(3) & " 45" & vbNewLine &
                                 Waza09(7) & " 48" & vbNewLine &
                                 Waza09(8) & " 45" & vbNewLine &
                                 Waza09(12) & " 41" & vbNewLine &
                                 Waza09(13) & " 49" & vbNewLine &
                                 Waza09(16) & " 40"
                ' Index 16 with 48 matches index 14 with 48 in case Waza09(16)'s first list.
                TextBox11.Text = Waza09(5) & " 38" & vbNewLine &
                                 Waza09(7) & " 63" & vbNewLine &
                                 Waza09(13) & " 33" & vbNewLine &
                                 Waza09(16) & " 48"
            Case Waza09(15)
                TextBox10.Text = Waza09(0) & " 51" & vbNewLine &
                                 Waza09(1) & " 42" & vbNewLine &
                                 Waza09(5) & " 46" & vbNewLine &
                                 Waza09(8) & " 50" & vbNewLine &
                                 Waza09(12) & " 46" & vbNewLine &
                                 Waza09(13) & " 46" & vbNewLine &
                                 Waza09(16) & " 42"
                ' Index 17 with 64 pairs with index 15 with 64 in case Waza09(17).
                TextBox11.Text = Waza09(7) & " 63" & vbNewLine &
                                 Waza09(13) & " 33" & vbNewLine &
                                 Waza09(16) & " 48" & vbNewLine &
                                 Waza09(17) & " 64"
            Case Waza09(16)
                TextBox10.Text = Waza09(0) & " 52" & vbNewLine &
                                 Waza09(7) & " 51" & vbNewLine &
                                 Waza09(8) & " 52" & vbNewLine &
                                 Waza09(13) & " 42" & vbNewLine &
                                 Waza09(14) & " 48" & vbNewLine &
                                 Waza09(15) & " 48"
                ' Index 10 with 41 mirrors index 16 with 41 in case Waza09(10)'s first list. Index
                ' 17 with 59 mirrors case Waza09(17).
                TextBox11.Text = Waza09(5) & " 25" & vbNewLine &
                                 Waza09(7) & " 53" & vbNewLine &
                                 Waza09(8) & " 31" & vbNewLine &
                                 Waza09(10) & " 41" & vbNewLine &
                                 Waza09(14) & " 40" & vbNewLine &
                                 Waza09(15) & " 42" & vbNewLine &
                                 Waza09(17) & " 59"
            Case Waza09(17)
                TextBox10.Text = Waza09(0) & " 64" & vbNewLine &
                                 Waza09(8) & " 59" & vbNewLine &
                                 Waza09(13) & " 64" & vbNewLine &
                                 Waza09(15) & " 64" & vbNewLine &
                                 Waza09(16) & " 59"
                ' Last of the four entries whose second list is empty.
                TextBox11.Text = ""
            Case Waza09(18)
                TextBox10.Text = Waza09(0) & " 62" & vbNewLine &
                                 Waza09(2) & " 56" & vbNewLine &
                                 Waza09(4) & " 56" & vbNewLine &
                                 Waza09(7) & " 61"
                ' Each pair here mirrors a first list elsewhere: index 4 lists 18 with 32, index 6
                ' lists 18 with 46, and index 12 lists 18 with 27.
                TextBox11.Text = Waza09(4) & " 32" & vbNewLine &
                                 Waza09(6) & " 46" & vbNewLine &
                                 Waza09(12) & " 27"
        End Select
    End Sub

End Class
