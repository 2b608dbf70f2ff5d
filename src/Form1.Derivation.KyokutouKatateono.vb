' Maps the selected entry of one of two fixed name lists to two blocks of text. Each method
' compares ComboBox10's selected item with its array's strings. On a match, it overwrites
' TextBox10 and TextBox11 with lines of another entry's name, a space and a number, joined by
' vbCrLf. Kyokutou works over Waza04 and Katateono over Waza05, and both write the same two text
' boxes, so the method run last decides what is shown. The numbers are string literals, not
' computed, and neither method reads the boxes or keeps state between calls.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nineteen entries, indexes 0 to 18, serve both as Case labels in Kyokutou and as the names
    ''' written into the boxes. Combo box items must equal these strings exactly for a case to
    ''' match, and reordering the array changes the text every case produces.
    ''' </summary>
    Dim Waza04() As String = {"曲刀技1", "曲刀技2", "曲刀技3", "曲刀技4", "曲刀技5", "曲刀技6", "曲刀技7", "曲刀技8", "曲刀技9", _
        "曲刀技10", "曲刀技11", "曲刀技12", "曲刀技13", "曲刀技14", "曲刀技15", "曲刀技16", "曲刀技17", "曲刀技18", "曲刀技19"}
    ''' <summary>
    ''' Eighteen entries, indexes 0 to 17, play the same role for Katateono. Kyokutou never reads
    ''' this array, so a selection of one of these strings matches nothing there.
    ''' </summary>
    Dim Waza05() As String = {"片手斧技1", "片手斧技2", "片手斧技3", "片手斧技4", "片手斧技5", "片手斧技6", "片手斧技7", "片手斧技8", _
        "片手斧技9", "片手斧技10", "片手斧技11", "片手斧技12", "片手斧技13", "片手斧技14", "片手斧技15", "片手斧技16", "片手斧技17", "片手斧技18"}

    ''' <summary>
    ''' Select Case compares the selected Object with each label in turn and runs the first equal
    ''' case. There is no Case Else, so a selection matching no Waza04 entry, such as a Waza05
    ''' string, leaves both boxes showing their previous text.
    ''' </summary>
    Private Sub Kyokutou()
        '曲刀
        Select Case ComboBox10.SelectedItem
            ' Entry 0 is the only case with an empty TextBox10, and it lists all 18 other entries
            ' in TextBox11. Every other case starts TextBox10 with Waza04(0) and the number given
            ' here, for example 27 for Waza04(1).
            Case Waza04(0)
                ' The boxes are only ever overwritten, never reset elsewhere here, so assigning an
                ' empty string is what removes the previous selection's list.
                TextBox10.Text = ""
                TextBox11.Text = Waza04(1) + " 27" + vbCrLf +
Waza04(2) + " 16" + vbCrLf +
Waza04(3) + " 23" + vbCrLf +
Waza04(4) + " 42" + vbCrLf +
Waza04(5) + " 35" + vbCrLf +
Waza04(6) + " 36" + vbCrLf +
Waza04(7) + " 69" + vbCrLf +
Waza04(8) + " 21" + vbCrLf +
Waza04(9) + " 35" + vbCrLf +
Waza04(10) + " 31" + vbCrLf +
Waza04(11) + " 48" + vbCrLf +
Waza04(12) + " 57" + vbCrLf +
Waza04(13) + " 23" + vbCrLf +
Waza04(14) + " 31" + vbCrLf +
Waza04(15) + " 37" + vbCrLf +
Waza04(16) + " 49" + vbCrLf +
Waza04(17) + " 65" + vbCrLf +
Waza04(18) + " 54"

            ' Worked pairing: TextBox10 here shows Waza04(15) 27, and Waza04(15)'s case shows
            ' Waza04(1) 27 in TextBox11. Changing one of these numbers without its counterpart
            ' makes the two views disagree.
            Case Waza04(1)
                TextBox10.Text = Waza04(0) + " 27" + vbCrLf +
Waza04(15) + " 27"
                TextBox11.Text = Waza04(5) + " 32" + vbCrLf +
Waza04(9) + " 31"

            Case Waza04(2)
                TextBox10.Text = Waza04(0) + " 16"
                TextBox11.Text = Waza04(3) + " 23" + vbCrLf +
Waza04(4) + " 35" + vbCrLf +
Waza04(15) + " 31"

            Case Waza04(3)
                TextBox10.Text = Waza04(0) + " 23" + vbCrLf +
