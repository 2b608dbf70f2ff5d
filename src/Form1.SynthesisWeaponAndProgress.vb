' Tracks a character's rank points, shows rank, progress and battle-count hints, and works out the
' effect values of a chosen spell weapon and its synthesis material. Picking a character in
' ComboBox6 sets Point, resets Rank, BattleWin and SamaS, and enables the progress controls.
' Keisan then recomputes Rank from Point after each battle, recolors and rewrites TextBox3, and
' keeps a snapshot in the Back arrays while BackOn is False. ComboBox4 sorts the weapon into a
' usage group and resets the material choice in ComboBox5, whose handler turns the material into
' CustomPow. The radio buttons each fill TextBox4 with a fixed enemy list.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ComboBox6 items are compared to these exact strings. Index n picks the nth starting Point
    ''' and image in ComboBox6's handler, so renaming or reordering entries changes which branch
    ''' matches.
    ''' </summary>
    Dim MainChara() As String = {"キャラ１", "キャラ２", "キャラ３", "キャラ４", "キャラ５", "キャラ６", "キャラ７", "キャラ８"}
    ''' <summary>
    ''' Decimal, so the progress division is done in decimal arithmetic. Keisan reads Point but
    ''' never changes it, so a caller must update Point before calling Keisan.
    ''' </summary>
    Dim Point As Decimal
    Dim Rank As Integer = 1
    Dim BattleWin As Integer
    Dim SamaS As Integer
    ''' <summary>
    ''' Progress as a percentage of 1792 points, truncated (not rounded) to two decimal places.
    ''' </summary>
    Dim PAdvance As Decimal
    ''' <summary>
    ''' While False, each Keisan call overwrites slot 5 of the Back arrays with the state before
    ''' that battle.
    ''' </summary>
    Dim BackOn As Boolean
    Dim BackCnt As Integer
    Dim BackPush As Integer
    ''' <summary>
    ''' Six slots, indexes 0 to 5. In this file only slot 5 is written, by Keisan.
    ''' </summary>
    Dim BackPoint(5) As Decimal
    Dim BackBattleWin(5) As Integer
    Dim BackSamaS(5) As Integer
    Dim QSave(2) As Decimal
    Dim QSaveChara As Object

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        Dim swep As Object
        swep = ComboBox4.SelectedItem


        ' swep is Object, so the = comparison is resolved at run time against exact text. A weapon
        ' that matches no group leaves Spellwep unchanged but still gets the CustomPow and
        ' ComboBox5 reset at the end.
        If swep = "未使用" Then
            '未使用

            Spellwep = 0
            CustomPow = 0
            NumericUpDown5.Enabled = False
            ' Minimum is lowered before Value is set. If an earlier SelectMix = 1 choice left
            ' Minimum at 2, assigning 0 first would throw ArgumentOutOfRangeException.
            NumericUpDown5.Minimum = 0
            NumericUpDown5.Value = 0


        ElseIf swep = "大地の剣" _
            OrElse swep = "水竜剣" _
            OrElse swep = "アイスソード" _
            OrElse swep = "君主の大斧" _
            OrElse swep = "ウコムの鉾" _
            OrElse swep = "翼の槍" Then
            '攻撃毎に消費

            Spellwep = 1
            ' These consumption groups lock the material box, while the mag and per-attack groups
            ' enable it. The unused branch leaves ComboBox5.Enabled as it was.
            ComboBox5.Enabled = False
            NumericUpDown5.Enabled = True
            NumericUpDown5.Minimum = 0
            NumericUpDown5.Value = 0

        ElseIf swep = "大陸蛇の杖" _
                OrElse swep = "メイジスタッフ" Then
            '戦闘終了時に使用

            Spellwep = 1
            ComboBox5.Enabled = False
            NumericUpDown5.Enabled = True
            ' With SelectMix = 1, raising Minimum to 2 makes NumericUpDown lift a lower Value to
            ' 2, so no Value assignment is needed. A SelectMix other than 0 or 1 leaves both
            ' bounds untouched.
            If SelectMix = 1 Then
                NumericUpDown5.Minimum = 2
            ElseIf SelectMix = 0 Then
                NumericUpDown5.Minimum = 0
                NumericUpDown5.Value = 0
            End If

        ElseIf swep = "炎のロッド" _
            OrElse swep = "幻獣剣" _
            OrElse swep = "フランベルジュ" _
            OrElse swep = "竜槍ケレンドロウズ" _
            OrElse swep = "竜槍マリストリク" Then
            'マグ使用

            Spellwep = 1
            ' Minimum and Value are not touched here, so NumericUpDown5 keeps whatever bounds the
            ' previous weapon left.
            ComboBox5.Enabled = True
            NumericUpDown5.Enabled = True

        ElseIf swep = "オウルの杖" _
            OrElse swep = "ブリムスラーブス" Then
            '攻撃毎に使用

            Spellwep = 1
            ComboBox5.Enabled = True
            NumericUpDown5.Enabled = True
            If SelectMix = 1 Then
                NumericUpDown5.Minimum = 2
            ElseIf SelectMix = 0 Then
                NumericUpDown5.Minimum = 0
                NumericUpDown5.Value = 0
            End If

        End If


        ' CustomPow is zeroed first. If selecting Custom(0) changes ComboBox5's index, that
        ' handler runs and sets CustomPow again from the item, so the final value is whatever
        ' Custom(0) maps to.
        CustomPow = 0
        ComboBox5.SelectedItem = Custom(0)

    End Sub

    ''' <summary>
    ''' Maps the selected material to a push value: 0 for no change, 1, 2 or 3 for the three push
    ''' kinds, or -1 to -5. A material in no list leaves CustomPow at its previous value.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        Dim swep As Object
        swep = ComboBox5.SelectedItem

        If swep = "なし" _
            OrElse swep = "リガウ鋼" _
            OrElse swep = "廃石（１）" _
            OrElse swep = "－－－－－－" Then
            'なし、押し変化無し

            '◎0（押し変化なし）

            CustomPow = 0

        ElseIf swep = "青銅" _
            OrElse swep = "ローザリア鋼" _
            OrElse swep = "ヴェルニー" _
            OrElse swep = "蒼鉛" _
            OrElse swep = "純金" _
            OrElse swep = "魔草の種子" _
            OrElse swep = "ペギークリスタル" _
            OrElse swep = "甲獣のカラ" _
            OrElse swep = "鋼糸（こうし）" _
            OrElse swep = "怪魚の石鱗" _
            OrElse swep = "精霊銀プレート" Then
            '押し恐竜

            '◎1（押し恐竜）

            CustomPow = 1


        ElseIf swep = "自然銀" _
            OrElse swep = "ガーラル" _
            OrElse swep = "廃石（２）" _
            OrElse swep = "白青" _
            OrElse swep = "樹精結晶" _
            OrElse swep = "奇岩獣の外皮" Then
            '押し生物

            '◎2（押し生物）

            CustomPow = 2

        ElseIf swep = "エレクトラム" _
            OrElse swep = "粘糸" Then
            '押し虫

            '◎3（押し虫）

            CustomPow = 3

        ElseIf swep = "南方鉄" _
            OrElse swep = "廃石（３）" _
            OrElse swep = "朱砂" _
            OrElse swep = "デッドストーン" _
            OrElse swep = "黒鋼" _
            OrElse swep = "魔獣の牙" _
            OrElse swep = "風切" _
            OrElse swep = "ウィンドシェル" Then
            'マイナス値

            '◎-1（マイナス１）

            CustomPow = -1


        ElseIf swep = "廃石（４）" _
            OrElse swep = "エレメンタルコア" _
            OrElse swep = "隕鉄" Then
            'マイナス値

            '◎-2（マイナス２）

            CustomPow = -2


        ElseIf swep = "白鉄鉱" _
            OrElse swep = "強化翼片" _
            OrElse swep = "冥界毒爪" Then
            'マイナス値

            '◎-3（マイナス３）

            CustomPow = -3


        ElseIf swep = "廃石（５）" _
            OrElse swep = "廃石（７）" _
            OrElse swep = "ダーククリスタル" _
            OrElse swep = "アビスクリスタル" Then
            'マイナス値

            '◎-4（マイナス４）

            CustomPow = -4

        ElseIf swep = "廃石（６）" Then

            '◎-5（マイナス５）

            CustomPow = -5
        End If

    End Sub

    ''' <summary>
    ''' Starts tracking a new character. Point comes from the chosen entry, while rank, win count
    ''' and SamaS restart, so any progress already counted is dropped.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged

        If ComboBox6.SelectedItem = MainChara(0) Then
            ' All eight starting values are below 256, so the fixed Rank = 1 below agrees with the
            ' first band in Keisan.
            Point = 25
            PictureBox1.Image = My.Resources.chara01
        ElseIf ComboBox6.SelectedItem = MainChara(1) Then
            Point = 0
            PictureBox1.Image = My.Resources.chara02
        ElseIf ComboBox6.SelectedItem = MainChara(2) Then
            Point = 100
            PictureBox1.Image = My.Resources.chara03
        ElseIf ComboBox6.SelectedItem = MainChara(3) Then
            Point = 175
            PictureBox1.Image = My.Resources.chara04
        ElseIf ComboBox6.SelectedItem = MainChara(4) Then
            Point = 100
            PictureBox1.Image = My.Resources.chara05
        ElseIf ComboBox6.SelectedItem = MainChara(5) Then
            Point = 150
            PictureBox1.Image = My.Resources.chara06
        ElseIf ComboBox6.SelectedItem = MainChara(6) Then
            Point = 175
            PictureBox1.Image = My.Resources.chara07
        ElseIf ComboBox6.SelectedItem = MainChara(7) Then
            Point = 150
            PictureBox1.Image = My.Resources.chara08
        End If

        Rank = 1


        BattleWin = 0
        TextBox2.Text = ""
        SamaS = 0
        ' SamaS is reset to 0 and shown with the counter suffix.
        TextBox5.Text = SamaS & " 匹"


        If CheckBox3.Checked Then

            ' Same boss handling as at the end of Keisan. Boss Place9(5) clears the boss selection
            ' and disables its fields. Any other boss pins NumericUpDown7 to the current Rank.
            If ComboBox7.SelectedItem = Place9(5) Then
                CheckBox3.Checked = False
                ComboBox7.SelectedItem = Nothing
                ComboBox7.Text = "ボス名を選択"
                TextBox6.Text = ""
                TextBox8.Text = ""
                TextBox6.Enabled = False
                TextBox7.Enabled = False
                TextBox8.Enabled = False

            Else
                ' NumericUpDown pushes the opposite bound when one bound crosses it, so either
                ' order ends with Minimum = Maximum = Value = Rank.
                NumericUpDown7.Maximum = Rank
                NumericUpDown7.Minimum = Rank
                NumericUpDown7.Value = Rank
            End If

        End If

        ' Example: Point 175 gives 175/1792 = 0.09765625, times 10000 = 976.5625, truncated to
        ' 976, divided by 100 = 9.76 %.
        PAdvance = Math.Truncate(Point / 1792 * 10000) / 100
        TextBox3.Text = "進行度 " & PAdvance & " ％" & vbCrLf & _
                    "ランク " & Rank & vbCrLf & _
                    "ランクポイント " & Point & vbCrLf

        ' Unlocks the progress buttons once a character exists. Button11 is not in this set and
        ' keeps its state.
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = True
        Button8.Enabled = True
        Button9.Enabled = True
        Button10.Enabled = True

        Button12.Enabled = True
        Button13.Enabled = True
        Button14.Enabled = True
        Button15.Enabled = True
        Button16.Enabled = True

        Button17.Enabled = True
        Button18.Enabled = True

        TextBox2.Enabled = True
        TextBox3.Enabled = True
        TextBox5.Enabled = True

        ' Restores the rank-1 colors so the box matches Keisan's first band after a reset.
        TextBox3.BackColor = Color.FromArgb(255, 255, 255)
        TextBox3.ForeColor = Color.FromArgb(0, 0, 0)

    End Sub


    ''' <summary>
    ''' Recomputes rank and display after a battle, using the Point value the caller has already
    ''' updated. It increments BattleWin itself, so it must run exactly once per won battle.
    ''' </summary>
    Private Sub Keisan()

        'ポイント更新処理（戦闘毎）

        Button19.Enabled = True
        ' Each counted battle enables Button19 and disables Button20.
        Button20.Enabled = False


        ' BattleWin + 1 stores the count this call is about to reach at the increment below, so
        ' the snapshot's win count matches the post-battle count.
        If BackOn = False Then
            BackPoint(5) = Point
            BackBattleWin(5) = BattleWin + 1
            BackSamaS(5) = SamaS
        Else
            'すでに有り（何もしない）
        End If


        'ランク判定

        If Point < 256 Then
            'ランク１（白）

            Rank = 1

            ' Bands are 256 points wide, so Rank = floor(Point / 256) + 1 while Point is below
            ' 2304. For example, Point 600 falls in 512–767, giving Rank 3. Negative or fractional
            ' values such as 255.5 still land in rank 1.
            TextBox3.BackColor = Color.FromArgb(255, 255, 255)
            TextBox3.ForeColor = Color.FromArgb(0, 0, 0)

        ElseIf Point >= 256 AndAlso Point < 512 Then
            'ランク２（黄）

            Rank = 2

            TextBox3.BackColor = Color.FromArgb(255, 204, 0)
            TextBox3.ForeColor = Color.FromArgb(0, 0, 0)

        ElseIf Point >= 512 AndAlso Point < 768 Then
            'ランク３（橙）

            Rank = 3

            TextBox3.BackColor = Color.FromArgb(255, 153, 0)
            TextBox3.ForeColor = Color.FromArgb(0, 0, 0)

        ElseIf Point >= 768 AndAlso Point < 1024 Then
            'ランク４（桃）

            Rank = 4

            TextBox3.BackColor = Color.FromArgb(255, 153, 255)
            TextBox3.ForeColor = Color.FromArgb(0, 0, 0)

        ElseIf Point >= 1024 AndAlso Point < 1280 Then
            'ランク５（紫）

            Rank = 5

            TextBox3.BackColor = Color.FromArgb(255, 102, 255)
            TextBox3.ForeColor = Color.FromArgb(0, 0, 0)

        ElseIf Point >= 1280 AndAlso Point < 1536 Then
            'ランク６（青）

            Rank = 6

            TextBox3.BackColor = Color.FromArgb(255, 51, 255)
            TextBox3.ForeColor = Color.FromArgb(0, 0, 0)

        ElseIf Point >= 1536 AndAlso Point < 1792 Then
            'ランク７（赤）

            Rank = 7

            ' Rank 7 switches to white text on red, and rank 8 uses the same pair.
            TextBox3.BackColor = Color.FromArgb(255, 0, 0)
            TextBox3.ForeColor = Color.FromArgb(255, 255, 255)

        ElseIf Point >= 1792 AndAlso Point < 2048 Then
            'ランク８（銀）

            Rank = 8

            TextBox3.BackColor = Color.FromArgb(255, 0, 0)
            TextBox3.ForeColor = Color.FromArgb(255, 255, 255)

        ElseIf Point >= 2048 AndAlso Point < 2304 Then
            'ランク９（金）

            Rank = 9

            ' Rank 9 and above return to the rank-1 black-on-white colors.
            TextBox3.BackColor = Color.FromArgb(255, 255, 255)
            TextBox3.ForeColor = Color.FromArgb(0, 0, 0)

        ElseIf Point = 2304 Then
            'ランク10（潜在）

            Rank = 10

            ' Only Point exactly equal to 2304 reaches rank 10. A value such as 2304.5 falls to
            ' the next branch and is shown as rank 9.
            TextBox3.BackColor = Color.FromArgb(255, 255, 255)
            TextBox3.ForeColor = Color.FromArgb(0, 0, 0)

        ElseIf Point > 2304 Then
            'ランク9

            Rank = 9

            TextBox3.BackColor = Color.FromArgb(255, 255, 255)
            TextBox3.ForeColor = Color.FromArgb(0, 0, 0)

        End If


        ' The increment comes after the rank check and before the text is built, so the display
        ' and the hint windows below use the new count.
        BattleWin = BattleWin + 1

        ' Because the divisor is 1792 (the rank-8 threshold), progress exceeds 100 beyond it.
        ' Example: Point 2048 gives 1.142857 × 10000 = 11428.57, truncated to 11428, giving 114.28
        ' %.
        PAdvance = Math.Truncate(Point / 1792 * 10000) / 100
        TextBox3.Text = "進行度 " & PAdvance & " ％" & vbCrLf & _
                    "ランク " & Rank & vbCrLf & _
                    "ランクポイント " & Point & vbCrLf & _
                    "戦闘勝利回数 " & BattleWin & vbCrLf


        If Point > 2304 Then

            ' This assigns rather than appends, so the progress, rank and win lines are replaced.
            ' The Point = 2304 case below appends instead and keeps them.
            TextBox3.Text = "わかりません" & vbCrLf & _
            "恐竜毒盛りや" & vbCrLf & _
            "カギ開けLv3等で" & vbCrLf & _
            "調べましょう" & vbCrLf

        ElseIf Point = 2304 Then

            TextBox3.AppendText("Lv5地図チャンス" & vbCrLf)

        End If


        ' Each window spans 11 wins, inclusive, and the windows don't overlap. At most one hint is
        ' appended per call, after whatever text the block above left.
        If BattleWin >= 150 AndAlso BattleWin <= 160 Then

            TextBox3.AppendText("南西部　たまご" & vbCrLf)

        ElseIf BattleWin >= 200 AndAlso BattleWin <= 210 Then

            TextBox3.AppendText("中央部１　たまご" & vbCrLf)

        ElseIf BattleWin >= 250 AndAlso BattleWin <= 260 Then

            TextBox3.AppendText("中央部２　たまご" & vbCrLf)

        ElseIf BattleWin >= 330 AndAlso BattleWin <= 340 Then

            TextBox3.AppendText("東部　たまご" & vbCrLf)

        ElseIf BattleWin >= 380 AndAlso BattleWin <= 390 Then

            TextBox3.AppendText("北部　たまご" & vbCrLf)

        ElseIf BattleWin >= 430 AndAlso BattleWin <= 440 Then

            TextBox3.AppendText("北東部　たまご" & vbCrLf)

        End If


        'ボス名を選択していた場合、維持

        If CheckBox3.Checked Then

            ' Runs after Rank is updated, so a kept boss selection always shows the new rank in
            ' NumericUpDown7.
            If ComboBox7.SelectedItem = Place9(5) Then
                CheckBox3.Checked = False
                ComboBox7.SelectedItem = Nothing
                ComboBox7.Text = "ボス名を選択"
                TextBox6.Text = ""
                TextBox8.Text = ""
                TextBox6.Enabled = False
                TextBox7.Enabled = False
                TextBox8.Enabled = False
            Else
                ' Minimum goes first here and Maximum first in ComboBox6's handler. Both orders
                ' end with all three values equal to Rank.
                NumericUpDown7.Minimum = Rank
                NumericUpDown7.Maximum = Rank
                NumericUpDown7.Value = Rank
            End If
        End If

    End Sub

    ''' <summary>
    ''' CheckedChanged fires when the button is checked and when it is unchecked. Checked isn't
    ''' tested, so TextBox4 is rewritten on both events.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        '空の敵一覧

        TextBox4.Clear()
        ' The doubled vbCrLf leaves a blank line that splits the list into two groups, a layout
        ' every radio list here follows.
        TextBox4.Text = "リッパー　R1" & vbCrLf & _
            "コッカーレル　R2" & vbCrLf & _
            "ジャンクバード　R2　お供" & vbCrLf & _
            "ストレイペギー　R3" & vbCrLf & _
            "アストリアバード　R4" & vbCrLf & _
            "フリスベルグ　R5" & vbCrLf & _
            "シーコッカー　R5　お供" & vbCrLf & _
            "ヘルコンドル　R6" & vbCrLf & _
            "コカトリス　R7" & vbCrLf & _
            "翼手竜　R8" & vbCrLf & _
            "ペギーストライカー　R8" & vbCrLf & _
            "バジリスク　R8" & vbCrLf & vbCrLf & _
            "バルハルペギー　R3" & vbCrLf & _
            "ペギーチーフ　R4" & vbCrLf & _
            "ペギーバロン　R7" & vbCrLf & _
            "ペギーバロネス　R7" & vbCrLf & _
            "大空飛竜　R7" & vbCrLf & _
            "煉獄鳥　R7" & vbCrLf & _
            "ウィルムファウンダー　R7"
    End Sub

    ''' <summary>
    ''' Fills TextBox4 with the second fixed list. Like the other handlers, it replaces the text
    ''' outright rather than adding to it.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged

        TextBox4.Clear()
        TextBox4.Text = "ピットヴァイパー　R1" & vbCrLf & _
            "リザードマン　R2" & vbCrLf & _
            "プテリクス　R3" & vbCrLf & _
            "リザードダストマン　R3　お供" & vbCrLf & _
            "リザードスカウト　R4" & vbCrLf & _
            "アクアドレイク　R5" & vbCrLf & _
            "アルサック　R6" & vbCrLf & _
            "スカウトエリート　R7" & vbCrLf & _
            "玄竜　R8" & vbCrLf & _
            "リザードロード　R8" & vbCrLf & _
            "アビサルマローダ　R8" & vbCrLf & vbCrLf & _
            "ランドサーペント　R3" & vbCrLf & _
            "恐竜　R6" & vbCrLf & _
            "煉獄ドレイク　R8" & vbCrLf & _
            "煉獄恐竜　R7" & vbCrLf & _
            "ドレイク　R5" & vbCrLf & _
            "ザラタン　R8"
    End Sub

    ''' <summary>
    ''' Third fixed list, split into two groups by a blank line.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged

        TextBox4.Clear()
        TextBox4.Text = "マムティ　R1" & vbCrLf & _
            "ストレイウルフ　R2" & vbCrLf & _
            "戦獣　R3" & vbCrLf & _
            "エルダーマムティ　R4" & vbCrLf & _
            "山おやじ　R5" & vbCrLf & _
            "キマイラ　R6" & vbCrLf & _
            "石化獣　R6　お供" & vbCrLf & _
            "鈍獣　R8" & vbCrLf & _
            "エンプーサ　R8" & vbCrLf & _
            "ゲリュオン　R8" & vbCrLf & _
            "石獣　R8" & vbCrLf & vbCrLf & _
            "ウェアウルフ　R6" & vbCrLf & _
            "カークリノラース　R7" & vbCrLf & _
            "神獣　R6" & vbCrLf & _
            "ゾディアック　R6" & vbCrLf & _
            "煉獄獣　R7" & vbCrLf & _
            "アムルアムト　R7"
    End Sub

    ''' <summary>
    ''' Fourth fixed list. Its second group follows the blank line, as in the others.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged

        TextBox4.Clear()
        TextBox4.Text = "ゴブリン　R1" & vbCrLf & _
            "モーロック　R2" & vbCrLf & _
            "ゴブリンディガー　R2　お供" & vbCrLf & _
            "ゴブリンソルジャー　R3" & vbCrLf & _
            "ゴブリンメイジャン　R4" & vbCrLf & _
            "オーガ　R5" & vbCrLf & _
            "ゴブリンナイト　R6" & vbCrLf & _
            "バルバロイ　R7" & vbCrLf & _
            "サイクロプス　R8" & vbCrLf & _
            "ゴブリンセージ　R8" & vbCrLf & _
            "オーガロード　R8" & vbCrLf & vbCrLf & _
            "古城の番人　R8" & vbCrLf & _
            "煉獄ゴブリン　R7" & vbCrLf & _
            "オーガチャンピオン　R8" & vbCrLf & _
            "肉の盾　R6" & vbCrLf & _
            "肉の壁　R6" & vbCrLf & _
            "肉の大地　R6"
    End Sub

    ''' <summary>
    ''' Fifth fixed list. It is shorter than most, with ten entries before the blank line.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged

        TextBox4.Clear()
        TextBox4.Text = "スピンナー　R1" & vbCrLf & _
            "ゴロゴロ虫　R2" & vbCrLf & _
            "一角蝶　R3" & vbCrLf & _
            "シザーマーダー　R4" & vbCrLf & _
            "ノッカー　R5" & vbCrLf & _
            "バガー　R7" & vbCrLf & _
            "スティングマーダー　R7" & vbCrLf & _
            "ルーンドレッド　R8" & vbCrLf & _
            "ライノクロウラー　R8" & vbCrLf & _
            "バガークイーン　R8" & vbCrLf & vbCrLf & _
            "スカイダンサー　R1" & vbCrLf & _
            "煉獄蝶　R8" & vbCrLf & _
            "煉獄虫　R7" & vbCrLf & _
            "グレンデル　R7"

    End Sub

    ''' <summary>
    ''' Sixth fixed list, in the same two-group layout.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged

        TextBox4.Clear()
        TextBox4.Text = "風来坊　R1" & vbCrLf & _
            "プリマドンナ　R2" & vbCrLf & _
            "ヒトキノコ　R3" & vbCrLf & _
            "ドライプラント　R4" & vbCrLf & _
            "恐竜草　R4　お供" & vbCrLf & _
            "クローカーコトー　R5" & vbCrLf & _
            "フローラルマイン　R6" & vbCrLf & _
            "マンイーター　R6　お供" & vbCrLf & _
            "霊木　R7" & vbCrLf & _
            "アシュラヴァイン　R8" & vbCrLf & _
            "冥府人参　R8" & vbCrLf & _
            "巨人樹　R8" & vbCrLf & vbCrLf & _
            "煉獄草　R7" & vbCrLf & _
            "キング・モク　R7"
    End Sub

    ''' <summary>
    ''' Seventh fixed list. One name appears in both groups with different tags, so each line is a
    ''' separate entry, not a unique key.
    ''' </summary>
    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged

        TextBox4.Clear()
        TextBox4.Text = "スライム（緑）　R1" & vbCrLf & _
            "スライム（黄）　R2" & vbCrLf & _
            "溶岩獣　R3" & vbCrLf & _
            "風の結晶体　R4" & vbCrLf & _
            "土の結晶体　R5" & vbCrLf & _
            "雪の精霊　R5　お供" & vbCrLf & _
            "水の結晶体　R6" & vbCrLf & _
            "火の結晶体　R7" & vbCrLf & _
            "スライム（赤）　R8" & vbCrLf & _
            "氷晶獣　R8" & vbCrLf & _
            "スライム（紫）　R8" & vbCrLf & vbCrLf & _
            "雪の精霊　R7　ワナ" & vbCrLf & _
            "火神　R6" & vbCrLf & _
            "炎神　R6" & vbCrLf & _
            "アイス・デビル　R7" & vbCrLf & _
            "デストロイヤー　R7"
    End Sub

End Class
