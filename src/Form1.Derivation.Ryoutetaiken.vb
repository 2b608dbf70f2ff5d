' Fills two text boxes with a fixed table of related entries for whichever name is picked in
' ComboBox10. Waza07 holds the twenty names; Ryoutetaiken compares the combo box selection against
' them and writes one name-and-number line per related entry into TextBox10 and TextBox11. Every
' number is a literal in the code, so the method keeps no state beyond the name array. It rewrites
' both boxes on each call, so it must run again whenever the selection changes.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index order matters more than the text: every case label and every listed entry refers to a
    ''' name by its position here, so reordering the array changes both what matches and what is
    ''' shown. The names must also stay distinct, because Select Case takes the first matching case.
    ''' </summary>
    Dim Waza07() As String = {"両手大剣技1", "両手大剣技2", "両手大剣技3", "両手大剣技4", "両手大剣技5", "両手大剣技6", "両手大剣技7", "両手大剣技8", _
        "両手大剣技9", "両手大剣技10", "両手大剣技11", "両手大剣技12", "両手大剣技13", "両手大剣技14", "両手大剣技15", "両手大剣技16", "両手大剣技17", _
        "両手大剣技18", "両手大剣技19", "両手大剣技20"}
#Region "コンポーネント"

#End Region
#Region "天迦陀護陣"
    ''' <summary>
    ''' Each case writes both boxes, even when one of them gets an empty string, so text left over
    ''' from the previous selection never remains. Each box gets lines of the form "name number",
    ''' joined with vbCrLf and with no trailing line break.
    ''' </summary>
    Private Sub Ryoutetaiken()
        ' Case labels are array reads checked in order at run time. The combo box items must be
        ' the same strings as Waza07 for a match. If nothing matches, no branch runs and both
        ' boxes keep whatever they showed before.
        Select Case ComboBox10.SelectedItem
            ' This is the only case that blanks TextBox10; every other case lists Waza07(0) first
            ' in TextBox10.
            Case Waza07(0) '天迦陀護陣は、弱点等はありません。
                TextBox10.Text = ""
                ' Lists all nineteen other names. Each number here equals the number that the
                ' other name's own case gives for Waza07(0) in TextBox10; for example, Waza07(6)
                ' is 66 here, and Case Waza07(6) writes "Waza07(0) 66".
                TextBox11.Text = Waza07(1) & " 28" & vbCrLf & Waza07(2) & " 21" & vbCrLf & Waza07(3) & " 35" & vbCrLf & Waza07(4) & " 47" & vbCrLf & Waza07(5) & " 45" & vbCrLf & Waza07(6) & " 66" & vbCrLf & Waza07(7) & " 63" & vbCrLf & Waza07(8) & " 15" & vbCrLf & Waza07(9) & " 28" & vbCrLf & Waza07(10) & " 25" & vbCrLf & Waza07(11) & " 37" & vbCrLf & Waza07(12) & " 52" & vbCrLf & Waza07(13) & " 59" & vbCrLf & Waza07(14) & " 27" & vbCrLf & Waza07(15) & " 29" & vbCrLf & Waza07(16) & " 38" & vbCrLf & Waza07(17) & " 50" & vbCrLf & Waza07(18) & " 53" & vbCrLf & Waza07(19) & " 61"
            Case Waza07(1) 'ツメ
                ' Entries mirror across cases: this case lists Waza07(2) with 28 in TextBox10, and
                ' Case Waza07(2) lists Waza07(1) with 28 in TextBox11. Changing a number on one
                ' side without changing its counterpart breaks that correspondence.
                TextBox10.Text = Waza07(0) & " 28" & vbCrLf & Waza07(2) & " 28" & vbCrLf & Waza07(3) & " 28" & vbCrLf & Waza07(11) & " 28" & vbCrLf & Waza07(15) & " 28" & vbCrLf & Waza07(16) & " 28"
                TextBox11.Text = Waza07(11) & " 34" & vbCrLf & Waza07(14) & " 25"
            Case Waza07(2) 'ちから
                TextBox10.Text = Waza07(0) & " 21" & vbCrLf & Waza07(15) & " 19"
                TextBox11.Text = Waza07(1) & " 28" & vbCrLf & Waza07(3) & " 29" & vbCrLf & Waza07(6) & " 55" & vbCrLf & Waza07(7) & " 58" & vbCrLf & Waza07(8) & " 18" & vbCrLf & Waza07(15) & " 27" & vbCrLf & Waza07(16) & " 35" & vbCrLf & Waza07(19) & " 56"
            Case Waza07(3) '守り
                TextBox10.Text = Waza07(0) & " 35" & vbCrLf & Waza07(2) & " 29" & vbCrLf & Waza07(11) & " 29" & vbCrLf & Waza07(15) & " 32" & vbCrLf & Waza07(19) & " 32"
                TextBox11.Text = Waza07(1) & " 28" & vbCrLf & Waza07(11) & " 34" & vbCrLf & Waza07(15) & " 27" & vbCrLf & Waza07(16) & " 35" & vbCrLf & Waza07(19) & " 56"
            Case Waza07(4) '法術
                TextBox10.Text = Waza07(0) & " 47" & vbCrLf & Waza07(12) & " 43"
                TextBox11.Text = Waza07(12) & " 47" & vbCrLf & Waza07(15) & " 27"
            Case Waza07(5) 'おとり
                TextBox10.Text = Waza07(0) & " 45" & vbCrLf & Waza07(14) & " 41" & vbCrLf & Waza07(16) & " 41" & vbCrLf & Waza07(17) & " 41" & vbCrLf & Waza07(18) & " 41"
                TextBox11.Text = Waza07(13) & " 49"
            Case Waza07(6) 'シャドー
                TextBox10.Text = Waza07(0) & " 66" & vbCrLf & Waza07(2) & " 55" & vbCrLf & Waza07(7) & " 60" & vbCrLf & Waza07(12) & " 66" & vbCrLf & Waza07(19) & " 60"
                ' Along with Case Waza07(13), one of two cases that clear TextBox11.
                TextBox11.Text = ""
            Case Waza07(7) 'カゲ
                TextBox10.Text = Waza07(0) & " 63" & vbCrLf & Waza07(2) & " 58" & vbCrLf & Waza07(14) & " 63" & vbCrLf & Waza07(16) & " 63" & vbCrLf & Waza07(17) & " 63" & vbCrLf & Waza07(18) & " 53"
                TextBox11.Text = Waza07(6) & " 60" & vbCrLf & Waza07(18) & " 51" & vbCrLf & Waza07(19) & " 61"
            Case Waza07(8) '魔
                TextBox10.Text = Waza07(0) & " 15" & vbCrLf & Waza07(2) & " 18" & vbCrLf & Waza07(10) & " 18"
                TextBox11.Text = Waza07(9) & " 25" & vbCrLf & Waza07(10) & " 22"
            Case Waza07(9)  '天趨華
                TextBox10.Text = Waza07(0) & " 28" & vbCrLf & Waza07(8) & " 25"
                TextBox11.Text = Waza07(12) & " 47" & vbCrLf & Waza07(13) & " 54"
            Case Waza07(10) '積乱覇
                TextBox10.Text = Waza07(0) & " 25" & vbCrLf & Waza07(8) & " 22"
                TextBox11.Text = Waza07(8) & " 18" & vbCrLf & Waza07(11) & " 34"
            Case Waza07(11) '乱れ突き
                TextBox10.Text = Waza07(0) & " 37" & vbCrLf & Waza07(1) & " 34" & vbCrLf & Waza07(3) & " 34" & vbCrLf & Waza07(10) & " 34" & vbCrLf & Waza07(15) & " 34"
                TextBox11.Text = Waza07(1) & " 28" & vbCrLf & Waza07(3) & " 29" & vbCrLf & Waza07(13) & " 59" & vbCrLf & Waza07(15) & " 27" & vbCrLf & Waza07(19) & " 56"
            Case Waza07(12) '食らい尽くし
                TextBox10.Text = Waza07(0) & " 52" & vbCrLf & Waza07(4) & " 47" & vbCrLf & Waza07(9) & " 47" & vbCrLf & Waza07(16) & " 47"
                TextBox11.Text = Waza07(4) & " 43" & vbCrLf & Waza07(6) & " 66" & vbCrLf & Waza07(13) & " 49"
            Case Waza07(13) '震嵐魔
                TextBox10.Text = Waza07(0) & " 59" & vbCrLf & Waza07(5) & " 49" & vbCrLf & Waza07(9) & " 54" & vbCrLf & Waza07(11) & " 59" & vbCrLf & Waza07(12) & " 49" & vbCrLf & Waza07(14) & " 59" & vbCrLf & Waza07(16) & " 59" & vbCrLf & Waza07(17) & " 59"
                TextBox11.Text = ""
            Case Waza07(14) 'かげ連れ
                TextBox10.Text = Waza07(0) & " 27" & vbCrLf & Waza07(1) & " 25"
                TextBox11.Text = Waza07(5) & " 41" & vbCrLf & Waza07(7) & " 63" & vbCrLf & Waza07(13) & " 59" & vbCrLf & Waza07(16) & " 32" & vbCrLf & Waza07(17) & " 46" & vbCrLf & Waza07(18) & " 52"
            Case Waza07(15) 'しのび
                TextBox10.Text = Waza07(0) & " 29" & vbCrLf & Waza07(2) & " 27" & vbCrLf & Waza07(3) & " 27" & vbCrLf & Waza07(4) & " 27" & vbCrLf & Waza07(11) & " 27" & vbCrLf & Waza07(16) & " 27" & vbCrLf & Waza07(19) & " 27"
                ' The mirror holds here as well: Waza07(2) with 19 matches the "Waza07(15) 19"
                ' entry in TextBox10 under Case Waza07(2).
                TextBox11.Text = Waza07(1) & " 28" & vbCrLf & Waza07(2) & " 19" & vbCrLf & Waza07(3) & " 32" & vbCrLf & Waza07(11) & " 34" & vbCrLf & Waza07(16) & " 35" & vbCrLf & Waza07(17) & " 46"
            Case Waza07(16) 'はんどう
                TextBox10.Text = Waza07(0) & " 38" & vbCrLf & Waza07(2) & " 35" & vbCrLf & Waza07(3) & " 35" & vbCrLf & Waza07(14) & " 32" & vbCrLf & Waza07(15) & " 35" & vbCrLf & Waza07(17) & " 35" & vbCrLf & Waza07(19) & " 35"
                TextBox11.Text = Waza07(1) & " 28" & vbCrLf & Waza07(5) & " 41" & vbCrLf & Waza07(7) & " 63" & vbCrLf & Waza07(12) & " 47" & vbCrLf & Waza07(13) & " 59" & vbCrLf & Waza07(15) & " 27" & vbCrLf & Waza07(17) & " 46" & vbCrLf & Waza07(18) & " 48"
            Case Waza07(17) '瞬撃
                TextBox10.Text = Waza07(0) & " 50" & vbCrLf & Waza07(14) & " 46" & vbCrLf & Waza07(15) & " 46" & vbCrLf & Waza07(16) & " 46" & vbCrLf & Waza07(18) & " 42"
                TextBox11.Text = Waza07(5) & " 41" & vbCrLf & Waza07(7) & " 63" & vbCrLf & Waza07(13) & " 59" & vbCrLf & Waza07(16) & " 35" & vbCrLf & Waza07(18) & " 48"
            Case Waza07(18) 'やすらぎ
                TextBox10.Text = Waza07(0) & " 53" & vbCrLf & Waza07(7) & " 51" & vbCrLf & Waza07(14) & " 52" & vbCrLf & Waza07(16) & " 48" & vbCrLf & Waza07(17) & " 48"
                ' Waza07(7) with 53 here corresponds to the "Waza07(18) 53" entry in TextBox10
                ' under Case Waza07(7). Waza07(18) with 51 in that case's TextBox11 corresponds to
                ' "Waza07(7) 51" in TextBox10 just above.
                TextBox11.Text = Waza07(5) & " 41" & vbCrLf & Waza07(7) & " 53" & vbCrLf & Waza07(17) & " 42"
            Case Waza07(19) 'トラ
                TextBox10.Text = Waza07(0) & " 61" & vbCrLf & Waza07(2) & " 56" & vbCrLf & Waza07(3) & " 56" & vbCrLf & Waza07(7) & " 61" & vbCrLf & Waza07(11) & " 56"
                ' Last case, for the final array index 19. Adding a name to Waza07 would also need
                ' a new case here, plus entries in the other cases, before that name shows
                ' anything.
                TextBox11.Text = Waza07(3) & " 32" & vbCrLf & Waza07(6) & " 60" & vbCrLf & Waza07(15) & " 27" & vbCrLf & Waza07(16) & " 35"
        End Select
    End Sub
#End Region
End Class