Waza04(2) + " 23" + vbCrLf +
Waza04(13) + " 23" + vbCrLf +
Waza04(14) + " 23" + vbCrLf +
Waza04(15) + " 23"
                TextBox11.Text = Waza04(10) + " 31" + vbCrLf +
Waza04(15) + " 34"

            Case Waza04(4)
                TextBox10.Text = Waza04(0) + " 42" + vbCrLf +
Waza04(2) + " 35" + vbCrLf +
Waza04(14) + " 38" + vbCrLf +
Waza04(16) + " 38"
                ' No entry is listed on this side for Waza04(4), and the empty assignment still
                ' clears stale text.
                TextBox11.Text = ""

            Case Waza04(5)
                TextBox10.Text = Waza04(0) + " 35" + vbCrLf +
Waza04(1) + " 32" + vbCrLf +
Waza04(10) + " 32" + vbCrLf +
Waza04(13) + " 32" + vbCrLf +
Waza04(14) + " 32" + vbCrLf +
Waza04(15) + " 32"
                TextBox11.Text = Waza04(7) + " 62"

            Case Waza04(6)
                TextBox10.Text = Waza04(0) + " 36" + vbCrLf +
Waza04(8) + " 28" + vbCrLf +
Waza04(10) + " 29" + vbCrLf +
Waza04(16) + " 38"
                TextBox11.Text = ""

            Case Waza04(7)
                TextBox10.Text = Waza04(0) + " 69" + vbCrLf +
Waza04(5) + " 62" + vbCrLf +
Waza04(10) + " 68" + vbCrLf +
Waza04(13) + " 68" + vbCrLf +
Waza04(14) + " 61"
                TextBox11.Text = ""

            Case Waza04(8)
                TextBox10.Text = Waza04(0) + " 21"
                TextBox11.Text = Waza04(6) + " 28" + vbCrLf +
Waza04(10) + " 31" + vbCrLf +
Waza04(16) + " 45"

            Case Waza04(9)
                TextBox10.Text = Waza04(0) + " 35" + vbCrLf +
Waza04(1) + " 31"
                TextBox11.Text = ""

            ' Each continued line ends in + vbCrLf + and the last has none, so the box holds one
            ' line per listed entry with no trailing break.
            Case Waza04(10)
                TextBox10.Text = Waza04(0) + " 31" + vbCrLf +
Waza04(3) + " 31" + vbCrLf +
Waza04(8) + " 31" + vbCrLf +
Waza04(14) + " 31"
                TextBox11.Text = Waza04(5) + " 32" + vbCrLf +
Waza04(6) + " 29" + vbCrLf +
Waza04(7) + " 68" + vbCrLf +
Waza04(14) + " 28" + vbCrLf +
Waza04(16) + " 45" + vbCrLf +
Waza04(17) + " 59"

            Case Waza04(11)
                TextBox10.Text = Waza04(0) + " 48" + vbCrLf +
Waza04(13) + " 39"
                TextBox11.Text = ""

            Case Waza04(12)
                TextBox10.Text = Waza04(0) + " 57"
                TextBox11.Text = ""

            Case Waza04(13)
                TextBox10.Text = Waza04(0) + " 23"
                TextBox11.Text = Waza04(3) + " 23" + vbCrLf +
Waza04(5) + " 32" + vbCrLf +
Waza04(7) + " 68" + vbCrLf +
Waza04(11) + " 39" + vbCrLf +
Waza04(14) + " 26" + vbCrLf +
Waza04(15) + " 34" + vbCrLf +
Waza04(18) + " 53"

            Case Waza04(14)
                TextBox10.Text = Waza04(0) + " 31" + vbCrLf +
Waza04(10) + " 28" + vbCrLf +
Waza04(13) + " 26" + vbCrLf +
Waza04(15) + " 30" + vbCrLf +
Waza04(16) + " 30"
                TextBox11.Text = Waza04(3) + " 23" + vbCrLf +
Waza04(4) + " 38" + vbCrLf +
Waza04(5) + " 32" + vbCrLf +
Waza04(7) + " 61" + vbCrLf +
Waza04(10) + " 31" + vbCrLf +
Waza04(16) + " 45" + vbCrLf +
Waza04(17) + " 59"

            Case Waza04(15)
                TextBox10.Text = Waza04(0) + " 37" + vbCrLf +
