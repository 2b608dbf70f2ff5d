' Fills two text boxes from a fixed table, chosen by the item selected in ComboBox10. The Waza12
' array holds twenty labels, and Shousou uses them both to match the selection and to build the
' output text. For each label, Shousou writes one list into TextBox10 and another into TextBox11.
' Each line of a list is another label, a space and a number, and the lines are joined with CRLF.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index 0 to 19 holds the label numbered 1 to 20. Every Case and every output line refers to
    ''' entries by index, so reordering, inserting or removing an entry shifts all of them. Renaming
    ''' an entry changes both what is matched and what is shown, so the combo box items must equal
    ''' these strings exactly.
    ''' </summary>
    Dim Waza12() As String = {"衝槍技1", "衝槍技2", "衝槍技3", "衝槍技4", "衝槍技5", "衝槍技6", "衝槍技7", "衝槍技8", "衝槍技9", _
        "衝槍技10", "衝槍技11", "衝槍技12", "衝槍技13", "衝槍技14", "衝槍技15", "衝槍技16", "衝槍技17", "衝槍技18", "衝槍技19", "衝槍技20"}

    ''' <summary>
    ''' Tests the selection against the twenty labels in order and gives both text boxes complete
    ''' new strings. Each selection therefore replaces the previous output rather than adding to it.
    ''' </summary>
    Private Sub Shousou()
        ' SelectedItem is an Object compared against String values. If nothing is selected, or the
        ' item equals none of the twenty strings, no Case runs and both boxes keep whatever text
        ' they already had.
        Select Case ComboBox10.SelectedItem
            ' This case has no TextBox10 list. Assigning an empty string instead of skipping the
            ' box stops text from the previous selection from staying on screen.
            Case Waza12(0)
                TextBox10.Text = ""
                ' Lines are joined with vbCrLf and the last one has no trailing break. For
                ' example, the text begins "衝槍技2 14", then CRLF, then "衝槍技3 31", then CRLF, and so
                ' on.
                TextBox11.Text = Waza12(1) + " 14" + vbCrLf + Waza12(2) + " 31" + vbCrLf + Waza12(3) + " 29" + vbCrLf + Waza12(5) + " 48" + vbCrLf + Waza12(7) + " 67" + vbCrLf + Waza12(9) + " 23" + vbCrLf + Waza12(10) + " 34" + vbCrLf + Waza12(11) + " 42" + vbCrLf + Waza12(12) + " 38" + vbCrLf + Waza12(13) + " 53" + vbCrLf + Waza12(14) + " 68" + vbCrLf + Waza12(15) + " 20" + vbCrLf + Waza12(16) + " 39" + vbCrLf + Waza12(18) + " 46" + vbCrLf + Waza12(19) + " 63"

            Case Waza12(1)
                ' Pairs here mirror other cases. 衝槍技1 with 14 appears in this TextBox10 list, and
                ' case 0 lists 衝槍技2 with 14 in TextBox11. Editing one side leaves its mirror
                ' unchanged unless that is edited too.
                TextBox10.Text = Waza12(0) + " 14" + vbCrLf + Waza12(2) + " 21" + vbCrLf + Waza12(4) + " 21"
                TextBox11.Text = Waza12(2) + " 31" + vbCrLf + Waza12(4) + " 37" + vbCrLf + Waza12(5) + " 44" + vbCrLf + Waza12(6) + " 44" + vbCrLf + Waza12(7) + " 61" + vbCrLf + Waza12(12) + " 38" + vbCrLf + Waza12(16) + " 39" + vbCrLf + Waza12(18) + " 46"

            Case Waza12(2)
                ' Every line in this list carries the same number, 31, whichever label it names.
                TextBox10.Text = Waza12(0) + " 31" + vbCrLf + Waza12(1) + " 31" + vbCrLf + Waza12(6) + " 31" + vbCrLf + Waza12(8) + " 31" + vbCrLf + Waza12(9) + " 31" + vbCrLf + Waza12(10) + " 31" + vbCrLf + Waza12(16) + " 31" + vbCrLf + Waza12(18) + " 31"
                TextBox11.Text = Waza12(1) + " 21" + vbCrLf + Waza12(3) + " 29" + vbCrLf + Waza12(4) + " 37" + vbCrLf + Waza12(6) + " 43" + vbCrLf + Waza12(8) + " 26" + vbCrLf + Waza12(10) + " 34" + vbCrLf + Waza12(13) + " 53" + vbCrLf + Waza12(14) + " 68" + vbCrLf + Waza12(16) + " 36" + vbCrLf + Waza12(18) + " 42"

            Case Waza12(3)
                TextBox10.Text = Waza12(0) + " 29" + vbCrLf + Waza12(2) + " 29" + vbCrLf + Waza12(10) + " 27" + vbCrLf + Waza12(15) + " 29" + vbCrLf + Waza12(16) + " 29"
                ' TextBox11 gets a single line with no CRLF, because only one entry is listed.
                TextBox11.Text = Waza12(18) + " 42"

            Case Waza12(4)
                TextBox10.Text = Waza12(1) + " 37" + vbCrLf + Waza12(2) + " 37" + vbCrLf + Waza12(5) + " 39" + vbCrLf + Waza12(8) + " 37" + vbCrLf + Waza12(12) + " 37" + vbCrLf + Waza12(16) + " 40" + vbCrLf + Waza12(17) + " 37"
                TextBox11.Text = Waza12(1) + " 21" + vbCrLf + Waza12(5) + " 44" + vbCrLf + Waza12(6) + " 40" + vbCrLf + Waza12(7) + " 55" + vbCrLf + Waza12(8) + " 26" + vbCrLf + Waza12(12) + " 38" + vbCrLf + Waza12(17) + " 49" + vbCrLf + Waza12(18) + " 42"

            Case Waza12(5)
                TextBox10.Text = Waza12(0) + " 48" + vbCrLf + Waza12(1) + " 44" + vbCrLf + Waza12(4) + " 44" + vbCrLf + Waza12(6) + " 44" + vbCrLf + Waza12(12) + " 44"
                TextBox11.Text = Waza12(4) + " 39" + vbCrLf + Waza12(6) + " 40" + vbCrLf + Waza12(7) + " 61" + vbCrLf + Waza12(17) + " 45"

            Case Waza12(6)
                TextBox10.Text = Waza12(1) + " 44" + vbCrLf + Waza12(2) + " 43" + vbCrLf + Waza12(4) + " 40" + vbCrLf + Waza12(5) + " 40" + vbCrLf + Waza12(10) + " 40" + vbCrLf + Waza12(13) + " 40" + vbCrLf + Waza12(15) + " 40" + vbCrLf + Waza12(16) + " 44" + vbCrLf + Waza12(18) + " 40"
                TextBox11.Text = Waza12(2) + " 31" + vbCrLf + Waza12(5) + " 44" + vbCrLf + Waza12(8) + " 26" + vbCrLf + Waza12(10) + " 34" + vbCrLf + Waza12(13) + " 49" + vbCrLf + Waza12(18) + " 42" + vbCrLf + Waza12(19) + " 58"

            Case Waza12(7)
                TextBox10.Text = Waza12(0) + " 67" + vbCrLf + Waza12(1) + " 61" + vbCrLf + Waza12(4) + " 55" + vbCrLf + Waza12(5) + " 61" + vbCrLf + Waza12(12) + " 55" + vbCrLf + Waza12(17) + " 61" + vbCrLf + Waza12(18) + " 50"
                ' This case has no TextBox11 list, so the box is cleared to remove the previous
                ' selection's text.
                TextBox11.Text = ""

            Case Waza12(8)
                TextBox10.Text = Waza12(2) + " 26" + vbCrLf + Waza12(4) + " 26" + vbCrLf + Waza12(6) + " 26" + vbCrLf + Waza12(9) + " 26"
                TextBox11.Text = Waza12(2) + " 31" + vbCrLf + Waza12(4) + " 37"

            Case Waza12(9)
                ' A single entry, so there is no separator. The result is exactly "衝槍技1 23".
                TextBox10.Text = Waza12(0) + " 23"
                TextBox11.Text = Waza12(2) + " 31" + vbCrLf + Waza12(8) + " 26" + vbCrLf + Waza12(11) + " 34" + vbCrLf + Waza12(12) + " 38" + vbCrLf + Waza12(18) + " 42"

            Case Waza12(10)
                TextBox10.Text = Waza12(0) + " 34" + vbCrLf + Waza12(2) + " 34" + vbCrLf + Waza12(6) + " 34" + vbCrLf + Waza12(15) + " 34" + vbCrLf + Waza12(16) + " 34" + vbCrLf + Waza12(18) + " 34"
                TextBox11.Text = Waza12(2) + " 31" + vbCrLf + Waza12(3) + " 27" + vbCrLf + Waza12(6) + " 40" + vbCrLf + Waza12(13) + " 48" + vbCrLf + Waza12(14) + " 68" + vbCrLf + Waza12(18) + " 42" + vbCrLf + Waza12(19) + " 58"

            Case Waza12(11)
                TextBox10.Text = Waza12(0) + " 42" + vbCrLf + Waza12(9) + " 34"
                ' Cleared for the same reason as the other empty lists: stale output would
                ' otherwise remain.
                TextBox11.Text = ""

            Case Waza12(12)
                TextBox10.Text = Waza12(0) + " 38" + vbCrLf + Waza12(1) + " 38" + vbCrLf + Waza12(4) + " 38" + vbCrLf + Waza12(9) + " 38"
                TextBox11.Text = Waza12(4) + " 37" + vbCrLf + Waza12(5) + " 44" + vbCrLf + Waza12(7) + " 55" + vbCrLf + Waza12(14) + " 62" + vbCrLf + Waza12(17) + " 45"

            Case Waza12(13)
                TextBox10.Text = Waza12(0) + " 53" + vbCrLf + Waza12(2) + " 53" + vbCrLf + Waza12(6) + " 49" + vbCrLf + Waza12(10) + " 48" + vbCrLf + Waza12(15) + " 49" + vbCrLf + Waza12(18) + " 44"
                TextBox11.Text = Waza12(6) + " 40" + vbCrLf + Waza12(14) + " 56" + vbCrLf + Waza12(18) + " 42" + vbCrLf + Waza12(19) + " 58"

            Case Waza12(14)
                TextBox10.Text = Waza12(0) + " 68" + vbCrLf + Waza12(2) + " 68" + vbCrLf + Waza12(10) + " 68" + vbCrLf + Waza12(12) + " 62" + vbCrLf + Waza12(13) + " 56"
                ' Another selection with an empty second list, so TextBox11 is cleared.
                TextBox11.Text = ""

            Case Waza12(15)
                TextBox10.Text = Waza12(0) + " 20"
                TextBox11.Text = Waza12(3) + " 29" + vbCrLf + Waza12(6) + " 40" + vbCrLf + Waza12(10) + " 34" + vbCrLf + Waza12(13) + " 49" + vbCrLf + Waza12(18) + " 42" + vbCrLf + Waza12(19) + " 58"

            Case Waza12(16)
                TextBox10.Text = Waza12(0) + " 39" + vbCrLf + Waza12(1) + " 39" + vbCrLf + Waza12(2) + " 36"
                TextBox11.Text = Waza12(2) + " 31" + vbCrLf + Waza12(3) + " 29" + vbCrLf + Waza12(4) + " 40" + vbCrLf + Waza12(6) + " 44" + vbCrLf + Waza12(10) + " 34" + vbCrLf + Waza12(18) + " 42"

            Case Waza12(17)
                TextBox10.Text = Waza12(4) + " 49" + vbCrLf + Waza12(5) + " 45" + vbCrLf + Waza12(12) + " 45" + vbCrLf + Waza12(18) + " 45"
                TextBox11.Text = Waza12(4) + " 37" + vbCrLf + Waza12(7) + " 61"

            Case Waza12(18)
                ' The longest TextBox10 list, with eleven lines. All lines after the first two
                ' carry 42.
                TextBox10.Text = Waza12(0) + " 46" + vbCrLf + Waza12(1) + " 46" + vbCrLf + Waza12(2) + " 42" + vbCrLf + Waza12(3) + " 42" + vbCrLf + Waza12(4) + " 42" + vbCrLf + Waza12(6) + " 42" + vbCrLf + Waza12(9) + " 42" + vbCrLf + Waza12(10) + " 42" + vbCrLf + Waza12(13) + " 42" + vbCrLf + Waza12(15) + " 42" + vbCrLf + Waza12(16) + " 42"
                TextBox11.Text = Waza12(2) + " 31" + vbCrLf + Waza12(6) + " 40" + vbCrLf + Waza12(7) + " 50" + vbCrLf + Waza12(10) + " 34" + vbCrLf + Waza12(13) + " 44" + vbCrLf + Waza12(17) + " 45" + vbCrLf + Waza12(19) + " 58"

            Case Waza12(19)
                ' The last Case covers index 19. Any selection past this point matches nothing and
                ' changes neither box.
                TextBox10.Text = Waza12(0) + " 63" + vbCrLf + Waza12(6) + " 58" + vbCrLf + Waza12(10) + " 58" + vbCrLf + Waza12(13) + " 58" + vbCrLf + Waza12(15) + " 58" + vbCrLf + Waza12(18) + " 58"
                ' Cleared so that the previous selection's TextBox11 text does not remain.
                TextBox11.Text = ""
        End Select
    End Sub
End Class
