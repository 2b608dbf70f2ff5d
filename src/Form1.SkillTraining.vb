Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Raises every skill tied to the selected class to NumericUpDown8's value. Each line only
    ''' raises, so a skill already above that value keeps its level, and picking a lower value or
    ''' another class never lowers anything. Classes share skills (index 5 appears in four cases),
    ''' so the highest value chosen for any of them wins.
    ''' </summary>
    Private Sub Button28_Click(sender As System.Object, e As System.EventArgs) Handles Button28.Click
        ' SelectedItem is checked against the class names in case order, so only the first
        ' matching case runs. With no selection no case matches and only JuwelKeisan runs.
        Select Case ComboBox12.SelectedItem
            Case CharaClass(1)
                If LearnSkill(0) < NumericUpDown8.Value Then LearnSkill(0) = NumericUpDown8.Value
                ' Index 5 is also raised by classes 2, 6, 8 and 21. Choosing class 1 at level 2
                ' and then class 8 at level 4 leaves it at 4. Doing it the other way round also
                ' leaves it at 4, because the second raise is skipped.
                If LearnSkill(5) < NumericUpDown8.Value Then LearnSkill(5) = NumericUpDown8.Value
                If LearnSkill(17) < NumericUpDown8.Value Then LearnSkill(17) = NumericUpDown8.Value
            Case CharaClass(2)
                If LearnSkill(1) < NumericUpDown8.Value Then LearnSkill(1) = NumericUpDown8.Value
                If LearnSkill(4) < NumericUpDown8.Value Then LearnSkill(4) = NumericUpDown8.Value
                If LearnSkill(5) < NumericUpDown8.Value Then LearnSkill(5) = NumericUpDown8.Value
                If LearnSkill(18) < NumericUpDown8.Value Then LearnSkill(18) = NumericUpDown8.Value
                If LearnSkill(29) < NumericUpDown8.Value Then LearnSkill(29) = NumericUpDown8.Value
            Case CharaClass(3)
                If LearnSkill(0) < NumericUpDown8.Value Then LearnSkill(0) = NumericUpDown8.Value
                If LearnSkill(3) < NumericUpDown8.Value Then LearnSkill(3) = NumericUpDown8.Value
                If LearnSkill(9) < NumericUpDown8.Value Then LearnSkill(9) = NumericUpDown8.Value
                If LearnSkill(15) < NumericUpDown8.Value Then LearnSkill(15) = NumericUpDown8.Value
                If LearnSkill(22) < NumericUpDown8.Value Then LearnSkill(22) = NumericUpDown8.Value
            ' Index 31 is raised only by classes 4, 26 and 28, and it is the highest index this
            ' method touches. LearnSkill therefore needs at least 32 elements. Every index from 0
            ' to 31 is raised by at least one class.
            Case CharaClass(4)
                If LearnSkill(17) < NumericUpDown8.Value Then LearnSkill(17) = NumericUpDown8.Value
                If LearnSkill(18) < NumericUpDown8.Value Then LearnSkill(18) = NumericUpDown8.Value
                If LearnSkill(20) < NumericUpDown8.Value Then LearnSkill(20) = NumericUpDown8.Value
                If LearnSkill(22) < NumericUpDown8.Value Then LearnSkill(22) = NumericUpDown8.Value
                If LearnSkill(31) < NumericUpDown8.Value Then LearnSkill(31) = NumericUpDown8.Value
            Case CharaClass(5)
                If LearnSkill(13) < NumericUpDown8.Value Then LearnSkill(13) = NumericUpDown8.Value
                If LearnSkill(19) < NumericUpDown8.Value Then LearnSkill(19) = NumericUpDown8.Value
                If LearnSkill(26) < NumericUpDown8.Value Then LearnSkill(26) = NumericUpDown8.Value
            ' Class 6 raises 13, 19 and 26 just as class 5 does, plus 4 and 5. Picking class 6 at
            ' a given value therefore covers all of class 5's skills as well.
            Case CharaClass(6)
                If LearnSkill(4) < NumericUpDown8.Value Then LearnSkill(4) = NumericUpDown8.Value
                If LearnSkill(5) < NumericUpDown8.Value Then LearnSkill(5) = NumericUpDown8.Value
                If LearnSkill(13) < NumericUpDown8.Value Then LearnSkill(13) = NumericUpDown8.Value
                If LearnSkill(19) < NumericUpDown8.Value Then LearnSkill(19) = NumericUpDown8.Value
                If LearnSkill(26) < NumericUpDown8.Value Then LearnSkill(26) = NumericUpDown8.Value
            Case CharaClass(7)
                If LearnSkill(19) < NumericUpDown8.Value Then LearnSkill(19) = NumericUpDown8.Value
                If LearnSkill(27) < NumericUpDown8.Value Then LearnSkill(27) = NumericUpDown8.Value
                If LearnSkill(29) < NumericUpDown8.Value Then LearnSkill(29) = NumericUpDown8.Value
            Case CharaClass(8)
                If LearnSkill(5) < NumericUpDown8.Value Then LearnSkill(5) = NumericUpDown8.Value
                If LearnSkill(7) < NumericUpDown8.Value Then LearnSkill(7) = NumericUpDown8.Value
                If LearnSkill(29) < NumericUpDown8.Value Then LearnSkill(29) = NumericUpDown8.Value
            Case CharaClass(9)
                If LearnSkill(2) < NumericUpDown8.Value Then LearnSkill(2) = NumericUpDown8.Value
                If LearnSkill(3) < NumericUpDown8.Value Then LearnSkill(3) = NumericUpDown8.Value
                If LearnSkill(7) < NumericUpDown8.Value Then LearnSkill(7) = NumericUpDown8.Value
                If LearnSkill(11) < NumericUpDown8.Value Then LearnSkill(11) = NumericUpDown8.Value
                If LearnSkill(15) < NumericUpDown8.Value Then LearnSkill(15) = NumericUpDown8.Value
            ' The skill indices are written inline in each case, not looked up from a shared
            ' table. Changing what one class raises means editing only that class's lines, and
            ' other classes that list the same index are unaffected.
            Case CharaClass(10)
                If LearnSkill(10) < NumericUpDown8.Value Then LearnSkill(10) = NumericUpDown8.Value
                If LearnSkill(16) < NumericUpDown8.Value Then LearnSkill(16) = NumericUpDown8.Value
                If LearnSkill(18) < NumericUpDown8.Value Then LearnSkill(18) = NumericUpDown8.Value
                If LearnSkill(21) < NumericUpDown8.Value Then LearnSkill(21) = NumericUpDown8.Value
                If LearnSkill(22) < NumericUpDown8.Value Then LearnSkill(22) = NumericUpDown8.Value
            Case CharaClass(11)
                If LearnSkill(2) < NumericUpDown8.Value Then LearnSkill(2) = NumericUpDown8.Value
                If LearnSkill(6) < NumericUpDown8.Value Then LearnSkill(6) = NumericUpDown8.Value
                If LearnSkill(12) < NumericUpDown8.Value Then LearnSkill(12) = NumericUpDown8.Value
                If LearnSkill(15) < NumericUpDown8.Value Then LearnSkill(15) = NumericUpDown8.Value
                If LearnSkill(24) < NumericUpDown8.Value Then LearnSkill(24) = NumericUpDown8.Value
            Case CharaClass(12)
                If LearnSkill(1) < NumericUpDown8.Value Then LearnSkill(1) = NumericUpDown8.Value
                If LearnSkill(11) < NumericUpDown8.Value Then LearnSkill(11) = NumericUpDown8.Value
                If LearnSkill(13) < NumericUpDown8.Value Then LearnSkill(13) = NumericUpDown8.Value
                If LearnSkill(24) < NumericUpDown8.Value Then LearnSkill(24) = NumericUpDown8.Value
                If LearnSkill(26) < NumericUpDown8.Value Then LearnSkill(26) = NumericUpDown8.Value
            Case CharaClass(13)
                If LearnSkill(6) < NumericUpDown8.Value Then LearnSkill(6) = NumericUpDown8.Value
                If LearnSkill(10) < NumericUpDown8.Value Then LearnSkill(10) = NumericUpDown8.Value
                If LearnSkill(17) < NumericUpDown8.Value Then LearnSkill(17) = NumericUpDown8.Value
                If LearnSkill(21) < NumericUpDown8.Value Then LearnSkill(21) = NumericUpDown8.Value
                If LearnSkill(24) < NumericUpDown8.Value Then LearnSkill(24) = NumericUpDown8.Value
            Case CharaClass(14)
                If LearnSkill(0) < NumericUpDown8.Value Then LearnSkill(0) = NumericUpDown8.Value
                If LearnSkill(2) < NumericUpDown8.Value Then LearnSkill(2) = NumericUpDown8.Value
                If LearnSkill(15) < NumericUpDown8.Value Then LearnSkill(15) = NumericUpDown8.Value
            Case CharaClass(15)
                If LearnSkill(9) < NumericUpDown8.Value Then LearnSkill(9) = NumericUpDown8.Value
                If LearnSkill(12) < NumericUpDown8.Value Then LearnSkill(12) = NumericUpDown8.Value
                If LearnSkill(14) < NumericUpDown8.Value Then LearnSkill(14) = NumericUpDown8.Value
            Case CharaClass(16)
                If LearnSkill(0) < NumericUpDown8.Value Then LearnSkill(0) = NumericUpDown8.Value
                If LearnSkill(26) < NumericUpDown8.Value Then LearnSkill(26) = NumericUpDown8.Value
                If LearnSkill(28) < NumericUpDown8.Value Then LearnSkill(28) = NumericUpDown8.Value
            Case CharaClass(17)
                If LearnSkill(4) < NumericUpDown8.Value Then LearnSkill(4) = NumericUpDown8.Value
                If LearnSkill(8) < NumericUpDown8.Value Then LearnSkill(8) = NumericUpDown8.Value
                If LearnSkill(14) < NumericUpDown8.Value Then LearnSkill(14) = NumericUpDown8.Value
                If LearnSkill(20) < NumericUpDown8.Value Then LearnSkill(20) = NumericUpDown8.Value
                If LearnSkill(26) < NumericUpDown8.Value Then LearnSkill(26) = NumericUpDown8.Value
            Case CharaClass(18)
                If LearnSkill(12) < NumericUpDown8.Value Then LearnSkill(12) = NumericUpDown8.Value
                If LearnSkill(13) < NumericUpDown8.Value Then LearnSkill(13) = NumericUpDown8.Value
                If LearnSkill(17) < NumericUpDown8.Value Then LearnSkill(17) = NumericUpDown8.Value
                If LearnSkill(21) < NumericUpDown8.Value Then LearnSkill(21) = NumericUpDown8.Value
                If LearnSkill(30) < NumericUpDown8.Value Then LearnSkill(30) = NumericUpDown8.Value
            ' Classes 19 and 29 raise six skills each, the most of any case. Every other class
            ' raises three or five.
            Case CharaClass(19)
                If LearnSkill(4) < NumericUpDown8.Value Then LearnSkill(4) = NumericUpDown8.Value
                If LearnSkill(8) < NumericUpDown8.Value Then LearnSkill(8) = NumericUpDown8.Value
                If LearnSkill(10) < NumericUpDown8.Value Then LearnSkill(10) = NumericUpDown8.Value
                If LearnSkill(11) < NumericUpDown8.Value Then LearnSkill(11) = NumericUpDown8.Value
                If LearnSkill(13) < NumericUpDown8.Value Then LearnSkill(13) = NumericUpDown8.Value
                If LearnSkill(14) < NumericUpDown8.Value Then LearnSkill(14) = NumericUpDown8.Value
            Case CharaClass(20)
                If LearnSkill(6) < NumericUpDown8.Value Then LearnSkill(6) = NumericUpDown8.Value
                If LearnSkill(16) < NumericUpDown8.Value Then LearnSkill(16) = NumericUpDown8.Value
                If LearnSkill(27) < NumericUpDown8.Value Then LearnSkill(27) = NumericUpDown8.Value
            Case CharaClass(21)
                If LearnSkill(5) < NumericUpDown8.Value Then LearnSkill(5) = NumericUpDown8.Value
                If LearnSkill(6) < NumericUpDown8.Value Then LearnSkill(6) = NumericUpDown8.Value
                If LearnSkill(27) < NumericUpDown8.Value Then LearnSkill(27) = NumericUpDown8.Value
            Case CharaClass(22)
                If LearnSkill(10) < NumericUpDown8.Value Then LearnSkill(10) = NumericUpDown8.Value
                If LearnSkill(14) < NumericUpDown8.Value Then LearnSkill(14) = NumericUpDown8.Value
                If LearnSkill(19) < NumericUpDown8.Value Then LearnSkill(19) = NumericUpDown8.Value
            Case CharaClass(23)
                If LearnSkill(16) < NumericUpDown8.Value Then LearnSkill(16) = NumericUpDown8.Value
                If LearnSkill(18) < NumericUpDown8.Value Then LearnSkill(18) = NumericUpDown8.Value
                If LearnSkill(21) < NumericUpDown8.Value Then LearnSkill(21) = NumericUpDown8.Value
                ' Index 23 is shared with class 28, but index 25 is raised by this class and no
                ' other.
                If LearnSkill(23) < NumericUpDown8.Value Then LearnSkill(23) = NumericUpDown8.Value
                If LearnSkill(25) < NumericUpDown8.Value Then LearnSkill(25) = NumericUpDown8.Value
            ' Classes 14 and 24 share indices 0 and 2 and differ only in their third skill, 15 for
            ' class 14 and 7 for class 24.
            Case CharaClass(24)
                If LearnSkill(0) < NumericUpDown8.Value Then LearnSkill(0) = NumericUpDown8.Value
                If LearnSkill(2) < NumericUpDown8.Value Then LearnSkill(2) = NumericUpDown8.Value
                If LearnSkill(7) < NumericUpDown8.Value Then LearnSkill(7) = NumericUpDown8.Value
            Case CharaClass(25)
                If LearnSkill(2) < NumericUpDown8.Value Then LearnSkill(2) = NumericUpDown8.Value
                If LearnSkill(14) < NumericUpDown8.Value Then LearnSkill(14) = NumericUpDown8.Value
                If LearnSkill(30) < NumericUpDown8.Value Then LearnSkill(30) = NumericUpDown8.Value
            Case CharaClass(26)
                If LearnSkill(28) < NumericUpDown8.Value Then LearnSkill(28) = NumericUpDown8.Value
                If LearnSkill(29) < NumericUpDown8.Value Then LearnSkill(29) = NumericUpDown8.Value
                If LearnSkill(31) < NumericUpDown8.Value Then LearnSkill(31) = NumericUpDown8.Value
            Case CharaClass(27)
                If LearnSkill(1) < NumericUpDown8.Value Then LearnSkill(1) = NumericUpDown8.Value
                If LearnSkill(22) < NumericUpDown8.Value Then LearnSkill(22) = NumericUpDown8.Value
                If LearnSkill(28) < NumericUpDown8.Value Then LearnSkill(28) = NumericUpDown8.Value
            Case CharaClass(28)
                If LearnSkill(1) < NumericUpDown8.Value Then LearnSkill(1) = NumericUpDown8.Value
                If LearnSkill(20) < NumericUpDown8.Value Then LearnSkill(20) = NumericUpDown8.Value
                If LearnSkill(23) < NumericUpDown8.Value Then LearnSkill(23) = NumericUpDown8.Value
                If LearnSkill(30) < NumericUpDown8.Value Then LearnSkill(30) = NumericUpDown8.Value
                If LearnSkill(31) < NumericUpDown8.Value Then LearnSkill(31) = NumericUpDown8.Value
            ' This is the last class compared. An item matching none of CharaClass(1) through
            ' CharaClass(29) leaves every LearnSkill value as it was.
            Case CharaClass(29)
                If LearnSkill(3) < NumericUpDown8.Value Then LearnSkill(3) = NumericUpDown8.Value
                If LearnSkill(7) < NumericUpDown8.Value Then LearnSkill(7) = NumericUpDown8.Value
                If LearnSkill(8) < NumericUpDown8.Value Then LearnSkill(8) = NumericUpDown8.Value
                If LearnSkill(16) < NumericUpDown8.Value Then LearnSkill(16) = NumericUpDown8.Value
                If LearnSkill(20) < NumericUpDown8.Value Then LearnSkill(20) = NumericUpDown8.Value
                If LearnSkill(24) < NumericUpDown8.Value Then LearnSkill(24) = NumericUpDown8.Value
        End Select
        ' Runs after the raises, whether or not a case matched.
        JuwelKeisan()
    End Sub

    ''' <summary>
    ''' Buys a skill level and charges for every level between the last paid level and the new one.
    ''' A skill must be selected in ComboBox13, because its index addresses LearnSkill,
    ''' PassLearnSkill and SenceOfSkill.
    ''' </summary>
    Private Sub Button29_Click(sender As System.Object, e As System.EventArgs) Handles Button29.Click
        ' Unlike Button28, this overwrites the level instead of only raising it. The charge below
        ' is measured against PassLearnSkill, not the old LearnSkill, so levels that Button28
        ' raised without payment are still charged when bought here. Example: Button28 sets a
        ' skill to 3 while PassLearnSkill is 1; buying level 3 then charges 25 + 125.
        LearnSkill(ComboBox13.SelectedIndex) = NumericUpDown9.Value

        ' Each of levels 1 to 5 has its own price. A level is charged only if it is above
        ' PassLearnSkill and not above the new level. Example: going from level 1 to 3 charges
        ' levels 2 and 3, 25 + 125 = 150. Going from 0 to 5 costs 10 + 25 + 125 + 375 + 1500 =
        ' 2035 with SenceOfSkill 1, or 2410 otherwise. A new level not above the paid one charges
        ' nothing but is still logged.
        For TR3 = 1 To 5
            ' The first test follows from the other two. The levels charged are therefore exactly
            ' PassLearnSkill + 1 through the new level, cut off at 5 by the loop bounds. A new
            ' level of 0, or one not above PassLearnSkill, runs no case.
            If LearnSkill(ComboBox13.SelectedIndex) > PassLearnSkill(ComboBox13.SelectedIndex) AndAlso TR3 <= LearnSkill(ComboBox13.SelectedIndex) AndAlso TR3 > PassLearnSkill(ComboBox13.SelectedIndex) Then
                ' Juwel sums the prices across the loop and must be 0 on entry for the logged
                ' amount to cover only this purchase. The reset at the end of the method keeps
                ' that true for the next click.
                Select Case TR3

                    Case 1
                        ' &HA is the hex literal for 10, the level 1 price. Levels 1 to 3 always
                        ' cost the same, whatever SenceOfSkill holds.
                        Juwel += &HA
                    Case 2
                        Juwel += &H19
                    Case 3
                        Juwel += &H7D

                    Case 4
                        ' Only level 4 depends on SenceOfSkill. Exactly 1 gives &H177, which is
                        ' 375. Any other value, including 0, gives &H2EE, which is 750, twice as
                        ' much.
                        If SenceOfSkill(ComboBox13.SelectedIndex) = 1 Then
                            Juwel += &H177
                        Else
                            Juwel += &H2EE
                        End If

                    Case 5
                        ' &H5DC is 1500, and level 5 costs the same for every SenceOfSkill value.
                        Juwel += &H5DC
                End Select
            End If
        Next TR3
        ' Added before logging so the logged total includes this purchase.
        SumJuwel += Juwel
        ' The entry's first line holds the ComboBox14 item, a space, the skill name directly
        ' followed by "Lv", and the level. Its second line gives the jewels used for this purchase
        ' and the running total, separated by a full-width space. With &, an item left unselected
        ' (Nothing) joins as an empty string.
        TextBox14.AppendText(ComboBox14.SelectedItem & " " & ComboBox13.SelectedItem & "Lv " & NumericUpDown9.Value & ControlChars.CrLf & "使用ジュエル " & Juwel & "　累計ジュエル " & SumJuwel & ControlChars.CrLf)
        ' Must come after the loop. Updating it first would make the loop find no unpaid levels
        ' and charge nothing.
        PassLearnSkill(ComboBox13.SelectedIndex) = LearnSkill(ComboBox13.SelectedIndex)
        ' Setting Minimum above the current Value makes NumericUpDown raise Value to it. The next
        ' purchase then defaults to the next level, and the level just paid cannot be picked
        ' again. At level 5 there is nothing left to buy, so the button is turned off instead.
        If NumericUpDown9.Value < 5 Then
            ' Example: after buying level 2, Minimum becomes 3. The next click can buy level 3 or
            ' skip ahead. Choosing 4 charges levels 3 and 4, which is 125 + 750 = 875 when
            ' SenceOfSkill is not 1.
            NumericUpDown9.Minimum = NumericUpDown9.Value + 1
        Else
            ' This branch is reached once the bought level is 5 or more. Level 5 is the highest
            ' the price loop ever charges.
            Button29.Enabled = False
            ' It is set together with the button, so EnabledCheck(5) matches Button29's disabled
            ' state.
            EnabledCheck(5) = False
        End If
        ' Cleared only after it has been added to SumJuwel and logged, so the next purchase starts
        ' from 0.
        Juwel = 0
        ' It is called after PassLearnSkill is updated and Juwel is cleared. It therefore runs
        ' with this purchase already recorded as paid.
        LearnedSkill()
        ' Saves after PassLearnSkill, SumJuwel and the button state reflect this purchase.
        AutoSave()

    End Sub
End Class
