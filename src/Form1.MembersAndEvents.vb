' Keeps the skill-planning state of five party members and records which location events have been
' made into orbs, with orb, extra-press and round counters and a percentage readout. LearnSkill,
' EnabledCheck and the three class combo boxes describe only the member shown in ComboBox14:
' AutoSave copies them into that member's slots, and a ComboBox14 change copies a saved member
' back or calls SkillReset for one never saved. Event entries go from EventList arrays into
' ListBox1 through ListEvent, move to ListBox2 when EventClear makes an orb, and return from
' EventReset arrays on discard, next round or world reset. EventMag, JuwelCount and BaruharuCount
' are shared by those handlers and by the Enter calculation in TextBox49. Option Strict Off lets
' Clone results (Object) be assigned to typed arrays and lets TextBox text be used in arithmetic.
Option Strict Off
Option Explicit On
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ComboBox14.SelectedItem is matched against these exact strings in Select Case, so an item
    ''' whose text differs from all five matches no case and stores or restores nothing.
    ''' </summary>
    Dim MemberSelect() As String = {"メンバー1", "メンバー2", "メンバー3", "メンバー4", "メンバー5"}
    ''' <summary>
    ''' Each member copy has indices 0 to 31, like LearnSkill and the 0 To 31 reset loops, and is
    ''' replaced by a Clone so members never share one array.
    ''' </summary>
    Dim MemberSkill1(31) As Integer
    Dim MemberSkill2(31) As Integer
    Dim MemberSkill3(31) As Integer
    Dim MemberSkill4(31) As Integer
    Dim MemberSkill5(31) As Integer
    ''' <summary>
    ''' Six flags (0 to 5) mirror EnabledCheck, one per control in order: ComboBox12, ComboBox13,
    ''' NumericUpDown8, NumericUpDown9, Button28, Button29.
    ''' </summary>
    Dim EnabledMember1(5) As Boolean
    Dim EnabledMember2(5) As Boolean
    Dim EnabledMember3(5) As Boolean
    Dim EnabledMember4(5) As Boolean
    Dim EnabledMember5(5) As Boolean
    ''' <summary>
    ''' Three slots per member, holding the SelectedIndex of ComboBox11, 12 and 13 at indices 3k,
    ''' 3k+1 and 3k+2; for example the third member (k = 2) uses 6, 7 and 8. A value of -1 means no
    ''' selection and is skipped on restore.
    ''' </summary>
    Dim MemberClassSelect() As Integer = {-1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1, -1}
    ''' <summary>
    ''' One flag per member, set by AutoSave; only a true flag lets ComboBox14 restore that member,
    ''' otherwise the member starts from SkillReset.
    ''' </summary>
    Dim SkillSave(4) As Boolean
    ''' <summary>
    ''' Takes the value of SumJuwel each time ComboBox14 changes member.
    ''' </summary>
    Dim SaveJuwel As Integer

    ''' <summary>
    ''' On Error Resume Next skips any failing step and carries on, so a partly stored member is
    ''' possible. If no case matches, nothing is stored, but ComboBox11 is still disabled at the
    ''' end, which locks the initial class once a save has run.
    ''' </summary>
    Private Sub AutoSave() 'ｵｰﾄｾｰﾌﾞ
        On Error Resume Next
        Select Case ComboBox14.SelectedItem
            Case MemberSelect(0)
                MemberSkill1 = LearnSkill.Clone
                MemberClassSelect(0) = ComboBox11.SelectedIndex
                MemberClassSelect(1) = ComboBox12.SelectedIndex
                MemberClassSelect(2) = ComboBox13.SelectedIndex
                EnabledMember1 = EnabledCheck.Clone
                SkillSave(0) = True
            Case MemberSelect(1)
                MemberSkill2 = LearnSkill.Clone
                MemberClassSelect(3) = ComboBox11.SelectedIndex
                MemberClassSelect(4) = ComboBox12.SelectedIndex
                MemberClassSelect(5) = ComboBox13.SelectedIndex
                EnabledMember2 = EnabledCheck.Clone
                SkillSave(1) = True
            Case MemberSelect(2)
                MemberSkill3 = LearnSkill.Clone
                MemberClassSelect(6) = ComboBox11.SelectedIndex
                MemberClassSelect(7) = ComboBox12.SelectedIndex
                MemberClassSelect(8) = ComboBox13.SelectedIndex
                EnabledMember3 = EnabledCheck.Clone
                SkillSave(2) = True
            Case MemberSelect(3)
                MemberSkill4 = LearnSkill.Clone
                MemberClassSelect(9) = ComboBox11.SelectedIndex
                MemberClassSelect(10) = ComboBox12.SelectedIndex
                MemberClassSelect(11) = ComboBox13.SelectedIndex
                EnabledMember4 = EnabledCheck.Clone
                SkillSave(3) = True
            Case MemberSelect(4)
                MemberSkill5 = LearnSkill.Clone
                MemberClassSelect(12) = ComboBox11.SelectedIndex
                MemberClassSelect(13) = ComboBox12.SelectedIndex
                MemberClassSelect(14) = ComboBox13.SelectedIndex
                EnabledMember5 = EnabledCheck.Clone
                SkillSave(4) = True
        End Select
        ComboBox11.Enabled = False

    End Sub

    ''' <summary>
    ''' Resets the whole party, not just the shown member: the working arrays, SumJuwel, the combo
    ''' boxes, every class slot, every stored member copy and every SkillSave flag.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        Dim i As Integer
        For i = 0 To 31
            LearnSkill(i) = 0
            PassLearnSkill(i) = 0
            SenceOfSkill(i) = 0
        Next i

        ClassReset() 'ｸﾗｽﾘｾｯﾄ

        SumJuwel = 0 'ｽｷﾙに使ったオーブの合計数をリセット
        TextBox14.Text = ""

        '上限値と数値をリセット
        NumericUpDown8.Minimum = 1
        NumericUpDown8.Value = 1
        NumericUpDown9.Minimum = 1
        NumericUpDown9.Value = 1

        'コンボボックス初期化
        ComboBox11.SelectedItem = Nothing
        ComboBox11.Text = "初期クラスを選択"
        ComboBox12.SelectedItem = Nothing
        ComboBox12.Text = "修練するクラスを選択"
        ComboBox13.SelectedItem = Nothing
        ComboBox13.Text = "修練するスキルを選択"

        '初期クラスを入力待ち以外無効に
        ComboBox11.Enabled = True
        ComboBox12.Enabled = False
        ComboBox13.Enabled = False
        NumericUpDown8.Enabled = False
        NumericUpDown9.Enabled = False
        Button28.Enabled = False
        Button29.Enabled = False

        'クラスセレクト初期化
        For i = 0 To 14
            MemberClassSelect(i) = -1
        Next

        'パーティーのスキル持ち越し初期化
        MemberSkill1 = LearnSkill.Clone
        MemberSkill2 = LearnSkill.Clone
        MemberSkill3 = LearnSkill.Clone
        MemberSkill4 = LearnSkill.Clone
        MemberSkill5 = LearnSkill.Clone
        For i = 0 To 5
            EnabledCheck(i) = False
        Next
        For i = 0 To 4
            SkillSave(i) = False
        Next

        ' If this changes the index, ComboBox14_SelectedIndexChanged runs, finds SkillSave(0)
        ' false and calls SkillReset before LearnedSkill below.
        ComboBox14.SelectedIndex = 0

        LearnedSkill() 'レベル1修得の設定
    End Sub
    ''' <summary>
    ''' Clears only the working state of the shown member. Unlike Button30 it leaves SumJuwel,
    ''' TextBox14, MemberClassSelect, the stored member copies and SkillSave as they are, so other
    ''' members' saves survive.
    ''' </summary>
    Private Sub SkillReset()
        Dim i As Integer

        For i = 0 To 31
            LearnSkill(i) = 0
            PassLearnSkill(i) = 0
            SenceOfSkill(i) = 0
        Next i

        ClassReset() 'ｸﾗｽﾘｾｯﾄ

        '右のボタンは無効(押せなくなる
        Button28.Enabled = False
        Button29.Enabled = False

        '上限値と数値をラベルのみ残してリセット
        NumericUpDown8.Minimum = 1
        NumericUpDown8.Value = 1
        NumericUpDown9.Minimum = 1
        NumericUpDown9.Value = 1

        'コンボボックス初期化
        ComboBox11.SelectedItem = Nothing
        ComboBox11.Text = "初期クラスを選択"
        ComboBox12.SelectedItem = Nothing
        ComboBox12.Text = "修練するクラスを選択"
        ComboBox13.SelectedItem = Nothing
        ComboBox13.Text = "修練するスキルを選択"

        '初期クラスを入力待ち以外無効に
        ComboBox12.Enabled = False
        ComboBox13.Enabled = False
        NumericUpDown8.Enabled = False
        NumericUpDown9.Enabled = False


        For i = 0 To 5
            EnabledCheck(i) = False
        Next
        ' ComboBox11 is enabled last so an unsaved member can pick an initial class, while
        ' everything that depends on it stays disabled.
        ComboBox11.Enabled = True

        LearnedSkill() 'レベル1修得の設定
    End Sub

    ''' <summary>
    ''' MemberSkillSet stays 1 while the combo boxes are set from code and goes back to 0 before
    ''' ClassNumeric and LearnedSkill run.
    ''' </summary>
    Private Sub ComboBox14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox14.SelectedIndexChanged
        MemberSkillSet = 1
        SaveJuwel = SumJuwel

        Select Case ComboBox14.SelectedItem

            Case MemberSelect(0)

                ' A saved member gets LearnSkill, the class selections and EnabledCheck back, and
                ' ComboBox11 is locked as AutoSave left it; an unsaved member falls to SkillReset.
                If SkillSave(0) = True Then
                    LearnSkill = MemberSkill1.Clone
                    ' Setting SelectedIndex can raise that combo box's own change event, so the
                    ' restore order ComboBox11, then 12, then 13 is kept for each member.
                    If Not MemberClassSelect(0) = -1 Then
                        ComboBox11.SelectedIndex = MemberClassSelect(0)
                    End If 'ｸﾗｽの選択があればSIを更新
                    If Not MemberClassSelect(1) = -1 Then
                        ComboBox12.SelectedIndex = MemberClassSelect(1)
                    End If
                    If Not MemberClassSelect(2) = -1 Then
                        ComboBox13.SelectedIndex = MemberClassSelect(2)
                    End If
                    EnabledCheck = EnabledMember1.Clone
                    ComboBox11.Enabled = False
                Else
                    SkillReset()
                End If

            Case MemberSelect(1)
                If SkillSave(1) = True Then
                    LearnSkill = MemberSkill2.Clone
                    If Not MemberClassSelect(3) = -1 Then
                        ComboBox11.SelectedIndex = MemberClassSelect(3)
                    End If  'ｸﾗｽの選択があればSIを更新
                    If Not MemberClassSelect(4) = -1 Then
                        ComboBox12.SelectedIndex = MemberClassSelect(4)
                    End If
                    If Not MemberClassSelect(5) = -1 Then
                        ComboBox13.SelectedIndex = MemberClassSelect(5)
                    End If
                    EnabledCheck = EnabledMember2.Clone
                    ComboBox11.Enabled = False
                Else
                    SkillReset()
                End If

            Case MemberSelect(2)
                If SkillSave(2) = True Then
                    LearnSkill = MemberSkill3.Clone
                    If Not MemberClassSelect(6) = -1 Then
                        ComboBox11.SelectedIndex = MemberClassSelect(6)
                    End If 'ｸﾗｽの選択があればSIを更新
                    If Not MemberClassSelect(7) = -1 Then
                        ComboBox12.SelectedIndex = MemberClassSelect(7)
                    End If
                    If Not MemberClassSelect(8) = -1 Then
                        ComboBox13.SelectedIndex = MemberClassSelect(8)
                    End If
                    EnabledCheck = EnabledMember3.Clone
                    ComboBox11.Enabled = False
                Else
                    SkillReset()
                End If

            Case MemberSelect(3)
                If SkillSave(3) = True Then
                    LearnSkill = MemberSkill4.Clone
                    If Not MemberClassSelect(9) = -1 Then
                        ComboBox11.SelectedIndex = MemberClassSelect(9)
                    End If     'ｸﾗｽの選択があればSIを更新
                    If Not MemberClassSelect(10) = -1 Then
                        ComboBox12.SelectedIndex = MemberClassSelect(10)
                    End If
                    If Not MemberClassSelect(11) = -1 Then
                        ComboBox13.SelectedIndex = MemberClassSelect(11)
                    End If
                    EnabledCheck = EnabledMember4.Clone
                    ComboBox11.Enabled = False
                Else
                    SkillReset()
                End If

            Case MemberSelect(4)
                If SkillSave(4) = True Then
                    LearnSkill = MemberSkill5.Clone
                    If Not MemberClassSelect(12) = -1 Then
                        ComboBox11.SelectedIndex = MemberClassSelect(12)
                    End If  'ｸﾗｽの選択があればSIを更新
                    If Not MemberClassSelect(13) = -1 Then
                        ComboBox12.SelectedIndex = MemberClassSelect(13)
                    End If
                    If Not MemberClassSelect(14) = -1 Then
                        ComboBox13.SelectedIndex = MemberClassSelect(14)
                    End If
                    EnabledCheck = EnabledMember5.Clone
                    ComboBox11.Enabled = False
                Else
                    SkillReset()
                End If
        End Select
        '以下選択キャラによる有効化処理
        If EnabledCheck(0) = True Then
            ComboBox12.Enabled = True
        Else
            ComboBox12.Enabled = False
        End If
        If EnabledCheck(1) = True Then
            ComboBox13.Enabled = True
        Else
            ComboBox13.Enabled = False
        End If
        If EnabledCheck(2) = True Then
            NumericUpDown8.Enabled = True
        Else
            NumericUpDown8.Enabled = False
        End If
        If EnabledCheck(3) = True Then
            NumericUpDown9.Enabled = True
        Else
            NumericUpDown9.Enabled = False
        End If
        If EnabledCheck(4) = True Then
            Button28.Enabled = True
        Else
            Button28.Enabled = False
        End If
        If EnabledCheck(5) = True Then
            Button29.Enabled = True
        Else
            Button29.Enabled = False
        End If

        MemberSkillSet = 0
        ClassNumeric() 'クラスごとのレベル数

        LearnedSkill() 'レベル1修得の設定
    End Sub

    Private Sub ComboBox15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox15.SelectedIndexChanged
        ListEvent()
        TextBox52.Text = ""

    End Sub


    ''' <summary>
    ''' Entries blanked by EventClear are still added as empty rows, so row positions in ListBox1
    ''' stay equal to array indices and EventClear can use SelectedIndex directly.
    ''' </summary>
    Private Sub ListEvent()
        '地点ごとにイベントを表示
        ListBox1.Items.Clear()
        Select Case ComboBox15.SelectedItem
            Case WorldMap(0)
                ListBox1.Items.AddRange(EventList1)
            Case WorldMap(1)
                ListBox1.Items.AddRange(EventList2)
            Case WorldMap(2)
                ListBox1.Items.AddRange(EventList3)
            Case WorldMap(3)
                ListBox1.Items.AddRange(EventList4)
            Case WorldMap(4)
                ListBox1.Items.AddRange(EventList5)
            Case WorldMap(5)
                ListBox1.Items.AddRange(EventList6)
            Case WorldMap(6)
                ListBox1.Items.AddRange(EventList7)
            Case WorldMap(7)
                ListBox1.Items.AddRange(EventList8)
            Case WorldMap(8)
                ListBox1.Items.AddRange(EventList9)
            Case WorldMap(9)
                ListBox1.Items.AddRange(EventList10)

        End Select
    End Sub

    ''' <summary>
    ''' ReEventMag is overwritten on every press, even when nothing is created.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        'ｵｰﾌﾞ作成を押した時
        ' Only one earlier multiplier is kept. Discarding any orb in Button33 puts back this
        ' value, not the one that belonged to that orb.
        ReEventMag = EventMag 'アニバーサリーのオーブ作成
        ' With Option Strict Off, no selection (Nothing) compares equal to "", so both a blank row
        ' and no selection take the empty first case and do nothing. An entry already made into an
        ' orb has been blanked to "", so it also lands there before any later case could match.
        Select Case ListBox1.SelectedItem
            Case ""
            Case EventList1(0), EventList2(7), EventList2(8), EventList4(1), EventList9(1), EventList9(2), EventList10(3), EventList10(5)
                EventMag = 1.5
                EventClear()
            Case EventList2(2), EventList2(3), EventList2(4), EventList3(4), EventList3(5)
                EventMag = 0.5
                EventClear()
            ' This entry also enables Button32 and starts BaruharuCount, which counts this orb
            ' plus each later Button32 press.
            Case EventList4(0)
                EventMag = 1
                EventClear()
                Button32.Enabled = True
                BaruharuCount += 1
                TextBox47.Text = BaruharuCount
            Case Else
                EventMag = 1
                EventClear()
        End Select
        TextBox52.Text = ""


    End Sub
    ''' <summary>
    ''' Marks the event at ListBox1.SelectedIndex as used for the current location and blanks its
    ''' entry by text. The loop bounds give the list sizes 7, 11, 10, 2, 6, 5, 2, 2, 3 and 6, the
    ''' same bounds Button33 and Checker use.
    ''' </summary>
    Private Sub EventClear()
        Dim j As Integer

        '作成した地点のイベント対象チェックとテキスト消去
        Select Case ComboBox15.SelectedItem
            Case WorldMap(0)
                EventCheck1(ListBox1.SelectedIndex) = True
                For j = 0 To 6
                    ' The match is by text, so any entry in the same list with the same text is
                    ' blanked too.
                    If ListBox1.SelectedItem = EventList1(j) Then EventList1(j) = ""
                Next j
            Case WorldMap(1)
                EventCheck2(ListBox1.SelectedIndex) = True
                For j = 0 To 10
                    If ListBox1.SelectedItem = EventList2(j) Then EventList2(j) = ""
                Next j
            Case WorldMap(2)
                EventCheck3(ListBox1.SelectedIndex) = True
                For j = 0 To 9
                    If ListBox1.SelectedItem = EventList3(j) Then EventList3(j) = ""
                Next j
            Case WorldMap(3)
                EventCheck4(ListBox1.SelectedIndex) = True
                For j = 0 To 1
                    If ListBox1.SelectedItem = EventList4(j) Then EventList4(j) = ""
                Next j
            Case WorldMap(4)
                EventCheck5(ListBox1.SelectedIndex) = True
                For j = 0 To 5
                    If ListBox1.SelectedItem = EventList5(j) Then EventList5(j) = ""
                Next j
            Case WorldMap(5)
                EventCheck6(ListBox1.SelectedIndex) = True
                For j = 0 To 4
                    If ListBox1.SelectedItem = EventList6(j) Then EventList6(j) = ""
                Next j
            Case WorldMap(6)
                EventCheck7(ListBox1.SelectedIndex) = True
                For j = 0 To 1
                    If ListBox1.SelectedItem = EventList7(j) Then EventList7(j) = ""
                Next j
            Case WorldMap(7)
                EventCheck8(ListBox1.SelectedIndex) = True
                For j = 0 To 1
                    If ListBox1.SelectedItem = EventList8(j) Then EventList8(j) = ""
                Next j
            Case WorldMap(8)
                EventCheck9(ListBox1.SelectedIndex) = True
                For j = 0 To 2
                    If ListBox1.SelectedItem = EventList9(j) Then EventList9(j) = ""
                Next j
            Case WorldMap(9)
                EventCheck10(ListBox1.SelectedIndex) = True
                For j = 0 To 5
                    If ListBox1.SelectedItem = EventList10(j) Then EventList10(j) = ""
                Next j
        End Select

        ' The item is copied to ListBox2 before ListEvent clears ListBox1, because clearing drops
        ' the selection and SelectedItem would then be lost.
        ListBox2.Items.Add(ListBox1.SelectedItem)
        ListEvent() 'リストボックス再表示

        JuwelCount += 1
        TextBox48.Text = JuwelCount
    End Sub

    ''' <summary>
    ''' Finds the selected ListBox2 text in every location's reset array, puts each matching entry
    ''' back into its EventList and clears its EventCheck flag. The same text in several locations
    ''' restores all of them.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        'ｵｰﾌﾞ破棄を押した時
        Dim i As Integer

        For i = 0 To 6
            If ListBox2.SelectedItem = EventReset1(i) Then EventList1(i) = EventReset1(i) : EventCheck1(i) = False
        Next i
        For i = 0 To 10
            If ListBox2.SelectedItem = EventReset2(i) Then EventList2(i) = EventReset2(i) : EventCheck2(i) = False
        Next i
        For i = 0 To 9
            If ListBox2.SelectedItem = EventReset3(i) Then EventList3(i) = EventReset3(i) : EventCheck3(i) = False
        Next i
        For i = 0 To 1
            If ListBox2.SelectedItem = EventReset4(i) Then
                EventList4(i) = EventReset4(i)
                EventCheck4(i) = False
                If i = 0 Then
                    ' Removes the extra presses as well. Example: BaruharuCount 3 and JuwelCount 5
                    ' give 5 - 3 + 1 = 3 here, and the decrement below leaves 2, so all three
                    ' counted orbs are removed.
                    JuwelCount = JuwelCount - BaruharuCount + 1
                    BaruharuCount = 0
                    Button32.Enabled = False
                    TextBox47.Text = BaruharuCount
                End If
            End If
        Next i
        For i = 0 To 5
            If ListBox2.SelectedItem = EventReset5(i) Then EventList5(i) = EventReset5(i) : EventCheck5(i) = False
        Next i
        For i = 0 To 4
            If ListBox2.SelectedItem = EventReset6(i) Then EventList6(i) = EventReset6(i) : EventCheck6(i) = False
        Next i
        For i = 0 To 1
            If ListBox2.SelectedItem = EventReset7(i) Then EventList7(i) = EventReset7(i) : EventCheck7(i) = False
        Next i
        For i = 0 To 1
            If ListBox2.SelectedItem = EventReset8(i) Then EventList8(i) = EventReset8(i) : EventCheck8(i) = False
        Next i
        For i = 0 To 2
            If ListBox2.SelectedItem = EventReset9(i) Then EventList9(i) = EventReset9(i) : EventCheck9(i) = False
        Next i
        For i = 0 To 5
            If ListBox2.SelectedItem = EventReset10(i) Then EventList10(i) = EventReset10(i) : EventCheck10(i) = False
        Next i

        ' With no item selected, nothing is removed and the counters are left alone. Items.Remove
        ' takes out the first item equal to the selection.
        If Not ListBox2.SelectedItem = Nothing Then
            EventMag = ReEventMag
            ListBox2.Items.Remove(ListBox2.SelectedItem)
            ListEvent() 'リストボックス再表示

            JuwelCount -= 1
            TextBox48.Text = JuwelCount
        End If
        TextBox52.Text = ""

    End Sub

    ''' <summary>
    ''' Counts one extra orb on both counters. The button is enabled only by creating the
    ''' EventList4(0) orb, and discard or Next disables it again.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        BaruharuCount += 1
        TextBox47.Text = BaruharuCount
        JuwelCount += 1
        TextBox48.Text = JuwelCount
        TextBox52.Text = ""
    End Sub

    ''' <summary>
    ''' Clears every event-used flag using the same per-location sizes as EventClear.
    ''' </summary>
    Private Sub Checker()
        Dim i As Integer

        For i = 0 To 6
            EventCheck1(i) = False
        Next i
        For i = 0 To 10
            EventCheck2(i) = False
        Next i
        For i = 0 To 9
            EventCheck3(i) = False
        Next i
        For i = 0 To 1
            EventCheck4(i) = False
        Next i
        For i = 0 To 5
            EventCheck5(i) = False
        Next i
        For i = 0 To 4
            EventCheck6(i) = False
        Next i
        For i = 0 To 1
            EventCheck7(i) = False
        Next i
        For i = 0 To 1
            EventCheck8(i) = False
        Next i
        For i = 0 To 2
            EventCheck9(i) = False
        Next i
        For i = 0 To 5
            EventCheck10(i) = False
        Next i

    End Sub


    ''' <summary>
    ''' Lists are restored from clones so later blanking never alters the EventReset arrays.
    ''' JuwelCount and EventMag carry into the next round; only the extra-press count, created orbs
    ''' and used flags start over.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        'Next(次の周回へ)を押した時
        EventList1 = EventReset1.Clone
        EventList2 = EventReset2.Clone
        EventList3 = EventReset3.Clone
        EventList4 = EventReset4.Clone
        EventList5 = EventReset5.Clone
        EventList6 = EventReset6.Clone
        EventList7 = EventReset7.Clone
        EventList8 = EventReset8.Clone
        EventList9 = EventReset9.Clone
        EventList10 = EventReset10.Clone
        ListBox2.Items.Clear()
        ListEvent()
        Checker()

        RoundCount += 1

        BaruharuCount = 0
        Button32.Enabled = False
        TextBox47.Text = BaruharuCount

        TextBox50.Text = RoundCount & "周目"
        TextBox51.Text = ""
        TextBox52.Text = ""

    End Sub

    Private Sub TextBox49_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox49.KeyPress
        Dim kakurantable As Decimal
        Dim kakuran As Decimal

        ' Enter and Escape are marked handled so the text box does no default action for them;
        ' Escape only clears TextBox52 below.
        If e.KeyChar = Chr(13) OrElse e.KeyChar = Chr(27) Then
            e.Handled = True
        End If

        If e.KeyChar = Chr(13) Then 'Enter
            On Error GoTo Err
            ' Non-numeric text raises an error and jumps to Err, which clears the input and the
            ' result. Each orb beyond the first takes 2 off the entry before it is divided by
            ' EventMag.
            kakurantable = (((TextBox49.Text - ((JuwelCount - 1) * 2)) / EventMag - 100) * 17.92)
            ' Since 17.92 / 1792 * 10000 = 100, the result is (value / EventMag - 100) cut to two
            ' decimals. Example: input 120, JuwelCount 1, EventMag 1 gives 20 * 17.92 = 358.4,
            ' then 358.4 / 1792 * 10000 = 2000, truncated and divided by 100, so 20 is shown.
            kakuran = Math.Truncate(kakurantable / 1792 * 10000) / 100
            TextBox49.Clear()
            TextBox49.Text = ""
            ' Results of 100 or more and negative results get fixed texts instead of a number.
            ' Exit Sub here skips the TextBox52 clear at the end.
            If kakuran >= 100 Then TextBox51.Text = "100％以上" : Exit Sub
            If kakuran < 0 Then TextBox51.Text = "ありえん" : Exit Sub
            TextBox51.Text = kakuran & "％"
            Exit Sub
Err:
            TextBox49.Clear()
            TextBox49.Text = ""
            TextBox51.Text = ""
        End If
        TextBox52.Text = ""

    End Sub

    ''' <summary>
    ''' Does everything Next does and also puts JuwelCount, BaruharuCount, RoundCount, EventMag and
    ''' ReEventMag back to their starting values, with the text boxes to match.
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        'Reset(世界をリセット)を押した時
        EventList1 = EventReset1.Clone
        EventList2 = EventReset2.Clone
        EventList3 = EventReset3.Clone
        EventList4 = EventReset4.Clone
        EventList5 = EventReset5.Clone
        EventList6 = EventReset6.Clone
        EventList7 = EventReset7.Clone
        EventList8 = EventReset8.Clone
        EventList9 = EventReset9.Clone
        EventList10 = EventReset10.Clone
        ListBox2.Items.Clear()
        ListEvent()
        Checker()

        JuwelCount = 0
        BaruharuCount = 0
        RoundCount = 1
        EventMag = 1
        ReEventMag = 1
        TextBox47.Text = "0"
        TextBox48.Text = "0"
        TextBox50.Text = "1周目"
        TextBox51.Text = ""
        TextBox52.Text = ""

    End Sub
End Class
