' Lets the user pick spells in two combo boxes, turns each name into a code from 1 to 48, and uses
' that code to set the lower bound of a NumericUpDown. For ComboBox1 the code also picks the
' weapon list that ComboBox4 offers. Codes come in blocks of six that follow the order of the
' spell list Form1_Load puts into the boxes. A block's position, together with the SelectMix
' switch, decides whether the minimum is 0 or 2. Each new choice in ComboBox1 also clears the
' material selection held in ComboBox5, NumericUpDown5 and CustomPow, and FillItems builds the
' numbered equipment lists that Form1_Load adds.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each SpellNN array holds one code equal to its number, and the handlers copy one of them
    ''' into Spellset or Spellmix1 and read element 0. The codes fall in blocks of six (1–6, 7–12,
    ''' up to 43–48), and the block decides the NumericUpDown minimum and the weapon list.
    ''' </summary>
    Dim Spell01() As Integer = {1}
    Dim Spell02() As Integer = {2}
    Dim Spell03() As Integer = {3}
    Dim Spell04() As Integer = {4}
    Dim Spell05() As Integer = {5}
    Dim Spell06() As Integer = {6}
    Dim Spell07() As Integer = {7}
    Dim Spell08() As Integer = {8}
    Dim Spell09() As Integer = {9}
    Dim Spell10() As Integer = {10}
    Dim Spell11() As Integer = {11}
    Dim Spell12() As Integer = {12}
    Dim Spell13() As Integer = {13}
    Dim Spell14() As Integer = {14}
    Dim Spell15() As Integer = {15}
    Dim Spell16() As Integer = {16}
    Dim Spell17() As Integer = {17}
    Dim Spell18() As Integer = {18}
    Dim Spell19() As Integer = {19}
    Dim Spell20() As Integer = {20}
    Dim Spell21() As Integer = {21}
    Dim Spell22() As Integer = {22}
    Dim Spell23() As Integer = {23}
    Dim Spell24() As Integer = {24}
    Dim Spell25() As Integer = {25}
    Dim Spell26() As Integer = {26}
    Dim Spell27() As Integer = {27}
    Dim Spell28() As Integer = {28}
    Dim Spell29() As Integer = {29}
    Dim Spell30() As Integer = {30}
    Dim Spell31() As Integer = {31}
    Dim Spell32() As Integer = {32}
    Dim Spell33() As Integer = {33}
    Dim Spell34() As Integer = {34}
    Dim Spell35() As Integer = {35}
    Dim Spell36() As Integer = {36}
    Dim Spell37() As Integer = {37}
    Dim Spell38() As Integer = {38}
    Dim Spell39() As Integer = {39}
    Dim Spell40() As Integer = {40}
    Dim Spell41() As Integer = {41}
    Dim Spell42() As Integer = {42}
    Dim Spell43() As Integer = {43}
    Dim Spell44() As Integer = {44}
    Dim Spell45() As Integer = {45}
    Dim Spell46() As Integer = {46}
    Dim Spell47() As Integer = {47}
    Dim Spell48() As Integer = {48}
    ''' <summary>
    ''' Spell49 holds 0, the code for a selection that matches no spell name. Every Case Else below
    ''' treats 0 as no restriction: the minimum is 0 and there is no weapon list.
    ''' </summary>
    Dim Spell49() As Integer = {0}

    ''' <summary>
    ''' Holds the code of ComboBox1's spell in element 0. It starts at 0, which reads as no spell
    ''' until the handler first runs.
    ''' </summary>
    Dim Spellset() As Integer = {0}
    ''' <summary>
    ''' Holds the code of ComboBox2's spell; it only drives NumericUpDown2's minimum.
    ''' </summary>
    Dim Spellmix1() As Integer = {0}

    ''' <summary>
    ''' Read as a 0/1 switch. When it is 0, codes 13–18, 25–30 and 37–42 get minimum 2; when it is
    ''' 1, codes 31–36 and 43–48 do instead; any other value leaves both groups at 0. Its default is
    ''' 0.
    ''' </summary>
    Dim SelectMix As Integer
    ''' <summary>
    ''' ComboBox1's handler sets this to 0 when the chosen spell has no weapon list.
    ''' </summary>
    Dim Spellwep As Integer

    ''' <summary>
    ''' Weapon lists for ComboBox4, one for each code block from 1–6 through 31–36. Each list starts
    ''' with 未使用, which the handler selects; Spellweapon0 is the single-entry list used for every
    ''' other code.
    ''' </summary>
    Dim Spellweapon0() As String = {"未使用"}
    Dim Spellweapon1() As String = {"未使用", "炎のロッド", "フランベルジュ"}
    Dim Spellweapon2() As String = {"未使用", "水竜剣", "アイスソード", "ウコムの鉾"}
    Dim Spellweapon3() As String = {"未使用", "翼の槍", "竜槍マリストリク"}
    Dim Spellweapon4() As String = {"未使用", "大地の剣", "大陸蛇の杖", "君主の大斧"}
    Dim Spellweapon5() As String = {"未使用", "幻獣剣", "オウルの杖"}
    Dim Spellweapon6() As String = {"未使用", "メイジスタッフ", "ブリムスラーブス", "竜槍ケレンドロウズ"}

    ''' <summary>
    ''' Set back to 0, together with the material controls, whenever ComboBox1's spell changes.
    ''' </summary>
    Dim CustomPow As Integer

    ''' <summary>
    ''' Material names for ComboBox5. Form1_Load adds them unchanged, so an entry's index in the box
    ''' equals its index here, and entry 0, なし, is the one the spell handler returns ComboBox5 to.
    ''' </summary>
    Dim Custom() As String = {"なし", "リガウ鋼", "廃石（１）", "－－－－－－", "青銅", "ローザリア鋼", "ヴェルニー", "蒼鉛", "純金", "魔草の種子", _
        "ペギークリスタル", "甲獣のカラ", "鋼糸（こうし）", "怪魚の石鱗", "精霊銀プレート", "自然銀", "ガーラル", "廃石（２）", "白青", "樹精結晶", "奇岩獣の外皮", _
        "エレクトラム", "粘糸", "南方鉄", "廃石（３）", "朱砂", "デッドストーン", "黒鋼", "魔獣の牙", "風切", "ウィンドシェル", "廃石（４）", "エレメンタルコア", _
        "隕鉄", "白鉄鉱", "強化翼片", "冥界毒爪", "廃石（５）", "廃石（７）", "ダーククリスタル", "アビスクリスタル", "廃石（６）"}

    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' WithEvents is what allows the Handles clauses below to bind ComboBox1's and ComboBox2's
    ''' SelectedIndexChanged events.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Works in three steps: map the chosen name to a code, derive NumericUpDown1's minimum and
    ''' ComboBox4's weapon list from that code, then clear the material controls.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' SelectedItem is an Object compared with each string, so a name must match exactly,
        ' full-width parentheses included. A name that matches nothing, or no selection at all,
        ' reaches Case Else.
        Select Case ComboBox1.SelectedItem
            Case "ヘルファイア"
                ' Clone gives Spellset its own array, so a later write to Spellset(0) cannot
                ' change the code stored in Spell01.
                Spellset = CType(Spell01.Clone, Integer())
            Case "生命の炎"
                Spellset = CType(Spell02.Clone, Integer())
            Case "セルフバーニング"
                Spellset = CType(Spell03.Clone, Integer())
            Case "エレメンタル（火）"
                Spellset = CType(Spell04.Clone, Integer())
            Case "火の鳥"
                Spellset = CType(Spell05.Clone, Integer())
            Case "リヴァイヴァ"
                Spellset = CType(Spell06.Clone, Integer())

            Case "癒しの水"
                Spellset = CType(Spell07.Clone, Integer())
            Case "ウォーターガン"
                Spellset = CType(Spell08.Clone, Integer())
            Case "浄化の水"
                Spellset = CType(Spell09.Clone, Integer())
            Case "エレメンタル（水）"
                Spellset = CType(Spell10.Clone, Integer())
            Case "タイムディシーバー"
                Spellset = CType(Spell11.Clone, Integer())
            Case "時間凍結"
                Spellset = CType(Spell12.Clone, Integer())

            Case "ウインドカッター"
                Spellset = CType(Spell13.Clone, Integer())
            Case "弓力倍増"
                Spellset = CType(Spell14.Clone, Integer())
            Case "ブラッドフリーズ"
                Spellset = CType(Spell15.Clone, Integer())
            Case "エレメンタル（風）"
                Spellset = CType(Spell16.Clone, Integer())
            Case "ミサイルガード"
                Spellset = CType(Spell17.Clone, Integer())
            Case "吹雪"
                Spellset = CType(Spell18.Clone, Integer())

            Case "ロッククラッシュ"
                Spellset = CType(Spell19.Clone, Integer())
            Case "カモフラージュ"
                Spellset = CType(Spell20.Clone, Integer())
            Case "アースハンド"
                Spellset = CType(Spell21.Clone, Integer())
            Case "エレメンタル（土）"
                Spellset = CType(Spell22.Clone, Integer())
            Case "クラック"
                Spellset = CType(Spell23.Clone, Integer())
            Case "イージスの盾"
                Spellset = CType(Spell24.Clone, Integer())

            Case "火幻術"
                Spellset = CType(Spell25.Clone, Integer())
            Case "氷幻術"
                Spellset = CType(Spell26.Clone, Integer())
            Case "雷幻術"
                Spellset = CType(Spell27.Clone, Integer())
            Case "破幻術"
                Spellset = CType(Spell28.Clone, Integer())
            Case "睡夢術"
                Spellset = CType(Spell29.Clone, Integer())
            Case "幻体戦士術"
                Spellset = CType(Spell30.Clone, Integer())

            Case "エナジーボルト"
                Spellset = CType(Spell31.Clone, Integer())
            Case "ウェポンブレス"
                Spellset = CType(Spell32.Clone, Integer())
            Case "アーマーブレス"
                Spellset = CType(Spell33.Clone, Integer())
            Case "スペルエンハンス"
                Spellset = CType(Spell34.Clone, Integer())
            Case "ショックウェイヴ"
                Spellset = CType(Spell35.Clone, Integer())
            Case "サイコブラスト"
                Spellset = CType(Spell36.Clone, Integer())

            Case "サンライトアロー"
                Spellset = CType(Spell37.Clone, Integer())
            Case "ムーンライトヒール"
                Spellset = CType(Spell38.Clone, Integer())
            Case "スターライトビット"
                Spellset = CType(Spell39.Clone, Integer())
            Case "アースライトバインド"
                Spellset = CType(Spell40.Clone, Integer())
            Case "スターライトFS"
                Spellset = CType(Spell41.Clone, Integer())
            Case "コズミックタイド"
                Spellset = CType(Spell42.Clone, Integer())

            Case "防御法"
                Spellset = CType(Spell43.Clone, Integer())
            Case "精神法"
                Spellset = CType(Spell44.Clone, Integer())
            Case "腕力法"
                Spellset = CType(Spell45.Clone, Integer())
            Case "生命波動"
                Spellset = CType(Spell46.Clone, Integer())
            Case "集気法"
                Spellset = CType(Spell47.Clone, Integer())
            Case "覚醒印"
                Spellset = CType(Spell48.Clone, Integer())

            Case Else
                ' An unknown name or an empty selection gives code 0.
                Spellset = CType(Spell49.Clone, Integer())
        End Select

        ' Example: ウインドカッター gives 13, so with SelectMix 0 the minimum is 2, and with SelectMix 1
        ' it is 0. エナジーボルト gives 31, which gets minimum 2 only when SelectMix is 1. If the new
        ' Minimum is above the current Value, NumericUpDown raises Value to it, so a 0 becomes 2;
        ' lowering Minimum leaves Value as it is.
        Select Case Spellset(0)
            Case 1, 2, 3, 4, 5, 6, 19, 20, 21, 22, 23, 24
                NumericUpDown1.Minimum = 0
            Case 7, 8, 9, 10, 11, 12
                ' Codes 7–12 need at least 2 whatever SelectMix holds.
                NumericUpDown1.Minimum = 2
            Case 13, 14, 15, 16, 17, 18, 25, 26, 27, 28, 29, 30, 37, 38, 39, 40, 41, 42
                If SelectMix = 0 Then
                    NumericUpDown1.Minimum = 2
                Else
                    NumericUpDown1.Minimum = 0
                End If
            Case 31, 32, 33, 34, 35, 36, 43, 44, 45, 46, 47, 48
                If SelectMix = 1 Then
                    NumericUpDown1.Minimum = 2
                Else
                    NumericUpDown1.Minimum = 0
                End If
            Case Else
                NumericUpDown1.Minimum = 0
        End Select
        ' Only codes 1–36 have a weapon list. Codes 37–48 and code 0 fall to Case Else.
        Select Case Spellset(0)
            Case 1, 2, 3, 4, 5, 6
                ComboBox4.Enabled = True
                ' Clearing first stops the previous spell's weapons from staying in the list.
                ' Selecting element 0 afterwards makes the box show 未使用 instead of an empty
                ' selection.
                ComboBox4.Items.Clear()
                ComboBox4.Items.AddRange(Spellweapon1)
                ComboBox4.SelectedItem = Spellweapon1(0)
            Case 7, 8, 9, 10, 11, 12
                ComboBox4.Enabled = True
                ComboBox4.Items.Clear()
                ComboBox4.Items.AddRange(Spellweapon2)
                ComboBox4.SelectedItem = Spellweapon2(0)
            Case 13, 14, 15, 16, 17, 18
                ComboBox4.Enabled = True
                ComboBox4.Items.Clear()
                ComboBox4.Items.AddRange(Spellweapon3)
                ComboBox4.SelectedItem = Spellweapon3(0)

            Case 19, 20, 21, 22, 23, 24
                ComboBox4.Enabled = True
                ComboBox4.Items.Clear()
                ComboBox4.Items.AddRange(Spellweapon4)
                ComboBox4.SelectedItem = Spellweapon4(0)
            Case 25, 26, 27, 28, 29, 30
                ComboBox4.Enabled = True
                ComboBox4.Items.Clear()
                ComboBox4.Items.AddRange(Spellweapon5)
                ComboBox4.SelectedItem = Spellweapon5(0)

            Case 31, 32, 33, 34, 35, 36
                ComboBox4.Enabled = True
                ComboBox4.Items.Clear()
                ComboBox4.Items.AddRange(Spellweapon6)
                ComboBox4.SelectedItem = Spellweapon6(0)
            ' After Clear nothing is selected and the box is disabled. Spellwep is reset here
            ' because there is no weapon left to choose.
            Case Else
                ComboBox4.Items.Clear()
                ComboBox4.Items.AddRange(Spellweapon0)
                ComboBox4.Enabled = False
                Spellwep = 0
        End Select
        ' Every spell change drops the material choice: ComboBox5 goes back to なし and is disabled,
        ' and CustomPow becomes 0.
        ComboBox5.SelectedItem = Custom(0)
        ComboBox5.Enabled = False
        CustomPow = 0
        NumericUpDown5.Enabled = False
        ' Minimum is set before Value because assigning a Value below Minimum throws
        ' ArgumentOutOfRangeException. In this order the reset to 0 works whatever minimum was in
        ' place before.
        NumericUpDown5.Minimum = 0
        NumericUpDown5.Value = 0

    End Sub

    ''' <summary>
    ''' Uses the same name-to-code table as ComboBox1's handler but only sets Spellmix1 and
    ''' NumericUpDown2's minimum. It leaves the weapon list and the material controls alone, so
    ''' those follow ComboBox1 only. The names here must stay identical to ComboBox1's table.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Select Case ComboBox2.SelectedItem
            Case "ヘルファイア"
                Spellmix1 = CType(Spell01.Clone, Integer())
            Case "生命の炎"
                Spellmix1 = CType(Spell02.Clone, Integer())
            Case "セルフバーニング"
                Spellmix1 = CType(Spell03.Clone, Integer())
            Case "エレメンタル（火）"
                Spellmix1 = CType(Spell04.Clone, Integer())
            Case "火の鳥"
                Spellmix1 = CType(Spell05.Clone, Integer())
            Case "リヴァイヴァ"
                Spellmix1 = CType(Spell06.Clone, Integer())

            Case "癒しの水"
                Spellmix1 = CType(Spell07.Clone, Integer())
            Case "ウォーターガン"
                Spellmix1 = CType(Spell08.Clone, Integer())
            Case "浄化の水"
                Spellmix1 = CType(Spell09.Clone, Integer())
            Case "エレメンタル（水）"
                Spellmix1 = CType(Spell10.Clone, Integer())
            Case "タイムディシーバー"
                Spellmix1 = CType(Spell11.Clone, Integer())
            Case "時間凍結"
                Spellmix1 = CType(Spell12.Clone, Integer())

            Case "ウインドカッター"
                Spellmix1 = CType(Spell13.Clone, Integer())
            Case "弓力倍増"
                Spellmix1 = CType(Spell14.Clone, Integer())
            Case "ブラッドフリーズ"
                Spellmix1 = CType(Spell15.Clone, Integer())
            Case "エレメンタル（風）"
                Spellmix1 = CType(Spell16.Clone, Integer())
            Case "ミサイルガード"
                Spellmix1 = CType(Spell17.Clone, Integer())
            Case "吹雪"
                Spellmix1 = CType(Spell18.Clone, Integer())

            Case "ロッククラッシュ"
                Spellmix1 = CType(Spell19.Clone, Integer())
            Case "カモフラージュ"
                Spellmix1 = CType(Spell20.Clone, Integer())
            Case "アースハンド"
                Spellmix1 = CType(Spell21.Clone, Integer())
            Case "エレメンタル（土）"
                Spellmix1 = CType(Spell22.Clone, Integer())
            Case "クラック"
                Spellmix1 = CType(Spell23.Clone, Integer())
            Case "イージスの盾"
                Spellmix1 = CType(Spell24.Clone, Integer())

            Case "火幻術"
                Spellmix1 = CType(Spell25.Clone, Integer())
            Case "氷幻術"
                Spellmix1 = CType(Spell26.Clone, Integer())
            Case "雷幻術"
                Spellmix1 = CType(Spell27.Clone, Integer())
            Case "破幻術"
                Spellmix1 = CType(Spell28.Clone, Integer())
            Case "睡夢術"
                Spellmix1 = CType(Spell29.Clone, Integer())
            Case "幻体戦士術"
                Spellmix1 = CType(Spell30.Clone, Integer())

            Case "エナジーボルト"
                Spellmix1 = CType(Spell31.Clone, Integer())
            Case "ウェポンブレス"
                Spellmix1 = CType(Spell32.Clone, Integer())
            Case "アーマーブレス"
                Spellmix1 = CType(Spell33.Clone, Integer())
            Case "スペルエンハンス"
                Spellmix1 = CType(Spell34.Clone, Integer())
            Case "ショックウェイヴ"
                Spellmix1 = CType(Spell35.Clone, Integer())
            Case "サイコブラスト"
                Spellmix1 = CType(Spell36.Clone, Integer())

            Case "サンライトアロー"
                Spellmix1 = CType(Spell37.Clone, Integer())
            Case "ムーンライトヒール"
                Spellmix1 = CType(Spell38.Clone, Integer())
            Case "スターライトビット"
                Spellmix1 = CType(Spell39.Clone, Integer())
            Case "アースライトバインド"
                Spellmix1 = CType(Spell40.Clone, Integer())
            Case "スターライトFS"
                Spellmix1 = CType(Spell41.Clone, Integer())
            Case "コズミックタイド"
                Spellmix1 = CType(Spell42.Clone, Integer())

            Case "防御法"
                Spellmix1 = CType(Spell43.Clone, Integer())
            Case "精神法"
                Spellmix1 = CType(Spell44.Clone, Integer())
            Case "腕力法"
                Spellmix1 = CType(Spell45.Clone, Integer())
            Case "生命波動"
                Spellmix1 = CType(Spell46.Clone, Integer())
            Case "集気法"
                Spellmix1 = CType(Spell47.Clone, Integer())
            Case "覚醒印"
                Spellmix1 = CType(Spell48.Clone, Integer())

            Case Else
                Spellmix1 = CType(Spell49.Clone, Integer())
        End Select

        ' Same minimum rules as for NumericUpDown1; for example 癒しの水 gives 7, so the minimum is 2
        ' whatever SelectMix holds.
        Select Case Spellmix1(0)
            Case 1, 2, 3, 4, 5, 6, 19, 20, 21, 22, 23, 24
                NumericUpDown2.Minimum = 0
            Case 7, 8, 9, 10, 11, 12
                NumericUpDown2.Minimum = 2
            Case 13, 14, 15, 16, 17, 18, 25, 26, 27, 28, 29, 30, 37, 38, 39, 40, 41, 42
                If SelectMix = 0 Then
                    NumericUpDown2.Minimum = 2
                Else
                    NumericUpDown2.Minimum = 0
                End If
            Case 31, 32, 33, 34, 35, 36, 43, 44, 45, 46, 47, 48
                If SelectMix = 1 Then
                    NumericUpDown2.Minimum = 2
                Else
                    NumericUpDown2.Minimum = 0
                End If
            Case Else
                NumericUpDown2.Minimum = 0
        End Select

    End Sub

    ''' <summary>
    ''' Fills the lists once InitializeComponent has created them.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Names are in code order: position i, counting from 0, holds the name whose code is i +
        ' 1. So ヘルファイア at 0 maps to 1 and 覚醒印 at 47 maps to 48. Each name must match the Case
        ' strings in both handlers, or that spell maps to 0.
        Dim Spells() As String = {"ヘルファイア", "生命の炎", "セルフバーニング", "エレメンタル（火）", "火の鳥", "リヴァイヴァ", "癒しの水", _
            "ウォーターガン", "浄化の水", "エレメンタル（水）", "タイムディシーバー", "時間凍結", "ウインドカッター", "弓力倍増", "ブラッドフリーズ", "エレメンタル（風）", _
            "ミサイルガード", "吹雪", "ロッククラッシュ", "カモフラージュ", "アースハンド", "エレメンタル（土）", "クラック", "イージスの盾", "火幻術", "氷幻術", _
            "雷幻術", "破幻術", "睡夢術", "幻体戦士術", "エナジーボルト", "ウェポンブレス", "アーマーブレス", "スペルエンハンス", "ショックウェイヴ", "サイコブラスト", _
            "サンライトアロー", "ムーンライトヒール", "スターライトビット", "アースライトバインド", "スターライトFS", "コズミックタイド", "防御法", "精神法", "腕力法", _
            "生命波動", "集気法", "覚醒印"}
        ' The same array fills three spell boxes, so all of them offer identical names in
        ' identical order.
        ComboBox1.Items.AddRange(Spells)
        ComboBox2.Items.AddRange(Spells)
        ComboBox3.Items.AddRange(Spells)
        ' Because ComboBox5 is filled from Custom, the handler's SelectedItem = Custom(0) finds a
        ' matching item.
        ComboBox5.Items.AddRange(Custom)
        ComboBox6.Items.AddRange(MainChara)
        ComboBox8.Items.AddRange(WorldMap)
        ComboBox9.Items.AddRange(Skill)
        ' Starting at 1 skips CharaClass(0). ComboBox11 gets entries 1 to 38, and ComboBox12 gets
        ' only entries 1 to 29.
        For i As Integer = 1 To 38
            ComboBox11.Items.Add(CharaClass(i))
            If i <= 29 Then ComboBox12.Items.Add(CharaClass(i))
        Next
        ' The 15 weapon skills, then the rest in TextBox15 … TextBox46 order.
        ComboBox13.Items.AddRange(Skill)
        ' These 17 names are appended after Skill, so each one's index in the box is Skill's
        ' length plus its position here. Inserting a name shifts the index of every later one.
        ComboBox13.Items.AddRange(New String() {"盾", "火術法", "水術法", "風術法", "土術法", "幻術法", "魔術法", "光術法", "闇術法", _
            "気術法", "邪術法", "サーチ", "発掘", "ﾏﾆﾋﾟｭﾚｰｼｮﾝ", "サバイバル", "隠遁", "交渉"})
        ComboBox14.Items.AddRange(MemberSelect)
        ' Calls the handler directly with Me and EventArgs.Empty, after ComboBox14 has its items
        ' and before ComboBox15 is filled.
        Button30_Click(Me, EventArgs.Empty)
        ComboBox15.Items.AddRange(WorldMap)
        ' ALL CLEAR gives each EventList its own copy of its EventReset.
        Button35_Click(Me, EventArgs.Empty)
        ' The option lists come first: the armour handlers set them to index 0.
        For Each box As ComboBox In New ComboBox() {ComboBox27, ComboBox28, ComboBox29, ComboBox30}
            ' Each option box gets なし followed by オプション1 to オプション40, which is 41 items.
            FillItems(box, "オプション", 40)
        Next
        For Each box As ComboBox In New ComboBox() {ComboBox16, ComboBox17, ComboBox18, ComboBox19}
            ' Each of the four weapon boxes gets なし followed by 武器1 to 武器11.
            FillItems(box, "武器", 11)
        Next
        ' The shield list is three items: なし, 盾1, 盾2.
        FillItems(ComboBox20, "盾", 2)
        FillItems(ComboBox21, "頭防具", 22)
        FillItems(ComboBox22, "体防具", 38)
        FillItems(ComboBox23, "小手", 22)
        FillItems(ComboBox24, "足防具", 17)
        FillItems(ComboBox25, "ネックレス", 19)
        FillItems(ComboBox26, "リング", 21)
    End Sub

    ''' <summary>
    ''' An equipment list: なし, then the word numbered from 1 to count.
    ''' </summary>
    Private Sub FillItems(ByVal box As ComboBox, ByVal word As String, ByVal count As Integer)
        ' Index 0 is always なし, so item n for n ≥ 1 is word followed by n. A count of 0 or less
        ' adds only なし. Items are appended rather than replaced, so calling this twice on one box
        ' repeats the whole list.
        box.Items.Add("なし")
        For i As Integer = 1 To count
            box.Items.Add(word & i)
        Next
    End Sub

End Class
