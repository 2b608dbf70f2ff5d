' Shows, for the skill picked in ComboBox9 and the technique picked in ComboBox10, two fixed lists
' of other techniques, each name followed by a number. A ComboBox10 selection change enables both
' text boxes and routes on the skill string to a per-skill method. That method matches the
' technique name against its Waza array and writes hand-written text into TextBox10 and TextBox11.
' The lists mirror each other: an entry X with number n in one technique's TextBox11 shows up as
' that technique with n in X's TextBox10. ComboBox9 has to hold a skill before ComboBox10 changes,
' or the dispatch finds no method.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Skill names in the order the dispatch tests them: index 0 goes to Hosoken, index 1 to
    ''' Kogataken, and so on. ComboBox9's items must be these exact strings, because matching is by
    ''' string equality.
    ''' </summary>
    Dim Skill() As String = {"細剣", "小型剣", "長剣", "大型剣", "曲刀", "片手斧", "棍棒", "両手大剣", "刀", "両手斧", "杖", "打槍", "衝槍", "弓", "体術"}
    ''' <summary>
    ''' Technique names for Skill(0), indexes 0 to 20. Hosoken matches ComboBox10's item against
    ''' these and also prints them as labels, so renaming an entry changes both what matches and
    ''' what is displayed.
    ''' </summary>
    Dim Waza00() As String = {"細剣技1", "細剣技2", "細剣技3", "細剣技4", "細剣技5", "細剣技6", "細剣技7", "細剣技8", "細剣技9", _
        "細剣技10", "細剣技11", "細剣技12", "細剣技13", "細剣技14", "細剣技15", "細剣技16", "細剣技17", "細剣技18", "細剣技19", "細剣技20", _
        "細剣技21"}
    ''' <summary>
    ''' Technique names for Skill(1), indexes 0 to 20, used by Kogataken for both matching and
    ''' display in the same way as Waza00.
    ''' </summary>
    Dim Waza01() As String = {"小型剣技1", "小型剣技2", "小型剣技3", "小型剣技4", "小型剣技5", "小型剣技6", "小型剣技7", "小型剣技8", _
        "小型剣技9", "小型剣技10", "小型剣技11", "小型剣技12", "小型剣技13", "小型剣技14", "小型剣技15", "小型剣技16", "小型剣技17", "小型剣技18", _
        "小型剣技19", "小型剣技20", "小型剣技21"}

    ''' <summary>
    ''' WithEvents is what lets a Handles clause attach to a control. Only ComboBox10 has a handler
    ''' in this class, so ComboBox9 is only read here.
    ''' </summary>
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs on every ComboBox10 selection change and nowhere else. If ComboBox9 changes afterward,
    ''' the boxes keep showing lists for the old skill until ComboBox10's selection changes again.
    ''' </summary>
    Private Sub ComboBox10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox10.SelectedIndexChanged

        ' Both boxes are enabled before the dispatch, so they end up enabled even when nothing
        ' matches and no text is written.
        TextBox10.Enabled = True
        TextBox11.Enabled = True

        ' SelectedItem is an Object compared with String values, and there is no Case Else. An
        ' item equal to none of the Skill strings falls through, and both boxes keep their earlier
        ' text.
        Select Case ComboBox9.SelectedItem
            Case Skill(0)
                ' Each callee reads ComboBox10 itself instead of taking an argument, so it relies
                ' on ComboBox10 still holding the technique that raised this event.
                Hosoken()
            Case Skill(1)
                Kogataken()
            Case Skill(2)
                Chouken()
            Case Skill(3)
                Oogataken()
            Case Skill(4)
                Kyokutou()
            Case Skill(5)
                Katateono()
            Case Skill(6)
                Konbou()
            Case Skill(7)
                Ryoutetaiken()
            Case Skill(8)
                Katana()
            Case Skill(9)
                Ryouteono()
            Case Skill(10)
                Tsue()
            Case Skill(11)
                Dasou()
            Case Skill(12)
                Shousou()
            Case Skill(13)
                Yumi()
            Case Skill(14)
                Taijutsu()

        End Select

    End Sub
    ''' <summary>
    ''' Maps the technique selected in ComboBox10 to two lists built from Waza00 names and fixed
    ''' numbers, joined with ControlChars.NewLine so each entry is its own line. Every case assigns
    ''' both boxes and writes an empty string where a side has no entries. As a result, nothing from
    ''' the previous technique survives once a selection matches.
    ''' </summary>
    Private Sub Hosoken()

        ' Matching is by exact string equality against Waza00. If ComboBox10 holds a name from
        ' another skill's list, no case matches and both boxes are left as they were.
        Select Case ComboBox10.SelectedItem

            ' The first technique has an empty TextBox10, and its TextBox11 lists every other
            ' Waza00 entry.
            Case Waza00(0)
                TextBox10.Text = ""
                ' Each line is a name, a space, then a number, and the number recurs in the
                ' mirrored case. Waza00(1) appears here with 27, and the Waza00(1) case shows
                ' Waza00(0) with 27 in TextBox10. Editing a number on one side leaves the two
                ' cases disagreeing unless the matching case is changed as well.
                TextBox11.Text = Waza00(1) & " 27" & ControlChars.NewLine _
                & Waza00(2) & " 12" & ControlChars.NewLine _
                & Waza00(3) & " 25" & ControlChars.NewLine _
                & Waza00(4) & " 38" & ControlChars.NewLine _
                & Waza00(5) & " 50" & ControlChars.NewLine _
                & Waza00(6) & " 47" & ControlChars.NewLine _
                & Waza00(7) & " 61" & ControlChars.NewLine _
                & Waza00(8) & " 26" & ControlChars.NewLine _
                & Waza00(9) & " 17" & ControlChars.NewLine _
                & Waza00(10) & " 38" & ControlChars.NewLine _
                & Waza00(11) & " 47" & ControlChars.NewLine _
                & Waza00(12) & " 53" & ControlChars.NewLine _
                & Waza00(13) & " 59" & ControlChars.NewLine _
                & Waza00(14) & " 19" & ControlChars.NewLine _
                & Waza00(15) & " 26" & ControlChars.NewLine _
                & Waza00(16) & " 44" & ControlChars.NewLine _
                & Waza00(17) & " 41" & ControlChars.NewLine _
                & Waza00(18) & " 50" & ControlChars.NewLine _
                & Waza00(19) & " 64" & ControlChars.NewLine _
                & Waza00(20) & " 55"


            Case Waza00(1)
                ' A single-entry list needs no separator, so no NewLine is appended.
                TextBox10.Text = Waza00(0) & " 27"
                TextBox11.Text = Waza00(3) & " 23" & ControlChars.NewLine _
                & Waza00(4) & " 38" & ControlChars.NewLine _
                & Waza00(5) & " 42" & ControlChars.NewLine _
                & Waza00(11) & " 51" & ControlChars.NewLine _
                & Waza00(15) & " 23" & ControlChars.NewLine _
                & Waza00(18) & " 49" & ControlChars.NewLine _
                & Waza00(20) & " 53"

            Case Waza00(2)
                TextBox10.Text = Waza00(0) & " 12"
                TextBox11.Text = Waza00(3) & " 23" & ControlChars.NewLine _
                & Waza00(4) & " 35" & ControlChars.NewLine _
                & Waza00(5) & " 50" & ControlChars.NewLine _
                & Waza00(10) & " 41" & ControlChars.NewLine _
                & Waza00(17) & " 40"

            Case Waza00(3)
                ' Each of these four techniques names Waza00(3) in its own TextBox11, with the
                ' same numbers: Waza00(0) with 25, and Waza00(1), Waza00(2) and Waza00(15) each
                ' with 23.
                TextBox10.Text = Waza00(0) & " 25" & ControlChars.NewLine _
                & Waza00(1) & " 23" & ControlChars.NewLine _
                & Waza00(2) & " 23" & ControlChars.NewLine _
                & Waza00(15) & " 23"
                TextBox11.Text = Waza00(5) & " 46"

            Case Waza00(4)
                TextBox10.Text = Waza00(0) & " 38" & ControlChars.NewLine _
                & Waza00(1) & " 38" & ControlChars.NewLine _
                & Waza00(2) & " 35"
                TextBox11.Text = Waza00(10) & " 41" & ControlChars.NewLine _
                & Waza00(17) & " 40"

            Case Waza00(5)
                TextBox10.Text = Waza00(0) & " 50" & ControlChars.NewLine _
                & Waza00(1) & " 42" & ControlChars.NewLine _
                & Waza00(2) & " 50" & ControlChars.NewLine _
                & Waza00(3) & " 46"
                TextBox11.Text = Waza00(12) & " 52" & ControlChars.NewLine _
                & Waza00(18) & " 49" & ControlChars.NewLine _
                & Waza00(20) & " 53"

            Case Waza00(6)
                TextBox10.Text = Waza00(0) & " 47" & ControlChars.NewLine _
                & Waza00(15) & " 52"
                TextBox11.Text = Waza00(7) & " 55" & ControlChars.NewLine _
                & Waza00(18) & " 45"

            Case Waza00(7)
                TextBox10.Text = Waza00(0) & " 61" & ControlChars.NewLine _
                & Waza00(6) & " 55"
                ' Waza00(7) has nothing in TextBox11, so selecting it clears whatever the previous
                ' technique put there.
                TextBox11.Text = ""

            Case Waza00(8)
                TextBox10.Text = Waza00(0) & " 26"
                TextBox11.Text = Waza00(13) & " 53" & ControlChars.NewLine _
                & Waza00(16) & " 39"

            Case Waza00(9)
                TextBox10.Text = Waza00(0) & " 17"
                TextBox11.Text = ""

            Case Waza00(10)
                ' Traced back, Waza00(0), Waza00(2), Waza00(4) and Waza00(16) each list Waza00(10)
                ' in TextBox11, with 38, 41, 41 and 35. These are the same numbers shown here.
                TextBox10.Text = Waza00(0) & " 38" & ControlChars.NewLine _
                & Waza00(2) & " 41" & ControlChars.NewLine _
                & Waza00(4) & " 41" & ControlChars.NewLine _
                & Waza00(16) & " 35"
                TextBox11.Text = ""

            Case Waza00(11)
                TextBox10.Text = Waza00(0) & " 47" & ControlChars.NewLine _
                & Waza00(1) & " 51" & ControlChars.NewLine _
                & Waza00(15) & " 47"
                TextBox11.Text = ""

            Case Waza00(12)
                TextBox10.Text = Waza00(0) & " 53" & ControlChars.NewLine _
                & Waza00(5) & " 52"
                TextBox11.Text = ""

            Case Waza00(13)
                TextBox10.Text = Waza00(0) & " 59" & ControlChars.NewLine _
                & Waza00(8) & " 53"
                TextBox11.Text = ""

            Case Waza00(14)
                TextBox10.Text = Waza00(0) & " 19"
                TextBox11.Text = Waza00(16) & " 42" & ControlChars.NewLine _
                & Waza00(18) & " 49"

            Case Waza00(15)
                TextBox10.Text = Waza00(0) & " 26" & ControlChars.NewLine _
                & Waza00(1) & " 23"
                TextBox11.Text = Waza00(3) & " 23" & ControlChars.NewLine _
                & Waza00(6) & " 52" & ControlChars.NewLine _
                & Waza00(11) & " 47" & ControlChars.NewLine _
                & Waza00(17) & " 34" & ControlChars.NewLine _
                & Waza00(20) & " 53"

            Case Waza00(16)
                TextBox10.Text = Waza00(0) & " 44" & ControlChars.NewLine _
                & Waza00(8) & " 39" & ControlChars.NewLine _
                & Waza00(14) & " 42"
                ' Mirrors the Waza00(10) case, whose TextBox10 lists Waza00(16) with 35.
                TextBox11.Text = Waza00(10) & " 35"

            Case Waza00(17)
                TextBox10.Text = Waza00(0) & " 41" & ControlChars.NewLine _
                & Waza00(2) & " 40" & ControlChars.NewLine _
                & Waza00(4) & " 40" & ControlChars.NewLine _
                & Waza00(15) & " 34"
                TextBox11.Text = Waza00(20) & " 49"

            Case Waza00(18)
                TextBox10.Text = Waza00(0) & " 50" & ControlChars.NewLine _
                & Waza00(1) & " 49" & ControlChars.NewLine _
                & Waza00(5) & " 49" & ControlChars.NewLine _
                & Waza00(6) & " 45" & ControlChars.NewLine _
                & Waza00(14) & " 49"
                TextBox11.Text = ""

            Case Waza00(19)
                ' Only Waza00(0) names Waza00(19), with 64, and Waza00(19) lists nothing onward.
                TextBox10.Text = Waza00(0) & " 64"
                TextBox11.Text = ""

            Case Waza00(20)
                ' Each of the five entries here names Waza00(20) at the end of its own TextBox11
                ' with the same number: 55 from Waza00(0), 53 from Waza00(1), Waza00(5) and
                ' Waza00(15), and 49 from Waza00(17).
                TextBox10.Text = Waza00(0) & " 55" & ControlChars.NewLine _
                & Waza00(1) & " 53" & ControlChars.NewLine _
                & Waza00(5) & " 53" & ControlChars.NewLine _
                & Waza00(15) & " 53" & ControlChars.NewLine _
                & Waza00(17) & " 49"
                TextBox11.Text = ""


        End Select

    End Sub
    ''' <summary>
    ''' Same layout as Hosoken but over Waza01, with its own links and numbers. Entries at equal
    ''' indexes do not correspond between the two methods: Waza00(5) is listed from Waza00(0) with
    ''' 50, while Waza01(5) is listed from Waza01(0), Waza01(14) and Waza01(15) with 35, 32 and 32.
    ''' </summary>
    Private Sub Kogataken()

        Select Case ComboBox10.SelectedItem

            Case Waza01(0)
                TextBox10.Text = ""
                ' Unlike Hosoken's first case, this list skips index 15. Accordingly, the
                ' Waza01(15) case has no Waza01(0) line in TextBox10.
                TextBox11.Text = Waza01(1) & " 27" & ControlChars.NewLine _
                & Waza01(2) & " 12" & ControlChars.NewLine _
                & Waza01(3) & " 25" & ControlChars.NewLine _
                & Waza01(4) & " 38" & ControlChars.NewLine _
                & Waza01(5) & " 35" & ControlChars.NewLine _
                & Waza01(6) & " 50" & ControlChars.NewLine _
                & Waza01(7) & " 47" & ControlChars.NewLine _
                & Waza01(8) & " 24" & ControlChars.NewLine _
                & Waza01(9) & " 38" & ControlChars.NewLine _
                & Waza01(10) & " 47" & ControlChars.NewLine _
                & Waza01(11) & " 48" & ControlChars.NewLine _
                & Waza01(12) & " 53" & ControlChars.NewLine _
                & Waza01(13) & " 57" & ControlChars.NewLine _
                & Waza01(14) & " 26" & ControlChars.NewLine _
                & Waza01(16) & " 44" & ControlChars.NewLine _
                & Waza01(17) & " 41" & ControlChars.NewLine _
                & Waza01(18) & " 50" & ControlChars.NewLine _
                & Waza01(19) & " 64" & ControlChars.NewLine _
                & Waza01(20) & " 55"


            Case Waza01(1)
                TextBox10.Text = Waza01(0) & " 27"
                ' Ten entries out. Each target case lists Waza01(1) in TextBox10 with the same
                ' number; for example, Waza01(15) shows it with 30 and Waza01(13) with 52.
                TextBox11.Text = Waza01(3) & " 23" & ControlChars.NewLine _
                & Waza01(4) & " 38" & ControlChars.NewLine _
                & Waza01(6) & " 42" & ControlChars.NewLine _
                & Waza01(10) & " 51" & ControlChars.NewLine _
                & Waza01(11) & " 47" & ControlChars.NewLine _
                & Waza01(13) & " 52" & ControlChars.NewLine _
                & Waza01(14) & " 23" & ControlChars.NewLine _
                & Waza01(15) & " 30" & ControlChars.NewLine _
                & Waza01(18) & " 49" & ControlChars.NewLine _
                & Waza01(20) & " 53"

            Case Waza01(2)
                TextBox10.Text = Waza01(0) & " 12"
                TextBox11.Text = Waza01(3) & " 23" & ControlChars.NewLine _
                & Waza01(4) & " 35" & ControlChars.NewLine _
                & Waza01(6) & " 50" & ControlChars.NewLine _
                & Waza01(9) & " 41" & ControlChars.NewLine _
                & Waza01(17) & " 40"

            Case Waza01(3)
                TextBox10.Text = Waza01(0) & " 25" & ControlChars.NewLine _
                & Waza01(1) & " 23" & ControlChars.NewLine _
                & Waza01(2) & " 23" & ControlChars.NewLine _
                & Waza01(14) & " 23" & ControlChars.NewLine _
                & Waza01(15) & " 23"
                TextBox11.Text = Waza01(6) & " 46"

            Case Waza01(4)
                TextBox10.Text = Waza01(0) & " 38" & ControlChars.NewLine _
                & Waza01(1) & " 38" & ControlChars.NewLine _
                & Waza01(2) & " 35" & ControlChars.NewLine _
                & Waza01(15) & " 38"
                TextBox11.Text = Waza01(9) & " 41" & ControlChars.NewLine _
                & Waza01(17) & " 40"

            Case Waza01(5)
                TextBox10.Text = Waza01(0) & " 35" & ControlChars.NewLine _
                & Waza01(14) & " 32" & ControlChars.NewLine _
                & Waza01(15) & " 32"
                TextBox11.Text = Waza01(10) & " 43"

            Case Waza01(6)
                TextBox10.Text = Waza01(0) & " 50" & ControlChars.NewLine _
                & Waza01(1) & " 42" & ControlChars.NewLine _
                & Waza01(2) & " 50" & ControlChars.NewLine _
                & Waza01(3) & " 46"
                TextBox11.Text = Waza01(12) & " 52" & ControlChars.NewLine _
                & Waza01(18) & " 49" & ControlChars.NewLine _
                & Waza01(20) & " 53"

            Case Waza01(7)
                TextBox10.Text = Waza01(0) & " 47" & ControlChars.NewLine _
                & Waza01(14) & " 52"
                ' Waza01(7) leads only to Waza01(18) with 45, which the Waza01(18) case mirrors in
                ' its TextBox10.
                TextBox11.Text = Waza01(18) & " 45"

            Case Waza01(8)
                TextBox10.Text = Waza01(0) & " 24"
                ' Waza01(9), Waza01(12) and Waza01(19) each show Waza01(8) in TextBox10 with 38,
                ' 48 and 63, matching this list.
                TextBox11.Text = Waza01(9) & " 38" & ControlChars.NewLine _
                & Waza01(12) & " 48" & ControlChars.NewLine _
                & Waza01(19) & " 63"

            Case Waza01(9)
                TextBox10.Text = Waza01(0) & " 38" & ControlChars.NewLine _
                & Waza01(2) & " 41" & ControlChars.NewLine _
                & Waza01(4) & " 41" & ControlChars.NewLine _
                & Waza01(8) & " 38" & ControlChars.NewLine _
                & Waza01(16) & " 35"
                ' No entries out for Waza01(9), so TextBox11 is cleared.
                TextBox11.Text = ""

            Case Waza01(10)
                TextBox10.Text = Waza01(0) & " 47" & ControlChars.NewLine _
                & Waza01(1) & " 51" & ControlChars.NewLine _
                & Waza01(5) & " 43" & ControlChars.NewLine _
                & Waza01(14) & " 47"
                TextBox11.Text = ""

            Case Waza01(11)
                TextBox10.Text = Waza01(0) & " 48" & ControlChars.NewLine _
                & Waza01(1) & " 47" & ControlChars.NewLine _
                & Waza01(14) & " 39"
                TextBox11.Text = ""

            Case Waza01(12)
                TextBox10.Text = Waza01(0) & " 53" & ControlChars.NewLine _
                & Waza01(6) & " 52" & ControlChars.NewLine _
                & Waza01(8) & " 48"
                TextBox11.Text = ""

            Case Waza01(13)
                TextBox10.Text = Waza01(0) & " 57" & ControlChars.NewLine _
                & Waza01(1) & " 52"
                TextBox11.Text = ""

            Case Waza01(14)
                TextBox10.Text = Waza01(0) & " 26" & ControlChars.NewLine _
                & Waza01(1) & " 23"
                ' The longest outgoing list in this method: eight entries, each mirrored in its
                ' target's TextBox10 with the same number. Waza01(15), for example, shows
                ' Waza01(14) with 26.
                TextBox11.Text = Waza01(3) & " 23" & ControlChars.NewLine _
                & Waza01(5) & " 32" & ControlChars.NewLine _
                & Waza01(7) & " 52" & ControlChars.NewLine _
                & Waza01(10) & " 47" & ControlChars.NewLine _
                & Waza01(11) & " 39" & ControlChars.NewLine _
                & Waza01(15) & " 26" & ControlChars.NewLine _
                & Waza01(17) & " 34" & ControlChars.NewLine _
                & Waza01(20) & " 53"

            Case Waza01(15)
                ' The only non-empty TextBox10 in this method that does not start with Waza01(0).
                ' It is reached from Waza01(1) with 30 and from Waza01(14) with 26, matching those
                ' cases' TextBox11 lists.
                TextBox10.Text = Waza01(1) & " 30" & ControlChars.NewLine _
                & Waza01(14) & " 26"
                TextBox11.Text = Waza01(3) & " 23" & ControlChars.NewLine _
                & Waza01(4) & " 38" & ControlChars.NewLine _
                & Waza01(5) & " 32" & ControlChars.NewLine _
                & Waza01(17) & " 34"

            Case Waza01(16)
                TextBox10.Text = Waza01(0) & " 44"
                TextBox11.Text = Waza01(9) & " 35"

            Case Waza01(17)
                TextBox10.Text = Waza01(0) & " 41" & ControlChars.NewLine _
                & Waza01(2) & " 40" & ControlChars.NewLine _
                & Waza01(4) & " 40" & ControlChars.NewLine _
                & Waza01(14) & " 34" & ControlChars.NewLine _
                & Waza01(15) & " 34"
                TextBox11.Text = Waza01(20) & " 49"

            Case Waza01(18)
                TextBox10.Text = Waza01(0) & " 50" & ControlChars.NewLine _
                & Waza01(1) & " 49" & ControlChars.NewLine _
                & Waza01(6) & " 49" & ControlChars.NewLine _
                & Waza01(7) & " 45"
                TextBox11.Text = ""

            Case Waza01(19)
                ' Reached from Waza01(0) with 64 and from Waza01(8) with 63, and it leads nowhere,
                ' so TextBox11 is cleared.
                TextBox10.Text = Waza01(0) & " 64" & ControlChars.NewLine _
                & Waza01(8) & " 63"
                TextBox11.Text = ""

            Case Waza01(20)
                ' Each of these five entries ends its own TextBox11 with Waza01(20) and the same
                ' number: 55 from Waza01(0), 53 from Waza01(1), Waza01(6) and Waza01(14), and 49
                ' from Waza01(17).
                TextBox10.Text = Waza01(0) & " 55" & ControlChars.NewLine _
                & Waza01(1) & " 53" & ControlChars.NewLine _
                & Waza01(6) & " 53" & ControlChars.NewLine _
                & Waza01(14) & " 53" & ControlChars.NewLine _
                & Waza01(17) & " 49"
                ' Waza01(20) leads to nothing, so TextBox11 is emptied, as it is for the last
                ' technique in Hosoken.
                TextBox11.Text = ""


        End Select

    End Sub

End Class