Waza04(2) + " 31" + vbCrLf +
Waza04(3) + " 34" + vbCrLf +
Waza04(13) + " 34"
                TextBox11.Text = Waza04(1) + " 27" + vbCrLf +
Waza04(3) + " 23" + vbCrLf +
Waza04(5) + " 32" + vbCrLf +
Waza04(14) + " 30" + vbCrLf +
Waza04(16) + " 49" + vbCrLf +
Waza04(18) + " 53"

            Case Waza04(16)
                TextBox10.Text = Waza04(0) + " 49" + vbCrLf +
Waza04(8) + " 45" + vbCrLf +
Waza04(10) + " 45" + vbCrLf +
Waza04(14) + " 45" + vbCrLf +
Waza04(15) + " 49"
                TextBox11.Text = Waza04(4) + " 38" + vbCrLf +
Waza04(6) + " 38" + vbCrLf +
Waza04(14) + " 30" + vbCrLf +
Waza04(18) + " 53"

            Case Waza04(17)
                TextBox10.Text = Waza04(0) + " 65" + vbCrLf +
Waza04(10) + " 59" + vbCrLf +
Waza04(14) + " 59"
                TextBox11.Text = ""

            Case Waza04(18)
                TextBox10.Text = Waza04(0) + " 54" + vbCrLf +
Waza04(13) + " 53" + vbCrLf +
Waza04(15) + " 53" + vbCrLf +
Waza04(16) + " 53"
                TextBox11.Text = ""
        End Select

    End Sub

    ''' <summary>
    ''' Follows the same pattern as Kyokutou but over Waza05. There are 18 cases, one per index, and
    ''' each assigns both boxes, so nothing from an earlier matched selection survives.
    ''' </summary>
    Private Sub Katateono()
        '片手斧
        Select Case ComboBox10.SelectedItem
            ' Lists entries 1 to 17 in TextBox11. Every other case puts Waza05(0) first in
            ' TextBox10 with the same number, for example 71 for Waza05(7).
            Case Waza05(0)
                TextBox10.Text = ""
                TextBox11.Text = Waza05(1) + " 27" + vbCrLf +
Waza05(2) + " 21" + vbCrLf +
Waza05(3) + " 42" + vbCrLf +
Waza05(4) + " 36" + vbCrLf +
Waza05(5) + " 47" + vbCrLf +
Waza05(6) + " 67" + vbCrLf +
Waza05(7) + " 71" + vbCrLf +
Waza05(8) + " 25" + vbCrLf +
Waza05(9) + " 37" + vbCrLf +
Waza05(10) + " 31" + vbCrLf +
Waza05(11) + " 40" + vbCrLf +
Waza05(12) + " 46" + vbCrLf +
Waza05(13) + " 44" + vbCrLf +
Waza05(14) + " 31" + vbCrLf +
Waza05(15) + " 49" + vbCrLf +
Waza05(16) + " 51" + vbCrLf +
Waza05(17) + " 65"

            Case Waza05(1)
                TextBox10.Text = Waza05(0) + " 27" + vbCrLf +
Waza05(8) + " 29"
                TextBox11.Text = ""

            Case Waza05(2)
                TextBox10.Text = Waza05(0) + " 21" + vbCrLf +
Waza05(10) + " 19" + vbCrLf +
Waza05(14) + " 21"
                TextBox11.Text = Waza05(4) + " 28" + vbCrLf +
Waza05(10) + " 31" + vbCrLf +
Waza05(12) + " 41" + vbCrLf +
Waza05(16) + " 42"

            Case Waza05(3)
                TextBox10.Text = Waza05(0) + " 42" + vbCrLf +
Waza05(9) + " 38" + vbCrLf +
Waza05(14) + " 38" + vbCrLf +
Waza05(15) + " 38"
                TextBox11.Text = Waza05(5) + " 43" + vbCrLf +
Waza05(9) + " 34"

            Case Waza05(4)
                TextBox10.Text = Waza05(0) + " 36" + vbCrLf +
Waza05(2) + " 28" + vbCrLf +
Waza05(10) + " 29" + vbCrLf +
Waza05(15) + " 38"
                TextBox11.Text = Waza05(16) + " 46"

            Case Waza05(5)
                TextBox10.Text = Waza05(0) + " 47" + vbCrLf +
Waza05(3) + " 43"
                TextBox11.Text = Waza05(9) + " 34"

            Case Waza05(6)
                TextBox10.Text = Waza05(0) + " 67" + vbCrLf +
