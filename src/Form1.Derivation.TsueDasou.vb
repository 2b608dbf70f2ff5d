' Fills two text boxes from hand-written tables for the entry picked in ComboBox10, using one of
' two name lists: Tsue draws from Waza10 and Dasou from Waza11. Each method finds the selected
' name in its list and overwrites TextBox10 and TextBox11 with lines made of a name, a space and a
' two-digit number, separated by CRLF. The tables are mirrored in both methods: whenever entry A's
' TextBox11 lists B with a number, B's TextBox10 lists A with that same number, and the reverse,
' so any edit has to be made on both sides of the pair. Both methods read the same combo box and
' write the same two boxes, so whichever runs last decides what is shown.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nineteen names, indexes 0 to 18, which Tsue both matches against and prints; every Case and
    ''' every output line refers to them by index, so inserting or reordering entries shifts every
    ''' table in Tsue, while renaming one changes both what it matches and what it displays.
    ''' </summary>
    Private Waza10() As String = {"杖技1", "杖技2", "杖技3", "杖技4", "杖技5", "杖技6", "杖技7", "杖技8", "杖技9", "杖技10", _
        "杖技11", "杖技12", "杖技13", "杖技14", "杖技15", "杖技16", "杖技17", "杖技18", "杖技19"}
    ''' <summary>
    ''' Twenty names, indexes 0 to 19, used by Dasou in the same way; Dasou reads Waza11(19), so a
    ''' shorter array would make it throw IndexOutOfRangeException once the Select reaches that
    ''' case.
    ''' </summary>
    Private Waza11() As String = {"打槍技1", "打槍技2", "打槍技3", "打槍技4", "打槍技5", "打槍技6", "打槍技7", "打槍技8", "打槍技9", _
        "打槍技10", "打槍技11", "打槍技12", "打槍技13", "打槍技14", "打槍技15", "打槍技16", "打槍技17", "打槍技18", "打槍技19", "打槍技20"}

    ''' <summary>
    ''' Both boxes are assigned in every branch, even if only to an empty string, so no text from an
    ''' earlier selection survives a match; if the selection matches no name, or nothing is
    ''' selected, no branch runs and both boxes keep their old text.
    ''' </summary>
    Private Sub Tsue()
        ' SelectedItem is an Object compared by value with each name from top to bottom, and the
        ' first equal Case wins, so the names must stay distinct.
        Select Case ComboBox10.SelectedItem
            Case Waza10(0)
                ' No case lists the first name in its TextBox11, so its TextBox10 is cleared; its
                ' own TextBox11 list is the longest, with fifteen lines, and each one reappears as
                ' "杖技1 n" in the TextBox10 of the named case.
                TextBox10.Text = ""
                ' Each line is the name, a space and the number; no CRLF follows the last line.
                TextBox11.Text = Waza10(1) + " 33" + vbCrLf +
                Waza10(2) + " 39" + vbCrLf +
                Waza10(3) + " 47" + vbCrLf +
                Waza10(4) + " 52" + vbCrLf +
                Waza10(5) + " 29" + vbCrLf +
                Waza10(6) + " 24" + vbCrLf +
                Waza10(7) + " 27" + vbCrLf +
                Waza10(8) + " 22" + vbCrLf +
                Waza10(10) + " 51" + vbCrLf +
                Waza10(11) + " 69" + vbCrLf +
                Waza10(12) + " 26" + vbCrLf +
                Waza10(13) + " 31" + vbCrLf +
                Waza10(15) + " 39" + vbCrLf +
                Waza10(17) + " 70" + vbCrLf +
                Waza10(18) + " 65"
            Case Waza10(1)
                ' Worked pair: "杖技1 33" here matches the "杖技2 33" line that the Waza10(0) case
                ' puts in TextBox11, and "杖技13 26" below matches the "杖技2 26" in the TextBox10 of
                ' the Waza10(12) case.
                TextBox10.Text = Waza10(0) + " 33" + vbCrLf +
                Waza10(8) + " 33" + vbCrLf +
                Waza10(12) + " 33"
                TextBox11.Text = Waza10(2) + " 36" + vbCrLf +
                Waza10(12) + " 26"
            Case Waza10(2)
                TextBox10.Text = Waza10(0) + " 39" + vbCrLf +
                Waza10(1) + " 36" + vbCrLf +
                Waza10(7) + " 36" + vbCrLf +
                Waza10(8) + " 36" + vbCrLf +
                Waza10(12) + " 36" + vbCrLf +
                Waza10(14) + " 39" + vbCrLf +
                Waza10(15) + " 36"
                TextBox11.Text = Waza10(4) + " 50" + vbCrLf +
                Waza10(7) + " 27" + vbCrLf +
                Waza10(8) + " 22" + vbCrLf +
                Waza10(10) + " 51" + vbCrLf +
                Waza10(11) + " 69" + vbCrLf +
                Waza10(12) + " 28" + vbCrLf +
                Waza10(14) + " 25" + vbCrLf +
                Waza10(15) + " 35" + vbCrLf +
                Waza10(16) + " 35" + vbCrLf +
                Waza10(17) + " 56" + vbCrLf +
                Waza10(18) + " 65"
            Case Waza10(3)
                TextBox10.Text = Waza10(0) + " 47" + vbCrLf +
                Waza10(8) + " 42" + vbCrLf +
                Waza10(10) + " 42"
                TextBox11.Text = Waza10(6) + " 21" + vbCrLf +
                Waza10(8) + " 22" + vbCrLf +
                Waza10(12) + " 26" + vbCrLf +
                Waza10(13) + " 28" + vbCrLf +
                Waza10(14) + " 25"
            Case Waza10(4)
                TextBox10.Text = Waza10(0) + " 52" + vbCrLf +
                Waza10(2) + " 50" + vbCrLf +
                Waza10(10) + " 46" + vbCrLf +
                Waza10(14) + " 50"
                ' Empty because no case lists Waza10(4) in its TextBox10, which keeps the mirror
                ' intact.
                TextBox11.Text = ""
            Case Waza10(5)
                TextBox10.Text = Waza10(0) + " 29" + vbCrLf +
                Waza10(7) + " 26"
                TextBox11.Text = Waza10(7) + " 25" + vbCrLf +
                Waza10(13) + " 28" + vbCrLf +
                Waza10(18) + " 59"
            Case Waza10(6)
                TextBox10.Text = Waza10(0) + " 24" + vbCrLf +
                Waza10(3) + " 21" + vbCrLf +
                Waza10(14) + " 21"
                TextBox11.Text = Waza10(12) + " 26" + vbCrLf +
                Waza10(14) + " 25"
            Case Waza10(7)
                TextBox10.Text = Waza10(0) + " 27" + vbCrLf +
                Waza10(2) + " 27" + vbCrLf +
                Waza10(5) + " 25" + vbCrLf +
                Waza10(13) + " 25"
                TextBox11.Text = Waza10(2) + " 36" + vbCrLf +
                Waza10(5) + " 26" + vbCrLf +
                Waza10(10) + " 47" + vbCrLf +
                Waza10(11) + " 63" + vbCrLf +
                Waza10(12) + " 24" + vbCrLf +
                Waza10(13) + " 30"
            Case Waza10(8)
                TextBox10.Text = Waza10(0) + " 22" + vbCrLf +
                Waza10(2) + " 22" + vbCrLf +
                Waza10(3) + " 22" + vbCrLf +
                Waza10(12) + " 22"
                TextBox11.Text = Waza10(1) + " 33" + vbCrLf +
                Waza10(2) + " 36" + vbCrLf +
                Waza10(3) + " 42" + vbCrLf +
                Waza10(11) + " 69" + vbCrLf +
                Waza10(12) + " 24" + vbCrLf +
                Waza10(15) + " 35"
            Case Waza10(9)
                ' Waza10(9) has no link to Waza10(0); its only lines mirror the 33 and 26 it gets
                ' in the TextBox11 of the Waza10(14) and Waza10(16) cases.
                TextBox10.Text = Waza10(14) + " 33" + vbCrLf +
                Waza10(16) + " 26"
                TextBox11.Text = ""
            Case Waza10(10)
                TextBox10.Text = Waza10(0) + " 51" + vbCrLf +
                Waza10(2) + " 51" + vbCrLf +
                Waza10(7) + " 47" + vbCrLf +
                Waza10(16) + " 47"
                TextBox11.Text = Waza10(3) + " 42" + vbCrLf +
                Waza10(4) + " 46" + vbCrLf +
                Waza10(11) + " 69" + vbCrLf +
                Waza10(18) + " 59"
            Case Waza10(11)
                ' Four of these six lines carry 69, matching the 69 that each of those cases gives
                ' Waza10(11) in its TextBox11, while Waza10(7) and Waza10(15) mirror a 63.
                TextBox10.Text = Waza10(0) + " 69" + vbCrLf +
                Waza10(2) + " 69" + vbCrLf +
                Waza10(7) + " 63" + vbCrLf +
                Waza10(8) + " 69" + vbCrLf +
                Waza10(10) + " 69" + vbCrLf +
                Waza10(15) + " 63"
                TextBox11.Text = ""
            Case Waza10(12)
                TextBox10.Text = Waza10(0) + " 26" + vbCrLf +
                Waza10(1) + " 26" + vbCrLf +
                Waza10(2) + " 28" + vbCrLf +
                Waza10(3) + " 26" + vbCrLf +
                Waza10(6) + " 26" + vbCrLf +
                Waza10(7) + " 24" + vbCrLf +
                Waza10(8) + " 24" + vbCrLf +
                Waza10(16) + " 26"
                TextBox11.Text = Waza10(1) + " 33" + vbCrLf +
                Waza10(2) + " 36" + vbCrLf +
                Waza10(8) + " 22" + vbCrLf +
                Waza10(13) + " 30" + vbCrLf +
                Waza10(15) + " 35"
            Case Waza10(13)
                TextBox10.Text = Waza10(0) + " 31" + vbCrLf +
                Waza10(3) + " 28" + vbCrLf +
                Waza10(5) + " 28" + vbCrLf +
                Waza10(7) + " 30" + vbCrLf +
                Waza10(12) + " 30" + vbCrLf +
                Waza10(16) + " 28"
                TextBox11.Text = Waza10(7) + " 25" + vbCrLf +
                Waza10(15) + " 35"
            Case Waza10(14)
                ' One name can appear in both boxes of a case with different numbers: Waza10(2)
                ' shows 25 here and 39 in TextBox11, because each box mirrors a different box of
                ' the Waza10(2) case.
                TextBox10.Text = Waza10(2) + " 25" + vbCrLf +
                Waza10(3) + " 25" + vbCrLf +
                Waza10(6) + " 25"
                TextBox11.Text = Waza10(2) + " 39" + vbCrLf +
                Waza10(4) + " 50" + vbCrLf +
                Waza10(6) + " 21" + vbCrLf +
                Waza10(9) + " 33" + vbCrLf +
                Waza10(16) + " 32"
            Case Waza10(15)
                TextBox10.Text = Waza10(0) + " 39" + vbCrLf +
                Waza10(2) + " 35" + vbCrLf +
                Waza10(8) + " 35" + vbCrLf +
                Waza10(12) + " 35" + vbCrLf +
                Waza10(13) + " 35"
                TextBox11.Text = Waza10(2) + " 36" + vbCrLf +
                Waza10(11) + " 63" + vbCrLf +
                Waza10(17) + " 63"
            Case Waza10(16)
                TextBox10.Text = Waza10(2) + " 35" + vbCrLf +
                Waza10(14) + " 32"
                TextBox11.Text = Waza10(9) + " 26" + vbCrLf +
                Waza10(10) + " 47" + vbCrLf +
                Waza10(12) + " 26" + vbCrLf +
                Waza10(13) + " 28"
            Case Waza10(17)
                TextBox10.Text = Waza10(0) + " 70" + vbCrLf +
                Waza10(2) + " 56" + vbCrLf +
                Waza10(15) + " 63"
                TextBox11.Text = ""
            Case Waza10(18)
                ' The last name ends the Select; a name from Waza11 matches nothing while Tsue
                ' runs and leaves both boxes unchanged.
                TextBox10.Text = Waza10(0) + " 65" + vbCrLf +
                Waza10(2) + " 65" + vbCrLf +
                Waza10(5) + " 59" + vbCrLf +
                Waza10(10) + " 59"
                TextBox11.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Same scheme as Tsue for the twenty Waza11 names, reading the same ComboBox10 selection and
    ''' writing the same two boxes, so a Waza10 name selected here matches no case and changes
    ''' nothing.
    ''' </summary>
    Private Sub Dasou()
        Select Case ComboBox10.SelectedItem
            Case Waza11(0)
                ' As in Tsue, the first name has an empty TextBox10; its thirteen TextBox11 lines
                ' each reappear as "打槍技1 n" in the named case, for example "打槍技2 14" here and
                ' "打槍技1 14" under Waza11(1).
                TextBox10.Text = ""
                TextBox11.Text = Waza11(1) + " 14" + vbCrLf +
                Waza11(2) + " 29" + vbCrLf +
                Waza11(4) + " 48" + vbCrLf +
                Waza11(6) + " 66" + vbCrLf +
                Waza11(7) + " 23" + vbCrLf +
                Waza11(8) + " 42" + vbCrLf +
                Waza11(9) + " 38" + vbCrLf +
                Waza11(11) + " 56" + vbCrLf +
                Waza11(12) + " 53" + vbCrLf +
                Waza11(14) + " 35" + vbCrLf +
                Waza11(15) + " 39" + vbCrLf +
                Waza11(17) + " 46" + vbCrLf +
                Waza11(19) + " 69"
            Case Waza11(1)
                TextBox10.Text = Waza11(0) + " 14"
                TextBox11.Text = Waza11(4) + " 44" + vbCrLf +
                Waza11(9) + " 38" + vbCrLf +
                Waza11(14) + " 38" + vbCrLf +
                Waza11(15) + " 39" + vbCrLf +
                Waza11(17) + " 46"
            Case Waza11(2)
                TextBox10.Text = Waza11(0) + " 29" + vbCrLf +
                Waza11(5) + " 27" + vbCrLf +
                Waza11(15) + " 29"
                TextBox11.Text = Waza11(5) + " 41" + vbCrLf +
                Waza11(16) + " 36" + vbCrLf +
                Waza11(17) + " 42" + vbCrLf +
                Waza11(18) + " 46"
            Case Waza11(3)
                TextBox10.Text = Waza11(5) + " 36" + vbCrLf +
                Waza11(14) + " 36"
                TextBox11.Text = Waza11(5) + " 41" + vbCrLf +
                Waza11(9) + " 41" + vbCrLf +
                Waza11(13) + " 69" + vbCrLf +
                Waza11(14) + " 35" + vbCrLf +
                Waza11(16) + " 36" + vbCrLf +
                Waza11(18) + " 46" + vbCrLf +
                Waza11(19) + " 56"
            Case Waza11(4)
                TextBox10.Text = Waza11(0) + " 48" + vbCrLf +
                Waza11(1) + " 44" + vbCrLf +
                Waza11(9) + " 44"
                TextBox11.Text = Waza11(6) + " 58"
            Case Waza11(5)
                TextBox10.Text = Waza11(2) + " 41" + vbCrLf +
                Waza11(3) + " 41" + vbCrLf +
                Waza11(17) + " 41" + vbCrLf +
                Waza11(18) + " 41"
                TextBox11.Text = Waza11(2) + " 27" + vbCrLf +
                Waza11(3) + " 36"
            Case Waza11(6)
                TextBox10.Text = Waza11(0) + " 66" + vbCrLf +
                Waza11(4) + " 58" + vbCrLf +
                Waza11(14) + " 62" + vbCrLf +
                Waza11(18) + " 56"
                TextBox11.Text = ""
            Case Waza11(7)
                TextBox10.Text = Waza11(0) + " 23" + vbCrLf +
                Waza11(16) + " 23"
                TextBox11.Text = Waza11(8) + " 34" + vbCrLf +
                Waza11(9) + " 38" + vbCrLf +
                Waza11(17) + " 42"
            Case Waza11(8)
                TextBox10.Text = Waza11(0) + " 42" + vbCrLf +
                Waza11(7) + " 34"
                TextBox11.Text = ""
            Case Waza11(9)
                TextBox10.Text = Waza11(0) + " 38" + vbCrLf +
                Waza11(1) + " 38" + vbCrLf +
                Waza11(3) + " 41" + vbCrLf +
                Waza11(7) + " 38" + vbCrLf +
                Waza11(14) + " 38" + vbCrLf +
                Waza11(18) + " 41"
                TextBox11.Text = Waza11(4) + " 44" + vbCrLf +
                Waza11(11) + " 51" + vbCrLf +
                Waza11(14) + " 35" + vbCrLf +
                Waza11(19) + " 59"
            Case Waza11(10)
                ' Waza11(10) links only to Waza11(14), with 43 in TextBox10 and 35 in TextBox11;
                ' the Waza11(14) case mirrors this with "打槍技11 35" in TextBox10 and "打槍技11 43" in
                ' TextBox11.
                TextBox10.Text = Waza11(14) + " 43"
                TextBox11.Text = Waza11(14) + " 35"
            Case Waza11(11)
                TextBox10.Text = Waza11(0) + " 56" + vbCrLf +
                Waza11(9) + " 51"
                TextBox11.Text = ""
            Case Waza11(12)
                TextBox10.Text = Waza11(0) + " 53" + vbCrLf +
                Waza11(17) + " 44"
                TextBox11.Text = Waza11(17) + " 42"
            Case Waza11(13)
                TextBox10.Text = Waza11(3) + " 69" + vbCrLf +
                Waza11(14) + " 63"
                TextBox11.Text = ""
            Case Waza11(14)
                TextBox10.Text = Waza11(0) + " 35" + vbCrLf +
                Waza11(1) + " 38" + vbCrLf +
                Waza11(3) + " 35" + vbCrLf +
                Waza11(9) + " 35" + vbCrLf +
                Waza11(10) + " 35" + vbCrLf +
                Waza11(18) + " 38"
                TextBox11.Text = Waza11(3) + " 36" + vbCrLf +
                Waza11(6) + " 62" + vbCrLf +
                Waza11(9) + " 38" + vbCrLf +
                Waza11(10) + " 43" + vbCrLf +
                Waza11(13) + " 63" + vbCrLf +
                Waza11(19) + " 63"
            Case Waza11(15)
                TextBox10.Text = Waza11(0) + " 39" + vbCrLf +
                Waza11(1) + " 39"
                TextBox11.Text = Waza11(2) + " 29" + vbCrLf +
                Waza11(17) + " 42" + vbCrLf +
                Waza11(19) + " 61"
            Case Waza11(16)
                TextBox10.Text = Waza11(2) + " 36" + vbCrLf +
                Waza11(3) + " 36" + vbCrLf +
                Waza11(18) + " 33"
                TextBox11.Text = Waza11(7) + " 23" + vbCrLf +
                Waza11(18) + " 46"
            Case Waza11(17)
                TextBox10.Text = Waza11(0) + " 46" + vbCrLf +
                Waza11(1) + " 46" + vbCrLf +
                Waza11(2) + " 42" + vbCrLf +
                Waza11(7) + " 42" + vbCrLf +
                Waza11(12) + " 42" + vbCrLf +
                Waza11(15) + " 42"
                TextBox11.Text = Waza11(5) + " 41" + vbCrLf +
                Waza11(12) + " 44" + vbCrLf +
                Waza11(18) + " 46"
            Case Waza11(18)
                TextBox10.Text = Waza11(2) + " 46" + vbCrLf +
                Waza11(3) + " 46" + vbCrLf +
                Waza11(16) + " 46" + vbCrLf +
                Waza11(17) + " 46"
                TextBox11.Text = Waza11(5) + " 41" + vbCrLf +
                Waza11(6) + " 56" + vbCrLf +
                Waza11(9) + " 41" + vbCrLf +
                Waza11(14) + " 38" + vbCrLf +
                Waza11(16) + " 33"
            Case Waza11(19)
                ' Last index Dasou uses; its TextBox11 is empty because no case names it in
                ' TextBox10, and its five lines mirror the Waza11(19) entries in the TextBox11
                ' lists of cases 0, 3, 9, 14 and 15.
                TextBox10.Text = Waza11(0) + " 69" + vbCrLf +
                Waza11(3) + " 56" + vbCrLf +
                Waza11(9) + " 59" + vbCrLf +
                Waza11(14) + " 63" + vbCrLf +
                Waza11(15) + " 61"
                TextBox11.Text = ""
        End Select
    End Sub
End Class
