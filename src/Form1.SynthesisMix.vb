' Builds the second-additional-spell part of a spell synthesis screen. ComboBox3 picks a spell,
' whose cloned data array goes into Spellmix2, and that spell's number sets the lowest level
' NumericUpDown3 allows. The two radio buttons switch SelectMix between one and two additional
' spells and reset the weapon and material controls. The three level spinners copy their values
' into SkillLv1 to SkillLv3. Button1 combines these fields with Spellset, Spellmix1 and the other
' controls into a summary in TextBox1, naming each spell's school through SpellSchool.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Starts as {0}, the number Button1 treats as no spell chosen, so the summary asks for the
    ''' second spell until ComboBox3 sets it.
    ''' </summary>
    Dim Spellmix2() As Integer = {0}
    Dim SkillLv1 As Integer
    Dim SkillLv2 As Integer
    Dim SkillLv3 As Integer

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        select case ComboBox3.SelectedItem
            ' Each case takes a clone, so later changes to Spellmix2 leave the shared Spell arrays
            ' untouched; element 0 is the spell number tested below and in Button1.
            case "ヘルファイア" : Spellmix2 = Spell01.Clone
            case "生命の炎" : Spellmix2 = Spell02.Clone
            case "セルフバーニング" : Spellmix2 = Spell03.Clone
            case "エレメンタル（火）" : Spellmix2 = Spell04.Clone
            case "火の鳥" : Spellmix2 = Spell05.Clone
            case "リヴァイヴァ" : Spellmix2 = Spell06.Clone
            case "癒しの水" : Spellmix2 = Spell07.Clone
            case "ウォーターガン" : Spellmix2 = Spell08.Clone
            case "浄化の水" : Spellmix2 = Spell09.Clone
            case "エレメンタル（水）" : Spellmix2 = Spell10.Clone
            case "タイムディシーバー" : Spellmix2 = Spell11.Clone
            case "時間凍結" : Spellmix2 = Spell12.Clone
            case "ウインドカッター" : Spellmix2 = Spell13.Clone
            case "弓力倍増" : Spellmix2 = Spell14.Clone
            case "ブラッドフリーズ" : Spellmix2 = Spell15.Clone
            case "エレメンタル（風）" : Spellmix2 = Spell16.Clone
            case "ミサイルガード" : Spellmix2 = Spell17.Clone
            case "吹雪" : Spellmix2 = Spell18.Clone
            case "ロッククラッシュ" : Spellmix2 = Spell19.Clone
            case "カモフラージュ" : Spellmix2 = Spell20.Clone
            case "アースハンド" : Spellmix2 = Spell21.Clone
            case "エレメンタル（土）" : Spellmix2 = Spell22.Clone
            case "クラック" : Spellmix2 = Spell23.Clone
            case "イージスの盾" : Spellmix2 = Spell24.Clone
            case "火幻術" : Spellmix2 = Spell25.Clone
            case "氷幻術" : Spellmix2 = Spell26.Clone
            case "雷幻術" : Spellmix2 = Spell27.Clone
            case "破幻術" : Spellmix2 = Spell28.Clone
            case "睡夢術" : Spellmix2 = Spell29.Clone
            case "幻体戦士術" : Spellmix2 = Spell30.Clone
            case "エナジーボルト" : Spellmix2 = Spell31.Clone
            case "ウェポンブレス" : Spellmix2 = Spell32.Clone
            case "アーマーブレス" : Spellmix2 = Spell33.Clone
            case "スペルエンハンス" : Spellmix2 = Spell34.Clone
            case "ショックウェイヴ" : Spellmix2 = Spell35.Clone
            case "サイコブラスト" : Spellmix2 = Spell36.Clone
            case "サンライトアロー" : Spellmix2 = Spell37.Clone
            case "ムーンライトヒール" : Spellmix2 = Spell38.Clone
            case "スターライトビット" : Spellmix2 = Spell39.Clone
            case "アースライトバインド" : Spellmix2 = Spell40.Clone
            case "スターライトFS" : Spellmix2 = Spell41.Clone
            case "コズミックタイド" : Spellmix2 = Spell42.Clone
            case "防御法" : Spellmix2 = Spell43.Clone
            case "精神法" : Spellmix2 = Spell44.Clone
            case "腕力法" : Spellmix2 = Spell45.Clone
            case "生命波動" : Spellmix2 = Spell46.Clone
            case "集気法" : Spellmix2 = Spell47.Clone
            case "覚醒印" : Spellmix2 = Spell48.Clone
            ' Catches every unmatched item, including Nothing after RadioButton2 clears the
            ' selection, so Spellmix2 then holds Spell49's data.
            case else : Spellmix2 = Spell49.Clone
        End Select

        ' Spell numbers come in blocks of six, matching SpellSchool. Raising Minimum above the
        ' current value makes NumericUpDown3 raise its Value to match, which fires
        ' NumericUpDown3_ValueChanged and updates SkillLv3; lowering Minimum leaves the value
        ' alone.
        Select Case Spellmix2(0)
            Case 1, 2, 3, 4, 5, 6, 19, 20, 21, 22, 23, 24
                NumericUpDown3.Minimum = 0
            Case 7, 8, 9, 10, 11, 12
                NumericUpDown3.Minimum = 2
            ' Blocks 13-18, 25-30 and 37-42 need level 2 only when SelectMix is 0; for example,
            ' spell 26 with SelectMix 1 gives minimum 0.
            Case 13, 14, 15, 16, 17, 18, 25, 26, 27, 28, 29, 30, 37, 38, 39, 40, 41, 42
                If SelectMix = 0 Then
                    NumericUpDown3.Minimum = 2
                Else
                    NumericUpDown3.Minimum = 0
                    End If
            ' Blocks 31-36 and 43-48 are the reverse: minimum 2 only when SelectMix is 1.
            Case 31, 32, 33, 34, 35, 36, 43, 44, 45, 46, 47, 48
                If SelectMix = 1 Then
                    NumericUpDown3.Minimum = 2
                Else
                    NumericUpDown3.Minimum = 0
                End If
            Case Else
                NumericUpDown3.Minimum = 0
         
        End Select
    End Sub

    ''' <summary>
    ''' Switches to two additional spells and puts the weapon and material boxes back on their first
    ''' entries, with Spellwep and CustomPow zeroed so Button1 skips the weapon lines.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ComboBox3.Enabled = True
        NumericUpDown3.Enabled = True
        SelectMix = 1
        ComboBox4.SelectedItem = Spellweapon0(0)
        Spellwep = 0
        ComboBox5.SelectedItem = Custom(0)
        ComboBox5.Enabled = False
        CustomPow = 0
        NumericUpDown5.Enabled = False
        ' Minimum is set before Value because a Value below Minimum throws
        ' ArgumentOutOfRangeException.
        NumericUpDown5.Minimum = 0
        NumericUpDown5.Value = 0
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ComboBox3.Enabled = False
        ' Clearing the selection fires ComboBox3_SelectedIndexChanged, which falls to its Case
        ' Else; the prompt text is written afterwards so it is what the box shows.
        ComboBox3.SelectedItem = Nothing
        ComboBox3.Text = "追加術２を選択"
        NumericUpDown3.Enabled = False
        ' With SelectMix 0, Button1 neither checks nor prints the second additional spell.
        SelectMix = 0
        ComboBox4.SelectedItem = Spellweapon0(0)
        Spellwep = 0
        ComboBox5.SelectedItem = Custom(0)
        ComboBox5.Enabled = False
        CustomPow = 0
        NumericUpDown5.Enabled = False
        NumericUpDown5.Minimum = 0
        NumericUpDown5.Value = 0
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Only whole values 0 to 5 are copied; any other value, such as 6 or 2.5, leaves SkillLv1
        ' at its previous value.
        Select Case NumericUpDown1.Value
            Case 0 : SkillLv1 = 0
            Case 1 : SkillLv1 = 1
            Case 2 : SkillLv1 = 2
            Case 3 : SkillLv1 = 3
            Case 4 : SkillLv1 = 4
            Case 5 : SkillLv1 = 5
        End Select
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        ' Same mapping as NumericUpDown1, into SkillLv2; values outside 0 to 5 keep the old level.
        Select Case NumericUpDown2.Value
            Case 0 : SkillLv2 = 0
            Case 1 : SkillLv2 = 1
            Case 2 : SkillLv2 = 2
            Case 3 : SkillLv2 = 3
            Case 4 : SkillLv2 = 4
            Case 5 : SkillLv2 = 5
        End Select
    End Sub

    Private Sub NumericUpDown3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        ' Same mapping again, into SkillLv3; this also runs when ComboBox3's handler raises
        ' NumericUpDown3.Minimum above the value.
        Select Case NumericUpDown3.Value
            Case 0 : SkillLv3 = 0
            Case 1 : SkillLv3 = 1
            Case 2 : SkillLv3 = 2
            Case 3 : SkillLv3 = 3
            Case 4 : SkillLv3 = 4
            Case 5 : SkillLv3 = 5
        End Select
    End Sub

    ''' <summary>
    ''' Reports the synthesis that the tab's controls describe. A spell box left on Spell49 (number
    ''' 0) gives only the prompt of the box to fill.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Checks run in order of base spell, first additional spell, then second additional spell,
        ' so only the first missing one is reported and nothing else is written.
        If Spellset(0) = 0 Then
            TextBox1.Text = "ベース術を選択"
            Exit Sub
        ElseIf Spellmix1(0) = 0 Then
            TextBox1.Text = "追加術１を選択"
            Exit Sub
        ElseIf SelectMix = 1 AndAlso Spellmix2(0) = 0 Then
            TextBox1.Text = "追加術２を選択"
            Exit Sub
        End If

        ' The text is replaced here and the optional lines are appended after it. For example,
        ' base spell number 8 at level 3 gives "ベース術 <name> 水術 Lv3".
        TextBox1.Text = "ベース術 " & ComboBox1.Text & " " & SpellSchool(Spellset(0)) & " Lv" & SkillLv1 & vbCrLf & _
            "追加術１ " & ComboBox2.Text & " " & SpellSchool(Spellmix1(0)) & " Lv" & SkillLv2 & vbCrLf
        If SelectMix = 1 Then
            TextBox1.AppendText("追加術２ " & ComboBox3.Text & " " & SpellSchool(Spellmix2(0)) & " Lv" & SkillLv3 & vbCrLf)
        End If
        ' Weapon and material lines appear only when Spellwep is 1, and both radio buttons set it
        ' to 0.
        If Spellwep = 1 Then
            TextBox1.AppendText("術具 " & ComboBox4.Text & " Lv" & NumericUpDown5.Value & vbCrLf & _
                "補強素材 " & ComboBox5.Text & " " & CustomPow & vbCrLf)
        End If
        ' The class level and the two checkbox lines are always last, after any weapon lines.
        TextBox1.AppendText("クラスLv " & NumericUpDown4.Value & vbCrLf)
        If CheckBox1.Checked Then TextBox1.AppendText("巨人の里利用" & vbCrLf)
        If CheckBox2.Checked Then TextBox1.AppendText("１０術確保" & vbCrLf)
    End Sub

    ''' <summary>
    ''' The school of a spell number, in the blocks of six that the handlers above use.
    ''' </summary>
    Private Function SpellSchool(ByVal number As Integer) As String
        ' Case Else also catches 0 and numbers above 48, but Button1 calls this only after
        ' rejecting 0. For example, 42 gives 光術 and 43 gives 気術.
        Select Case number
            Case 1 To 6 : Return "火術"
            Case 7 To 12 : Return "水術"
            Case 13 To 18 : Return "風術"
            Case 19 To 24 : Return "土術"
            Case 25 To 30 : Return "幻術"
            Case 31 To 36 : Return "魔術"
            Case 37 To 42 : Return "光術"
            Case Else : Return "気術"
        End Select
    End Function

End Class
