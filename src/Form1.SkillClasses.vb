' Rebuilds two 32-slot flag tables whenever a class is picked in ComboBox11, and decides which
' follow-up controls are enabled. On each pick the class handler first calls ClassReset. While
' MemberSkillSet is 0, it also zeroes LearnSkill, sets that class's LearnSkill entries, unlocks
' ComboBox12 and ComboBox13, and locks Button28 and Button29. On every pick it rebuilds
' SenceOfSkill, tints the matching boxes among TextBox15 to TextBox46, stores LearnSkill's Clone
' in PassLearnSkill and calls LearnedSkill. A later pick in ComboBox12 unlocks Button28 and
' NumericUpDown8 before ClassNumeric runs, and EnabledCheck records these Enabled states as
' Booleans alongside the controls.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can bind to ComboBox11 and ComboBox12;
    ''' NumericUpDown8, Button28, Button29 and ComboBox13 are only enabled or disabled in this file.
    ''' </summary>
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Each Case CharaClass(n) below tests against this array, so an entry's position fixes which
    ''' flag set a class name receives. Only indices 1 to 38 appear in the Case lists, and a
    ''' selected item equal to none of the tested entries falls through every Case.
    ''' </summary>
    Dim CharaClass() As String = {"", "クラス1", "クラス2", "クラス3", "クラス4", "クラス5", "クラス6", "クラス7", "クラス8", "クラス9", _
        "クラス10", "クラス11", "クラス12", "クラス13", "クラス14", "クラス15", "クラス16", "クラス17", "クラス18", "クラス19", "クラス20", _
        "クラス21", "クラス22", "クラス23", "クラス24", "クラス25", "クラス26", "クラス27", "クラス28", "クラス29", "クラス30", "クラス31", _
        "クラス32", "クラス33", "クラス34", "クラス35", "クラス36", "クラス37", "クラス38"}
    ''' <summary>
    ''' Assigned from LearnSkill's Clone at the end of every ComboBox11 change; the bound of 31
    ''' gives 32 slots, indices 0 to 31, the same range the loops in this file walk.
    ''' </summary>
    Dim PassLearnSkill(31) As Integer
    ''' <summary>
    ''' Holds one 0/1 flag per index 0 to 31 for the currently selected class; a 1 at index s makes
    ''' the loop below tint the box named TextBox followed by s + 15.
    ''' </summary>
    Dim SenceOfSkill(31) As Integer
    ''' <summary>
    ''' Only read here: 0 selects the first-time branch that rebuilds LearnSkill and unlocks
    ''' ComboBox12 and ComboBox13, while any other value leaves LearnSkill and those controls
    ''' untouched.
    ''' </summary>
    Dim MemberSkillSet As Integer  '最終習得技能一覧
    ''' <summary>
    ''' Six Booleans kept alongside Enabled states set in this file: slots 0 and 1 follow ComboBox12
    ''' and ComboBox13, slot 2 follows NumericUpDown8, and slots 4 and 5 follow Button28 and
    ''' Button29; slot 3 is not written here.
    ''' </summary>
    Dim EnabledCheck(5) As Boolean

    ''' <summary>
    ''' The order of steps matters. ClassReset runs before either table is touched, LearnSkill is
    ''' filled before it is cloned, and LearnedSkill is called only after PassLearnSkill has been
    ''' assigned.
    ''' </summary>
    Private Sub ComboBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox11.SelectedIndexChanged
        ' Runs on every selection change, including ones that skip the first-time branch, so
        ' whatever it resets happens ahead of the rebuild and the tinting below.
        ClassReset()
        '転職が初めてなら
        If MemberSkillSet = 0 Then
            ' Zeroing all 32 slots first means each Case only has to set 1s; without it, flags
            ' from a previously chosen class would carry over into the new one.
            For s = 0 To 31
                LearnSkill(s) = 0
            Next
            ' Each Case sets the LearnSkill indices for that class; for example CharaClass(2) sets
            ' slots 1, 4, 5, 18 and 29 and leaves the other 27 at 0. The test compares the
            ' selected item with these strings, so ComboBox11 must hold exactly these texts for a
            ' Case to match.
            Select Case ComboBox11.SelectedItem
                Case CharaClass(1)
                    LearnSkill(0) = 1
                    LearnSkill(5) = 1
                    LearnSkill(17) = 1
                Case CharaClass(2)
                    LearnSkill(1) = 1
                    LearnSkill(4) = 1
                    LearnSkill(5) = 1
                    LearnSkill(18) = 1
                    LearnSkill(29) = 1
                Case CharaClass(3)
                    LearnSkill(0) = 1
                    LearnSkill(3) = 1
                    LearnSkill(9) = 1
                    LearnSkill(15) = 1
                    LearnSkill(22) = 1

                Case CharaClass(4)
                    LearnSkill(17) = 1
                    LearnSkill(18) = 1
                    LearnSkill(20) = 1
                    LearnSkill(22) = 1
                    LearnSkill(31) = 1
                Case CharaClass(5)
                    LearnSkill(13) = 1
                    LearnSkill(19) = 1
                    LearnSkill(26) = 1

                Case CharaClass(6)
                    LearnSkill(4) = 1
                    LearnSkill(5) = 1
                    LearnSkill(13) = 1
                    LearnSkill(19) = 1
                    LearnSkill(26) = 1

                Case CharaClass(7)
                    LearnSkill(19) = 1
                    LearnSkill(27) = 1
                    LearnSkill(29) = 1

                Case CharaClass(8)
                    LearnSkill(5) = 1
                    LearnSkill(7) = 1
                    LearnSkill(29) = 1

                Case CharaClass(9)
                    LearnSkill(2) = 1
                    LearnSkill(3) = 1
                    LearnSkill(7) = 1
                    LearnSkill(11) = 1
                    LearnSkill(15) = 1

                Case CharaClass(10)
                    LearnSkill(10) = 1
                    LearnSkill(16) = 1
                    LearnSkill(18) = 1
                    LearnSkill(21) = 1
                    LearnSkill(22) = 1

                Case CharaClass(11)
                    LearnSkill(2) = 1
                    LearnSkill(6) = 1
                    LearnSkill(12) = 1
                    LearnSkill(15) = 1
                    LearnSkill(24) = 1
                Case CharaClass(12)
                    LearnSkill(1) = 1
                    LearnSkill(11) = 1
                    LearnSkill(13) = 1
                    LearnSkill(24) = 1
                    LearnSkill(26) = 1

                Case CharaClass(13)
                    LearnSkill(6) = 1
                    LearnSkill(10) = 1
                    LearnSkill(17) = 1
                    LearnSkill(21) = 1
                    LearnSkill(24) = 1
                Case CharaClass(14)
                    LearnSkill(0) = 1
                    LearnSkill(2) = 1
                    LearnSkill(15) = 1

                Case CharaClass(15)
                    LearnSkill(9) = 1
                    LearnSkill(12) = 1
                    LearnSkill(14) = 1

                Case CharaClass(16)
                    LearnSkill(0) = 1
                    LearnSkill(26) = 1
                    LearnSkill(28) = 1
                Case CharaClass(17)
                    LearnSkill(4) = 1
                    LearnSkill(8) = 1
                    LearnSkill(14) = 1
                    LearnSkill(20) = 1
                    LearnSkill(26) = 1
                Case CharaClass(18)
                    LearnSkill(12) = 1
                    LearnSkill(13) = 1
                    LearnSkill(17) = 1
                    LearnSkill(21) = 1
                    LearnSkill(30) = 1
                Case CharaClass(19)
                    LearnSkill(4) = 1
                    LearnSkill(8) = 1
                    LearnSkill(10) = 1
                    LearnSkill(11) = 1
                    LearnSkill(13) = 1
                    LearnSkill(14) = 1
                Case CharaClass(20)

                    LearnSkill(6) = 1
                    LearnSkill(16) = 1
                    LearnSkill(27) = 1
                Case CharaClass(21)
                    LearnSkill(5) = 1
                    LearnSkill(6) = 1
                    LearnSkill(27) = 1
                Case CharaClass(22)
                    LearnSkill(10) = 1
                    LearnSkill(14) = 1
                    LearnSkill(19) = 1
                Case CharaClass(23)
                    LearnSkill(16) = 1
                    LearnSkill(18) = 1
                    LearnSkill(21) = 1
                    LearnSkill(23) = 1
                    LearnSkill(25) = 1
                Case CharaClass(24)
                    LearnSkill(0) = 1
                    LearnSkill(2) = 1
                    LearnSkill(7) = 1
                Case CharaClass(25)
                    LearnSkill(2) = 1
                    LearnSkill(14) = 1
                    LearnSkill(30) = 1

                Case CharaClass(26)
                    LearnSkill(28) = 1
                    LearnSkill(29) = 1
                    LearnSkill(31) = 1
                Case CharaClass(27)
                    LearnSkill(1) = 1
                    LearnSkill(22) = 1
                    LearnSkill(28) = 1
                Case CharaClass(28)
                    LearnSkill(1) = 1
                    LearnSkill(20) = 1
                    LearnSkill(23) = 1
                    LearnSkill(30) = 1
                    LearnSkill(31) = 1
                Case CharaClass(29)

                    LearnSkill(3) = 1
                    LearnSkill(7) = 1
                    LearnSkill(8) = 1
                    LearnSkill(16) = 1
                    LearnSkill(20) = 1
                    LearnSkill(24) = 1


                Case CharaClass(30)
                    LearnSkill(3) = 1
                    LearnSkill(5) = 1
                    LearnSkill(7) = 1
                    LearnSkill(9) = 1
                    LearnSkill(12) = 1
                    LearnSkill(15) = 1
                    LearnSkill(29) = 1

                Case CharaClass(31)
                    LearnSkill(2) = 1
                    LearnSkill(7) = 1
                    LearnSkill(12) = 1
                    LearnSkill(22) = 1
                    LearnSkill(24) = 1
                    LearnSkill(26) = 1
                    LearnSkill(29) = 1

                Case CharaClass(32)
                    LearnSkill(4) = 1
                    LearnSkill(6) = 1
                    LearnSkill(8) = 1
                    LearnSkill(11) = 1
                    LearnSkill(14) = 1
                    LearnSkill(24) = 1
                    LearnSkill(30) = 1

                Case CharaClass(33)
                    LearnSkill(2) = 1
                    LearnSkill(4) = 1
                    LearnSkill(5) = 1
                    LearnSkill(15) = 1
                    LearnSkill(16) = 1
                    LearnSkill(18) = 1
                    LearnSkill(21) = 1

                Case CharaClass(34)
                    LearnSkill(6) = 1
                    LearnSkill(10) = 1
                    LearnSkill(14) = 1
                    LearnSkill(17) = 1
                    LearnSkill(19) = 1
                    LearnSkill(22) = 1
                    LearnSkill(27) = 1

                Case CharaClass(35)
                    LearnSkill(0) = 1
                    LearnSkill(1) = 1
                    LearnSkill(4) = 1
                    LearnSkill(13) = 1
                    LearnSkill(28) = 1
                    LearnSkill(30) = 1
                    LearnSkill(31) = 1

                Case CharaClass(36)
                    LearnSkill(10) = 1
                    LearnSkill(16) = 1
                    LearnSkill(17) = 1
                    LearnSkill(18) = 1
                    LearnSkill(19) = 1
                    LearnSkill(20) = 1
                    LearnSkill(21) = 1
                Case CharaClass(37)
                    LearnSkill(0) = 1
                    LearnSkill(2) = 1
                    LearnSkill(13) = 1
                    LearnSkill(21) = 1
                    LearnSkill(22) = 1
                    LearnSkill(26) = 1
                    LearnSkill(31) = 1
                Case CharaClass(38)
                    LearnSkill(6) = 1
                    LearnSkill(17) = 1
                    LearnSkill(18) = 1
                    LearnSkill(20) = 1
                    LearnSkill(24) = 1

                    LearnSkill(26) = 1
                    LearnSkill(27) = 1

            End Select
            ' After a first-time pick, the two follow-up combo boxes are opened and EnabledCheck
            ' slots 0 and 1 follow them. Button28 and Button29 are closed, with slots 4 and 5
            ' cleared, so Button28 stays unusable until ComboBox12_SelectedIndexChanged enables it
            ' again.
            ComboBox12.Enabled = True
            ComboBox13.Enabled = True
            EnabledCheck(0) = True
            EnabledCheck(1) = True
            Button28.Enabled = False
            Button29.Enabled = False
            EnabledCheck(4) = False
            EnabledCheck(5) = False
        End If

        ' Unlike LearnSkill, SenceOfSkill is cleared and rebuilt on every selection change
        ' whatever MemberSkillSet holds, so it reflects only the class selected now.
        For s = 0 To 31
            SenceOfSkill(s) = 0
        Next
        ' These sets are independent of the LearnSkill ones and need not match. CharaClass(1) gets
        ' 0, 5, 17, 26 and 30 here but only 0, 5 and 17 above, and CharaClass(4) has 31 in
        ' LearnSkill but not here. A selected item that matches no Case leaves all 32 flags at 0,
        ' so no box is tinted.
        Select Case ComboBox11.SelectedItem
            Case CharaClass(1)
                SenceOfSkill(0) = 1
                SenceOfSkill(5) = 1
                SenceOfSkill(17) = 1
                SenceOfSkill(26) = 1
                SenceOfSkill(30) = 1
            Case CharaClass(2)
                SenceOfSkill(1) = 1
                SenceOfSkill(4) = 1
                SenceOfSkill(5) = 1
                SenceOfSkill(18) = 1
                SenceOfSkill(27) = 1
                SenceOfSkill(29) = 1
                SenceOfSkill(30) = 1
            Case CharaClass(3)
                SenceOfSkill(0) = 1
                SenceOfSkill(3) = 1
                SenceOfSkill(9) = 1
                SenceOfSkill(15) = 1
                SenceOfSkill(22) = 1
                SenceOfSkill(26) = 1
                SenceOfSkill(28) = 1
            Case CharaClass(4)
                SenceOfSkill(17) = 1
                SenceOfSkill(18) = 1
                SenceOfSkill(20) = 1
                SenceOfSkill(22) = 1
            Case CharaClass(5)
                SenceOfSkill(13) = 1
                SenceOfSkill(19) = 1
            Case CharaClass(6)
                SenceOfSkill(4) = 1
                SenceOfSkill(5) = 1
                SenceOfSkill(13) = 1
                SenceOfSkill(19) = 1
                SenceOfSkill(29) = 1
                SenceOfSkill(30) = 1
            Case CharaClass(7)
                SenceOfSkill(19) = 1
            Case CharaClass(8)
                SenceOfSkill(5) = 1
                SenceOfSkill(7) = 1
                SenceOfSkill(30) = 1
                SenceOfSkill(31) = 1
            Case CharaClass(9)
                SenceOfSkill(2) = 1
                SenceOfSkill(3) = 1
                SenceOfSkill(7) = 1
                SenceOfSkill(11) = 1
                SenceOfSkill(15) = 1
                SenceOfSkill(28) = 1
                SenceOfSkill(31) = 1
            Case CharaClass(10)
                SenceOfSkill(10) = 1
                SenceOfSkill(16) = 1
                SenceOfSkill(18) = 1
                SenceOfSkill(21) = 1
                SenceOfSkill(22) = 1
            Case CharaClass(11)
                SenceOfSkill(17) = 1
                SenceOfSkill(21) = 1
                SenceOfSkill(27) = 1
                SenceOfSkill(30) = 1
                SenceOfSkill(24) = 1
            Case CharaClass(12)
                SenceOfSkill(1) = 1
                SenceOfSkill(11) = 1
                SenceOfSkill(13) = 1
                SenceOfSkill(24) = 1
                SenceOfSkill(27) = 1
            Case CharaClass(13)
                SenceOfSkill(6) = 1
                SenceOfSkill(10) = 1
                SenceOfSkill(17) = 1
                SenceOfSkill(21) = 1
                SenceOfSkill(24) = 1
            Case CharaClass(14)
                SenceOfSkill(0) = 1
                SenceOfSkill(2) = 1
                SenceOfSkill(15) = 1
                SenceOfSkill(26) = 1
            Case CharaClass(15)
                SenceOfSkill(9) = 1
                SenceOfSkill(12) = 1
                SenceOfSkill(14) = 1
            Case CharaClass(16)
                SenceOfSkill(0) = 1
                SenceOfSkill(26) = 1
            Case CharaClass(17)
                SenceOfSkill(4) = 1
                SenceOfSkill(8) = 1
                SenceOfSkill(14) = 1
                SenceOfSkill(20) = 1
                SenceOfSkill(29) = 1
            Case CharaClass(18)
                SenceOfSkill(12) = 1
                SenceOfSkill(13) = 1
                SenceOfSkill(17) = 1
                SenceOfSkill(21) = 1
            Case CharaClass(19)
                SenceOfSkill(4) = 1
                SenceOfSkill(8) = 1
                SenceOfSkill(10) = 1
                SenceOfSkill(11) = 1
                SenceOfSkill(13) = 1
                SenceOfSkill(14) = 1
                SenceOfSkill(29) = 1
            Case CharaClass(20)
                SenceOfSkill(6) = 1
                SenceOfSkill(16) = 1
            Case CharaClass(21)
                SenceOfSkill(5) = 1
                SenceOfSkill(6) = 1
                SenceOfSkill(30) = 1
            Case CharaClass(22)
                SenceOfSkill(10) = 1
                SenceOfSkill(14) = 1
                SenceOfSkill(19) = 1
            Case CharaClass(23)
                SenceOfSkill(16) = 1
                SenceOfSkill(18) = 1
                SenceOfSkill(21) = 1
                SenceOfSkill(23) = 1
                SenceOfSkill(25) = 1
            Case CharaClass(24)
                SenceOfSkill(0) = 1
                SenceOfSkill(2) = 1
                SenceOfSkill(7) = 1
                SenceOfSkill(26) = 1
                SenceOfSkill(31) = 1
            Case CharaClass(25)
                SenceOfSkill(2) = 1
                SenceOfSkill(14) = 1

            Case CharaClass(27)
                SenceOfSkill(1) = 1
                SenceOfSkill(22) = 1
                SenceOfSkill(27) = 1
            Case CharaClass(28)
                SenceOfSkill(1) = 1
                SenceOfSkill(20) = 1
                SenceOfSkill(23) = 1
                SenceOfSkill(27) = 1

            Case CharaClass(29)
                SenceOfSkill(3) = 1
                SenceOfSkill(7) = 1
                SenceOfSkill(8) = 1
                SenceOfSkill(16) = 1
                SenceOfSkill(20) = 1
                SenceOfSkill(24) = 1
                SenceOfSkill(28) = 1
                SenceOfSkill(31) = 1
            Case CharaClass(30)
                SenceOfSkill(3) = 1
                SenceOfSkill(5) = 1
                SenceOfSkill(7) = 1
                SenceOfSkill(9) = 1
                SenceOfSkill(12) = 1
                SenceOfSkill(15) = 1
                SenceOfSkill(28) = 1
                SenceOfSkill(30) = 1
                SenceOfSkill(31) = 1
            Case CharaClass(31)
                SenceOfSkill(2) = 1
                SenceOfSkill(7) = 1
                SenceOfSkill(12) = 1
                SenceOfSkill(22) = 1
                SenceOfSkill(24) = 1
                SenceOfSkill(31) = 1
            Case CharaClass(32)
                SenceOfSkill(4) = 1
                SenceOfSkill(6) = 1
                SenceOfSkill(8) = 1
                SenceOfSkill(11) = 1
                SenceOfSkill(14) = 1
                SenceOfSkill(24) = 1
                SenceOfSkill(29) = 1
            Case CharaClass(33)
                SenceOfSkill(2) = 1
                SenceOfSkill(4) = 1
                SenceOfSkill(5) = 1
                SenceOfSkill(15) = 1
                SenceOfSkill(16) = 1
                SenceOfSkill(18) = 1
                SenceOfSkill(21) = 1
                SenceOfSkill(29) = 1
                SenceOfSkill(30) = 1
            Case CharaClass(34)
                SenceOfSkill(6) = 1
                SenceOfSkill(10) = 1
                SenceOfSkill(14) = 1
                SenceOfSkill(17) = 1
                SenceOfSkill(19) = 1
                SenceOfSkill(22) = 1
            Case CharaClass(35)
                SenceOfSkill(0) = 1
                SenceOfSkill(1) = 1
                SenceOfSkill(4) = 1
                SenceOfSkill(13) = 1
                SenceOfSkill(26) = 1
                SenceOfSkill(27) = 1
                SenceOfSkill(29) = 1
            Case CharaClass(36)
                SenceOfSkill(10) = 1
                SenceOfSkill(16) = 1
                SenceOfSkill(17) = 1
                SenceOfSkill(18) = 1
                SenceOfSkill(19) = 1
                SenceOfSkill(20) = 1
                SenceOfSkill(21) = 1
            Case CharaClass(37)
                SenceOfSkill(0) = 1
                SenceOfSkill(2) = 1
                SenceOfSkill(13) = 1
                SenceOfSkill(21) = 1
                SenceOfSkill(22) = 1
                SenceOfSkill(26) = 1
            Case CharaClass(38)
                SenceOfSkill(6) = 1
                SenceOfSkill(17) = 1
                SenceOfSkill(18) = 1
                SenceOfSkill(20) = 1
                SenceOfSkill(24) = 1
        End Select

        ' The returned Hashtable is indexed below by name strings such as TextBox15, which lets
        ' one loop reach 32 text boxes by computed name instead of through 32 separate fields.
        Dim pobj As Hashtable = CreateControlCollection(Me)
        ' Only boxes whose flag is 1 are recoloured; nothing in this loop restores the colour of
        ' boxes whose flag is 0.
        For s = 0 To 31
            If SenceOfSkill(s) = 1 Then
                ' In VB + binds tighter than &, so s + 15 is added before concatenation: s = 0
                ' gives TextBox15 and s = 31 gives TextBox46. For CharaClass(2), flags 1, 4, 5,
                ' 18, 27, 29 and 30 tint TextBox16, 19, 20, 33, 42, 44 and 45. The Hashtable
                ' indexer returns Object, so BackColor is set through late binding, and a name
                ' missing from the table yields Nothing, which makes the property set throw. The
                ' colour is RGB 255, 192, 255.
                pobj("TextBox" & s + 15).Backcolor = Color.FromArgb(255, 192, 255)
            End If
        Next

        ' Clone returns Object, which is converted implicitly on assignment to the Integer array.
        ' This runs on every change, so when the first-time branch is skipped, PassLearnSkill
        ' receives LearnSkill as it already stood rather than a freshly built class set.
        PassLearnSkill = LearnSkill.Clone
        ' Called last, after PassLearnSkill has been assigned and SenceOfSkill and the tints are
        ' final for this selection.
        LearnedSkill()

    End Sub

    ''' <summary>
    ''' A pick in ComboBox12 unlocks Button28 and NumericUpDown8 and records both in EnabledCheck,
    ''' slots 4 and 2, before ClassNumeric runs.
    ''' </summary>
    Private Sub ComboBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox12.SelectedIndexChanged
        Button28.Enabled = True
        EnabledCheck(4) = True
        NumericUpDown8.Enabled = True
        EnabledCheck(2) = True
        ' Runs with Button28 already enabled; the check below reads Button28.Enabled after this
        ' call, so any disabling done during ClassNumeric is carried into EnabledCheck(4).
        ClassNumeric()

        ' Keeps EnabledCheck(4) in step with Button28: if the button ended up disabled, the True
        ' set at the start of this handler is reverted, so the flag and the control agree when the
        ' handler returns.
        If Button28.Enabled = False Then
            EnabledCheck(4) = False
        End If
    End Sub

End Class
