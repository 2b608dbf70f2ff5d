' Works out the jewel cost of raising skill levels on the form and keeps the class-level and
' skill-level inputs from going below what is already learned. ClassNumeric looks up the skills
' tied to the class chosen in ComboBox12 and sets NumericUpDown8's floor from the lowest of them,
' or disables Button28 once all of them are at 5. ComboBox13's handler does the same for one skill
' through NumericUpDown9 and Button29. JuwelKeisan compares LearnSkill with the snapshot
' PassLearnSkill and charges only the newly gained levels. It logs the cost to TextBox14 and then
' re-snapshots, so the next call starts from the new levels. Juwel holds one calculation and is
' cleared afterwards, while SumJuwel keeps growing across calls.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Built up across JuwelKeisan's five level passes and set back to 0 at its end, so it must be
    ''' 0 when a calculation starts.
    ''' </summary>
    Private Juwel As Integer '直近の上昇に要する値
    ''' <summary>
    ''' Only ever added to in the code shown, so it holds the running total for the whole session.
    ''' </summary>
    Private SumJuwel As Integer '累積使用ジュエル値

    ''' <summary>
    ''' The lowest of the given skill levels.
    ''' </summary>
    Private Function Min(ByVal ParamArray Levels() As Integer) As Integer
        ' Seeding with the first element means a call with no arguments throws
        ' IndexOutOfRangeException; every call in ClassNumeric passes three to six values.
        ' Example: Min(3, 1, 4) keeps 3, then drops to 1, and returns 1.
        Min = Levels(0)
        For Each Level As Integer In Levels
            If Level < Min Then Min = Level
        Next
    End Function

    'クラスレベルの上昇を補助
    Private Sub ClassNumeric()

        ' SelectedItem is compared with CharaClass(1) through CharaClass(29); if it matches none
        ' of them, nothing in the Select changes, but Value is still reset below. Each case lists
        ' the skill indices tied to that class, from three to six of them.
        Select Case ComboBox12.SelectedItem
            Case CharaClass(1)
                ' Example: with LearnSkill(0)=2, LearnSkill(5)=4 and LearnSkill(17)=5, not all are
                ' 5, so the minimum becomes Min(2,4,5)+1 = 3. When all are 5, only Button28 is
                ' disabled and Minimum is left as it was; nothing here turns Button28 back on.
                If LearnSkill(0) = 5 AndAlso LearnSkill(5) = 5 AndAlso LearnSkill(17) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(0), LearnSkill(5), LearnSkill(17)) + 1
                End If
            Case CharaClass(2)
                If LearnSkill(1) = 5 AndAlso LearnSkill(4) = 5 AndAlso LearnSkill(5) = 5 AndAlso LearnSkill(18) = 5 AndAlso LearnSkill(29) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(1), LearnSkill(4), LearnSkill(5), LearnSkill(18), LearnSkill(29)) + 1
                End If
            Case CharaClass(3)
                If LearnSkill(0) = 5 AndAlso LearnSkill(3) = 5 AndAlso LearnSkill(9) = 5 AndAlso LearnSkill(15) = 5 AndAlso LearnSkill(22) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(0), LearnSkill(3), LearnSkill(9), LearnSkill(15), LearnSkill(22)) + 1
                End If
            Case CharaClass(4)
                If LearnSkill(17) = 5 AndAlso LearnSkill(18) = 5 AndAlso LearnSkill(20) = 5 AndAlso LearnSkill(22) = 5 AndAlso LearnSkill(31) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(17), LearnSkill(18), LearnSkill(20), LearnSkill(22), LearnSkill(31)) + 1
                End If
            Case CharaClass(5)
                If LearnSkill(13) = 5 AndAlso LearnSkill(19) = 5 AndAlso LearnSkill(26) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(13), LearnSkill(19), LearnSkill(26)) + 1
                End If
            Case CharaClass(6)
                If LearnSkill(4) = 5 AndAlso LearnSkill(5) = 5 AndAlso LearnSkill(13) = 5 AndAlso LearnSkill(19) = 5 AndAlso LearnSkill(26) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(4), LearnSkill(5), LearnSkill(13), LearnSkill(19), LearnSkill(26)) + 1
                End If
            Case CharaClass(7)
                If LearnSkill(19) = 5 AndAlso LearnSkill(27) = 5 AndAlso LearnSkill(29) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(19), LearnSkill(27), LearnSkill(29)) + 1
                End If
            Case CharaClass(8)
                If LearnSkill(5) = 5 AndAlso LearnSkill(7) = 5 AndAlso LearnSkill(29) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(5), LearnSkill(7), LearnSkill(29)) + 1
                End If
            Case CharaClass(9)
                If LearnSkill(2) = 5 AndAlso LearnSkill(3) = 5 AndAlso LearnSkill(7) = 5 AndAlso LearnSkill(11) = 5 AndAlso LearnSkill(15) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(2), LearnSkill(3), LearnSkill(7), LearnSkill(11), LearnSkill(15)) + 1
                End If
            Case CharaClass(10)
                If LearnSkill(10) = 5 AndAlso LearnSkill(16) = 5 AndAlso LearnSkill(18) = 5 AndAlso LearnSkill(21) = 5 AndAlso LearnSkill(22) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(10), LearnSkill(16), LearnSkill(18), LearnSkill(21), LearnSkill(22)) + 1
                End If
            Case CharaClass(11)
                If LearnSkill(2) = 5 AndAlso LearnSkill(6) = 5 AndAlso LearnSkill(12) = 5 AndAlso LearnSkill(15) = 5 AndAlso LearnSkill(24) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(2), LearnSkill(6), LearnSkill(12), LearnSkill(15), LearnSkill(24)) + 1
                End If
            Case CharaClass(12)
                If LearnSkill(1) = 5 AndAlso LearnSkill(11) = 5 AndAlso LearnSkill(13) = 5 AndAlso LearnSkill(24) = 5 AndAlso LearnSkill(26) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(1), LearnSkill(11), LearnSkill(13), LearnSkill(24), LearnSkill(26)) + 1
                End If
            Case CharaClass(13)
                If LearnSkill(6) = 5 AndAlso LearnSkill(10) = 5 AndAlso LearnSkill(17) = 5 AndAlso LearnSkill(21) = 5 AndAlso LearnSkill(24) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(6), LearnSkill(10), LearnSkill(17), LearnSkill(21), LearnSkill(24)) + 1
                End If
            Case CharaClass(14)
                If LearnSkill(0) = 5 AndAlso LearnSkill(2) = 5 AndAlso LearnSkill(15) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(0), LearnSkill(2), LearnSkill(15)) + 1
                End If
            Case CharaClass(15)
                If LearnSkill(9) = 5 AndAlso LearnSkill(12) = 5 AndAlso LearnSkill(14) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(9), LearnSkill(12), LearnSkill(14)) + 1
                End If
            Case CharaClass(16)
                If LearnSkill(0) = 5 AndAlso LearnSkill(26) = 5 AndAlso LearnSkill(28) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(0), LearnSkill(26), LearnSkill(28)) + 1
                End If
            Case CharaClass(17)
                If LearnSkill(4) = 5 AndAlso LearnSkill(8) = 5 AndAlso LearnSkill(14) = 5 AndAlso LearnSkill(20) = 5 AndAlso LearnSkill(26) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(4), LearnSkill(8), LearnSkill(14), LearnSkill(20), LearnSkill(26)) + 1
                End If
            Case CharaClass(18)
                If LearnSkill(12) = 5 AndAlso LearnSkill(13) = 5 AndAlso LearnSkill(17) = 5 AndAlso LearnSkill(21) = 5 AndAlso LearnSkill(30) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(12), LearnSkill(13), LearnSkill(17), LearnSkill(21), LearnSkill(30)) + 1
                End If
            Case CharaClass(19)
                ' One of the two classes here with six linked skills; the other is CharaClass(29).
                If LearnSkill(4) = 5 AndAlso LearnSkill(8) = 5 AndAlso LearnSkill(10) = 5 AndAlso LearnSkill(11) = 5 AndAlso LearnSkill(13) = 5 AndAlso LearnSkill(14) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(4), LearnSkill(8), LearnSkill(10), LearnSkill(11), LearnSkill(13), LearnSkill(14)) + 1
                End If
            Case CharaClass(20)
                If LearnSkill(6) = 5 AndAlso LearnSkill(16) = 5 AndAlso LearnSkill(27) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(6), LearnSkill(16), LearnSkill(27)) + 1
                End If
            Case CharaClass(21)
                If LearnSkill(5) = 5 AndAlso LearnSkill(6) = 5 AndAlso LearnSkill(27) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(5), LearnSkill(6), LearnSkill(27)) + 1
                End If
            Case CharaClass(22)
                If LearnSkill(10) = 5 AndAlso LearnSkill(14) = 5 AndAlso LearnSkill(19) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(10), LearnSkill(14), LearnSkill(19)) + 1
                End If
            Case CharaClass(23)
                If LearnSkill(16) = 5 AndAlso LearnSkill(18) = 5 AndAlso LearnSkill(21) = 5 AndAlso LearnSkill(23) = 5 AndAlso LearnSkill(25) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(16), LearnSkill(18), LearnSkill(21), LearnSkill(23), LearnSkill(25)) + 1
                End If
            Case CharaClass(24)
                If LearnSkill(0) = 5 AndAlso LearnSkill(2) = 5 AndAlso LearnSkill(7) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(0), LearnSkill(2), LearnSkill(7)) + 1
                End If
            Case CharaClass(25)
                If LearnSkill(2) = 5 AndAlso LearnSkill(14) = 5 AndAlso LearnSkill(30) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(2), LearnSkill(14), LearnSkill(30)) + 1
                End If
            Case CharaClass(26)
                If LearnSkill(28) = 5 AndAlso LearnSkill(29) = 5 AndAlso LearnSkill(31) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(28), LearnSkill(29), LearnSkill(31)) + 1
                End If
            Case CharaClass(27)
                If LearnSkill(1) = 5 AndAlso LearnSkill(22) = 5 AndAlso LearnSkill(28) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(1), LearnSkill(22), LearnSkill(28)) + 1
                End If
            Case CharaClass(28)
                If LearnSkill(1) = 5 AndAlso LearnSkill(20) = 5 AndAlso LearnSkill(23) = 5 AndAlso LearnSkill(30) = 5 AndAlso LearnSkill(31) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(1), LearnSkill(20), LearnSkill(23), LearnSkill(30), LearnSkill(31)) + 1
                End If
            Case CharaClass(29)
                If LearnSkill(3) = 5 AndAlso LearnSkill(7) = 5 AndAlso LearnSkill(8) = 5 AndAlso LearnSkill(16) = 5 AndAlso LearnSkill(20) = 5 AndAlso LearnSkill(24) = 5 Then
                    Button28.Enabled = False
                Else
                    NumericUpDown8.Minimum = Min(LearnSkill(3), LearnSkill(7), LearnSkill(8), LearnSkill(16), LearnSkill(20), LearnSkill(24)) + 1
                End If
        End Select

        ' Moving Value to the new Minimum makes the control show the lowest level it now allows,
        ' instead of keeping an older, smaller value.
        NumericUpDown8.Value = NumericUpDown8.Minimum
    End Sub

    Private Sub ComboBox13_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox13.SelectedIndexChanged

        ' Both controls are turned on first, so a skill that is not maxed re-enables them after a
        ' maxed skill had turned them off. EnabledCheck(5) and EnabledCheck(3) are kept in step
        ' with Button29 and NumericUpDown9.
        Button29.Enabled = True
        EnabledCheck(5) = True

        NumericUpDown9.Enabled = True
        EnabledCheck(3) = True

        ' From here on, a runtime error in this handler does not leave it; execution carries on
        ' with the following statement.
        On Error Resume Next

        ' SelectedIndex is used directly as the LearnSkill index, so the combo box items must be
        ' in the same order as the skill array.
        If LearnSkill(ComboBox13.SelectedIndex) = 5 Then
            Button29.Enabled = False
            EnabledCheck(5) = False
            NumericUpDown9.Enabled = False
            EnabledCheck(3) = False
            'してはいけないことをしました
        Else 'してはいけないことはしていません
            ' Example: a skill at level 2 gives a minimum of 3, so only levels above the learned
            ' one can be picked.
            NumericUpDown9.Minimum = LearnSkill(ComboBox13.SelectedIndex) + 1
        End If

        NumericUpDown9.Value = NumericUpDown9.Minimum
    End Sub


    ''' <summary>
    ''' Returns a Hashtable that maps each control's Name to the control, for every control nested
    ''' at any depth under Container; Container itself is not added.
    ''' </summary>
    Public Shared Function CreateControlCollection(ByVal Container As Control) As Hashtable
        Dim Hash As New Hashtable
        AppendControlCollection(Container, Hash)
        Return Hash
    End Function

    Private Shared Sub AppendControlCollection(ByVal Container As Control, ByVal Hash As Hashtable)
        Dim c As Control
        For Each c In Container.Controls
            ' Children are added before their parent. When two controls share a name, the one
            ' written last wins, so a parent replaces a descendant with the same name.
            If c.Controls.Count > 0 Then
                AppendControlCollection(c, Hash)
            End If
            Hash(c.Name) = c
        Next c
    End Sub

    '習得スキルの本体
    Private Sub JuwelKeisan()
        ' For each target level j from 1 to 5, the loop charges every skill whose new level
        ' reaches j and whose old level was below j. l sums the cost at that level and k counts
        ' how many skills were charged, so the discount below applies per level.
        Dim i, j As Integer
        Dim k As Integer = 0
        Dim l As Integer = 0

        For j = 1 To 5

            For i = 0 To 31

                ' Skills whose level did not rise since the last snapshot are passed over.
                If LearnSkill(i) - PassLearnSkill(i) > 0 Then

                    ' The range is half-open, (old, new]. Example: going from 1 to 3 charges j=2
                    ' and j=3 but not j=1, which was already paid.
                    If j <= LearnSkill(i) AndAlso j > PassLearnSkill(i) Then 'ジュエル上昇を伴うレベルならば

                    ' Cost per level: 10, 25, 125, then 375 or 750 at level 4 depending on
                    ' SenceOfSkill(i), then 1500 at level 5. Example: one skill from 0 to 2 on its
                    ' own costs 10 + 25 = 35.
                    Select Case j 'レベル毎に加算するジュエル数がかわる
                        Case 1
                            l = l + 10
                            k = k + 1
                        Case 2
                            l = l + 25
                            k = k + 1
                        Case 3
                            l = l + 125
                            k = k + 1
                        Case 4
                            If SenceOfSkill(i) = 1 Then
                                l = l + 375
                                k = k + 1
                            Else
                                l = l + 750
                                k = k + 1
                            End If
                        Case 5
                            l = l + 1500
                            k = k + 1
                    End Select

                    End If


                End If

            Next i

            ' The discount grows with the number of skills raised to the same level: 2 skills pay
            ' 90%, 3 pay 85%, 4 pay 80%, 5 pay 75% and 6 pay 70%. A count of 1, or of more than 6,
            ' pays full price. Example: three skills reaching level 2 give 75 × 0.85 = 63.75,
            ' which is truncated to 63.
            Select Case k
                Case 2
                    l = Math.Truncate(l * (0.9))
                Case 3
                    l = Math.Truncate(l * (0.85))
                Case 4
                    l = Math.Truncate(l * (0.8))
                Case 5
                    l = Math.Truncate(l * (0.75))
                Case 6
                    l = Math.Truncate(l * (0.7))
            End Select

            ' Clearing k and l before the next j keeps each level's discount from mixing with the
            ' others; without this, counts and costs would add up across levels.
            k = 0
            Juwel = Juwel + l
            l = 0

        Next j

        ' Added only after all five levels are summed, so the running total grows by the full cost
        ' of this raise.
        SumJuwel = SumJuwel + Juwel

        ' Logs the ComboBox14 item, the class and its level, then the cost of this raise and the
        ' running total, on two lines appended to TextBox14.
        TextBox14.AppendText(ComboBox14.SelectedItem & " " & ComboBox12.SelectedItem & "Lv " & NumericUpDown8.Value & vbNewLine & "使用ジュエル " & Juwel & "　累計ジュエル " & SumJuwel & vbNewLine)

        ' Clone gives PassLearnSkill its own array. If it shared the same array as LearnSkill,
        ' later changes would show up in both, and every later call would find no new levels to
        ' charge.
        PassLearnSkill = DirectCast(LearnSkill.Clone, Integer())

        ' At levels below 5, the class level is pushed to the next one, so the same level cannot
        ' be charged twice. At 5, Button28 is disabled and EnabledCheck(4) is updated to match.
        If NumericUpDown8.Value < 5 Then
            NumericUpDown8.Minimum = NumericUpDown8.Value + 1
        Else
            Button28.Enabled = False
            EnabledCheck(4) = False
        End If

        ' Cleared here because the next call adds onto Juwel instead of assigning it.
        Juwel = 0

        ' LearnedSkill and AutoSave run after the snapshot and the totals are updated, so they see
        ' PassLearnSkill equal to LearnSkill and the new SumJuwel.
        LearnedSkill()

        AutoSave()

    End Sub

End Class