Waza05(8) + " 66"
                TextBox11.Text = ""

            Case Waza05(7)
                TextBox10.Text = Waza05(0) + " 71" + vbCrLf +
Waza05(8) + " 68" + vbCrLf +
Waza05(11) + " 64" + vbCrLf +
Waza05(13) + " 62" + vbCrLf +
Waza05(14) + " 65" + vbCrLf +
Waza05(15) + " 58"
                TextBox11.Text = ""

            Case Waza05(8)
                TextBox10.Text = Waza05(0) + " 25"
                TextBox11.Text = Waza05(1) + " 29" + vbCrLf +
Waza05(6) + " 66" + vbCrLf +
Waza05(7) + " 68" + vbCrLf +
Waza05(10) + " 31"

            Case Waza05(9)
                TextBox10.Text = Waza05(0) + " 37" + vbCrLf +
Waza05(3) + " 34" + vbCrLf +
Waza05(5) + " 34"
                ' The two boxes are separate literals, and nothing links them, so one entry can
                ' appear in both with different numbers. Waza05(3) does here, with 34 in TextBox10
                ' and 38 in TextBox11.
                TextBox11.Text = Waza05(3) + " 38"

            Case Waza05(10)
                TextBox10.Text = Waza05(0) + " 31" + vbCrLf +
Waza05(2) + " 31" + vbCrLf +
Waza05(8) + " 31" + vbCrLf +
Waza05(14) + " 31"
                TextBox11.Text = Waza05(2) + " 19" + vbCrLf +
Waza05(4) + " 29" + vbCrLf +
Waza05(12) + " 41" + vbCrLf +
Waza05(14) + " 28" + vbCrLf +
Waza05(15) + " 45" + vbCrLf +
Waza05(16) + " 50" + vbCrLf +
Waza05(17) + " 59"

            Case Waza05(11)
                TextBox10.Text = Waza05(0) + " 40"
                TextBox11.Text = Waza05(7) + " 64" + vbCrLf +
Waza05(13) + " 40"

            Case Waza05(12)
                TextBox10.Text = Waza05(0) + " 46" + vbCrLf +
Waza05(2) + " 41" + vbCrLf +
Waza05(10) + " 41"
                TextBox11.Text = ""

            Case Waza05(13)
                TextBox10.Text = Waza05(0) + " 44" + vbCrLf +
Waza05(11) + " 40" + vbCrLf +
Waza05(14) + " 40"
                TextBox11.Text = Waza05(7) + " 62"

            Case Waza05(14)
                TextBox10.Text = Waza05(0) + " 31" + vbCrLf +
Waza05(10) + " 28" + vbCrLf +
Waza05(15) + " 30"
                TextBox11.Text = Waza05(2) + " 21" + vbCrLf +
Waza05(3) + " 38" + vbCrLf +
Waza05(7) + " 65" + vbCrLf +
Waza05(10) + " 31" + vbCrLf +
Waza05(13) + " 40" + vbCrLf +
Waza05(15) + " 45" + vbCrLf +
Waza05(17) + " 59"

            Case Waza05(15)
                TextBox10.Text = Waza05(0) + " 49" + vbCrLf +
Waza05(10) + " 45" + vbCrLf +
Waza05(14) + " 45"
                TextBox11.Text = Waza05(3) + " 38" + vbCrLf +
Waza05(4) + " 38" + vbCrLf +
Waza05(7) + " 58" + vbCrLf +
Waza05(14) + " 30"

            Case Waza05(16)
                TextBox10.Text = Waza05(0) + " 51" + vbCrLf +
Waza05(2) + " 42" + vbCrLf +
Waza05(4) + " 46" + vbCrLf +
Waza05(10) + " 50"
                ' Waza05(17) 64 here matches the Waza05(16) 64 line in Waza05(17)'s TextBox10,
                ' another mirrored pair to edit together.
                TextBox11.Text = Waza05(17) + " 64"

            Case Waza05(17)
                TextBox10.Text = Waza05(0) + " 65" + vbCrLf +
Waza05(10) + " 59" + vbCrLf +
Waza05(14) + " 59" + vbCrLf +
Waza05(16) + " 64"
                ' This is the last case of the method. As in every case, its text replaces the box
                ' contents rather than appending to them.
                TextBox11.Text = ""

        End Select
    End Sub

End Class
