Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '第七節・その他

    '習得スキルのリスト
    Dim LearnSkill(31) As Integer

    ''' <summary>
    ''' ClassReset and LearnedSkill both treat TextBox15 through TextBox46 as one block of 32 boxes.
    ''' TextBoxN pairs with LearnSkill(N - 15), so TextBox30 shows index 15.
    ''' </summary>
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The WithEvents modifier lets a Handles clause elsewhere in Form1 bind to any of these boxes.
    ''' Assigning a new TextBox to one of these fields moves that binding to the new instance.
    ''' </summary>
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TextBox15 is the first box of the block and pairs with LearnSkill(0). The order of these
    ''' field declarations has no effect on where the boxes appear or on tab order.
    ''' </summary>
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox

#Region "RadioButton"

    'ラジオボタンでテキストボックスの文字列を切り替える 各モンスター

    Private Sub RadioButton18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton18.CheckedChanged
        ' CheckedChanged fires when a button is unchecked as well as when it is checked. No
        ' handler here tests Checked, so each one rewrites TextBox12 in both cases.
        TextBox12.Clear()
        ' Each entry is a name, a full-width space and a number. The doubled vbCrLf leaves one
        ' empty line that splits the list into two groups.
        TextBox12.Text = "ゴブリン　4" & vbCrLf & "モーロック　10" &
            vbCrLf & "ゴブリンディガー　9" & vbCrLf & "ゴブリンソルジャー　13" &
            vbCrLf & "ゴブリンメイジャン　15" & vbCrLf & "オーガ　23" &
            vbCrLf & "ゴブリンナイト　25" & vbCrLf & "バルバロイ　32" &
            vbCrLf & "サイクロプス　37" & vbCrLf & "ゴブリンセージ　41" &
            vbCrLf & "オーガロード　45" & vbCrLf & vbCrLf & "古城の番人　35" &
            vbCrLf & "煉獄ゴブリン　30" & vbCrLf & "オーガチャンピオン　40" &
            vbCrLf & "肉の盾　20" & vbCrLf & "肉の壁　20" & vbCrLf & "肉の大地　20"
    End Sub

    '虫
    Private Sub RadioButton19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton19.CheckedChanged
        ' Clear empties the box, and the assignment below then replaces the whole Text. No line
        ' from a category shown earlier survives the switch.
        TextBox12.Clear()
        ' The first group has 10 entries whose numbers rise from 4 to 46. The second group has 4
        ' entries (8, 35, 30, 40) in no rising order.
        TextBox12.Text = "スピンナー　4" & vbCrLf & "ゴロゴロ虫　7" &
            vbCrLf & "一角蝶　10" & vbCrLf & "シザーマーダー　17" &
            vbCrLf & "ノッカー　21" & vbCrLf & "バガー　27" &
            vbCrLf & "スティングマーダー　34" & vbCrLf & "ルーンドレッド　36" &
            vbCrLf & "ライノクロウラー　39" & vbCrLf & "バガークイーン　46" &
            vbCrLf & vbCrLf & "スカイダンサー　8" & vbCrLf & "煉獄蝶　35" &
            vbCrLf & "煉獄虫　30" & vbCrLf & "グレンデル　40"
    End Sub

    '植物
    Private Sub RadioButton20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton20.CheckedChanged
        TextBox12.Clear()
        ' The first group holds 12 entries and the second holds 2. The first group's numbers are
        ' not sorted, since ドライプラント 16 is followed by 恐竜草 8, so code reading this text cannot
        ' assume rising order.
        TextBox12.Text = "風来坊　4" & vbCrLf & "プリマドンナ　6" &
            vbCrLf & "ヒトキノコ　11" & vbCrLf & "ドライプラント　16" &
            vbCrLf & "恐竜草　8" & vbCrLf & "クローカーコトー　19" &
            vbCrLf & "フローラルマイン　23" & vbCrLf & "マンイーター　25" &
            vbCrLf & "霊木　29" & vbCrLf & "アシュラヴァイン　35" &
            vbCrLf & "冥府人参　38" & vbCrLf & "巨人樹　43" & vbCrLf & vbCrLf &
            "煉獄草　31" & vbCrLf & "キング・モク　40"
    End Sub

    '幻獣
    Private Sub RadioButton21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton21.CheckedChanged
        ' Full-width parentheses such as （緑） are part of the name, so the number still comes after
        ' the full-width space. The list splits into 11 entries, then 5.
        TextBox12.Clear()
        ' 雪の精霊 appears once in each group, with 10 and with 25.
        TextBox12.Text = "スライム（緑）　1" & vbCrLf & "スライム（黄）　2" &
            vbCrLf & "溶岩獣　12" & vbCrLf & "風の結晶体　14" &
            vbCrLf & "土の結晶体　18" & vbCrLf & "雪の精霊　10" &
            vbCrLf & "水の結晶体　23" & vbCrLf & "火の結晶体　28" &
            vbCrLf & "スライム（赤）　30" & vbCrLf & "氷晶獣　43" &
            vbCrLf & "スライム（紫）　40" & vbCrLf & vbCrLf & "雪の精霊　25" &
            vbCrLf & "火神　20" & vbCrLf & "炎神　20" & vbCrLf &
            "アイス・デビル　33" & vbCrLf & "デストロイヤー　40"
    End Sub

    '魔族
    Private Sub RadioButton22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton22.CheckedChanged
        ' RadioButton10 in the progress partial writes the same names to TextBox4, in the same
        ' order and with the same empty line, with "R" ranks in place of these numbers. A name
        ' added, removed or renamed here has to be matched there, or the two lists drift apart.
        TextBox12.Clear()
        ' Example of the pairing: ラミア shows 34 here and R8 in RadioButton10, and イフリート shows 48
        ' here and R8 there.
        TextBox12.Text = "魔眼虫　3" & vbCrLf & "幻眼虫　6" & vbCrLf &
            "ピー　10" & vbCrLf & "ガーゴイル　17" & vbCrLf & "ジャム　18" &
            vbCrLf & "パワーデビル　27" & vbCrLf & "ナッツ　29" & vbCrLf &
            "ラミア　34" & vbCrLf & "デーモンコマンド　42" & vbCrLf &
            "イフリート　48" & vbCrLf & vbCrLf & "デーモンスカウト　9" &
            vbCrLf & "トゥマンの影武者　15" & vbCrLf &
            "イフリート（テオ乱）　41" & vbCrLf & "マベルロード　35" &
            vbCrLf & "幸運の魔女　45" & vbCrLf & "煉獄魔人　33" & vbCrLf & "アラストル　40"
    End Sub

    'アンデット
    Private Sub RadioButton23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton23.CheckedChanged
        ' The counterpart is RadioButton11, which writes the same 21 names to TextBox4 with the
        ' empty line in the same place, after スペクター.
        TextBox12.Clear()
        ' The first group has 10 entries rising from 1 to 42. The second group has 11 entries
        ' whose numbers range from 5 to 35 in no order.
        TextBox12.Text = "ゾンビ　1" & vbCrLf & "強ゾンビ　4" & vbCrLf &
            "屍鬼　11" & vbCrLf & "ゴースト　14" & vbCrLf & "マミー　16" &
            vbCrLf & "グール　21" & vbCrLf & "腐竜　30" & vbCrLf & "ワイト　31" &
            vbCrLf & "ソードスレイブ　36" &
            vbCrLf & "スペクター　42" & vbCrLf & vbCrLf & "アニメーテッド　15" &
            vbCrLf & "獅子王　20" & vbCrLf & "さまよえるエスタミル人　5" &
            vbCrLf & "エスタミル・シャドウ　5" & vbCrLf &
            "ヴァンパイア　35" & vbCrLf & "ヴァンパイアしもべ　20" & vbCrLf &
            "ヴァンパイア（村人）　10" & vbCrLf & "ソウルドレイン　30" & vbCrLf & "冥府の戦士　25" &
            vbCrLf & "煉獄竜　30" & vbCrLf & "フローズンボディ　35"
    End Sub

    '水
    Private Sub RadioButton24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton24.CheckedChanged
        ' The counterpart is RadioButton12. There ガンフィッシュ carries extra text after its rank that
        ' it lacks here, so the two lines for that name differ by more than the number.
        TextBox12.Clear()
        ' The first group has 11 entries and the second has 5. Three entries in the second group
        ' share the value 30.
        TextBox12.Text = "甲魚　5" & vbCrLf & "マンクローカー　6" &
            vbCrLf & "アクアサーペント　11" & vbCrLf & "ガンフィッシュ　13" &
            vbCrLf & "コーラルクラブ　15" & vbCrLf & "マグナムフィッシュ　19" &
            vbCrLf & "アーマージェリー　24" & vbCrLf & "デスクローカー　29" &
            vbCrLf & "ギガントワーム　36" & vbCrLf & "化石魚　40" &
            vbCrLf & "ディープテンタクラー　44" & vbCrLf & vbCrLf & "ブレードイリス　24" &
            vbCrLf & "ゴーストシップ　30" & vbCrLf & "煉獄ガニ　30" & vbCrLf & "煉獄魚　30" &
            vbCrLf & "ジャスコニィ　40"
    End Sub

    '盗賊
    Private Sub RadioButton25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton25.CheckedChanged
        ' RadioButton13 lists 人さらい once, while this list has two 人さらい lines. From the second line
        ' on, each entry here sits one position later than its counterpart there, so the two lists
        ' cannot be matched by index.
        TextBox12.Clear()
        ' This list has no empty line. Some entries carry extra text after the number, set off by
        ' a half-width or full-width space, so splitting on the full-width space does not always
        ' leave a bare number. The two ゴールドドラゴン entries differ only in that extra text.
        TextBox12.Text = "人さらい　8 ガレサ" & vbCrLf & "人さらい　10　北エス" &
            vbCrLf & "ごろつき　6" & vbCrLf & "奴隷商人　8" & vbCrLf & "神殿兵　10" &
            vbCrLf & "ウハンジガード　10" & vbCrLf & "ウハンジ　10" &
            vbCrLf & "クジャラート兵　15" & vbCrLf & "セケト神殿兵　10" &
            vbCrLf & "トゥマンガード　15" & vbCrLf & "トゥマン　25" & vbCrLf &
            "アサシン　15" & vbCrLf & "アサシン女闘士　20" & vbCrLf &
            "アサシン女術士　20" & vbCrLf & "アサシンボス　20" &
            vbCrLf & "ガラハド　20" & vbCrLf & "用心棒　10" & vbCrLf &
            "ローバーンガード　10" & vbCrLf & "商船団員　3" & vbCrLf & "海兵　10" &
            vbCrLf & "暗殺者　10" & vbCrLf & "サルーインの信徒　20" & vbCrLf &
            "サルーインの神官　20" & vbCrLf & "メルビルの盗賊　15" &
            vbCrLf & "海賊　6 パイレーツ" &
            vbCrLf & "海賊　20　メルビル" & vbCrLf & "ブッチャー親衛隊　10" &
            vbCrLf & "ブッチャー　10" & vbCrLf & "ウェイ＝クビン　25" & vbCrLf &
            "フリーレ　20" & vbCrLf & "守護獣　35" & vbCrLf & "竜騎士　20" &
            vbCrLf & "レッドドラゴン　30" & vbCrLf & "シルバードラゴン　30" &
            vbCrLf & "ゴールドドラゴン　30　ゴマ" & vbCrLf & "ゴールドドラゴン　30　試練" &
            vbCrLf & "刀鬼　30"
    End Sub

    '特殊条件ボス
    Private Sub RadioButton26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton26.CheckedChanged
        ' RadioButton14 lists ジュエルビースト once. From the second ジュエルビースト line on, this list is one
        ' position ahead, so here デス is the 14th line and there it is the 13th.
        TextBox12.Clear()
        ' ジュエルビースト appears twice. The second entry is told apart by its number and the text after
        ' it.
        TextBox12.Text = "ミニオン・ワイル　20" & vbCrLf &
            "ミニオン・ストライフ　20" & vbCrLf & "ミニオン・ヘイト　20" &
            vbCrLf & "水竜　35" & vbCrLf & "濁竜　35" & vbCrLf & "アディリス　35" &
            vbCrLf & "キルリス　35" & vbCrLf & "タイニィフェザー　35" & vbCrLf &
            "イノーマスウィング　35" & vbCrLf & "フレイムタイラント　35" &
            vbCrLf & "ブレイズスレイブ　35" & vbCrLf & "ジュエルビースト　45" &
            vbCrLf & "ジュエルビースト　10　睡眠" & vbCrLf & "デス　40" & vbCrLf &
            "シェラハ　45" & vbCrLf & "サルーイン　40"
    End Sub
#End Region

#Region "リセット・復元場所"

    'ここは格技のテキストボックス
    '職業ボタンなどでクリックした時のリセット
    Private Sub ClassReset()

        '格技

        TextBox15.BackColor = Color.FromArgb(255, 255, 255)
        ' ClassReset must cover the same 32 boxes that LearnedSkill fills. A box added to only one
        ' of the two keeps either a stale colour or stale text. Three-argument FromArgb gives
        ' opaque white, with alpha 255.
        TextBox16.BackColor = Color.FromArgb(255, 255, 255)
        ' ClassReset sets only BackColor. Each box keeps its Text until LearnedSkill or other code
        ' rewrites it, so calling ClassReset alone leaves the old numbers visible on white boxes.
        TextBox17.BackColor = Color.FromArgb(255, 255, 255)
        TextBox18.BackColor = Color.FromArgb(255, 255, 255)
        TextBox19.BackColor = Color.FromArgb(255, 255, 255)
        TextBox20.BackColor = Color.FromArgb(255, 255, 255)
        TextBox21.BackColor = Color.FromArgb(255, 255, 255)
        TextBox22.BackColor = Color.FromArgb(255, 255, 255)
        TextBox23.BackColor = Color.FromArgb(255, 255, 255)
        TextBox24.BackColor = Color.FromArgb(255, 255, 255)
        TextBox25.BackColor = Color.FromArgb(255, 255, 255)
        TextBox26.BackColor = Color.FromArgb(255, 255, 255)
        TextBox27.BackColor = Color.FromArgb(255, 255, 255)
        TextBox28.BackColor = Color.FromArgb(255, 255, 255)
        TextBox29.BackColor = Color.FromArgb(255, 255, 255)
        TextBox30.BackColor = Color.FromArgb(255, 255, 255)
        TextBox31.BackColor = Color.FromArgb(255, 255, 255)
        TextBox32.BackColor = Color.FromArgb(255, 255, 255)
        TextBox33.BackColor = Color.FromArgb(255, 255, 255)
        TextBox34.BackColor = Color.FromArgb(255, 255, 255)
        TextBox35.BackColor = Color.FromArgb(255, 255, 255)
        TextBox36.BackColor = Color.FromArgb(255, 255, 255)
        TextBox37.BackColor = Color.FromArgb(255, 255, 255)
        TextBox38.BackColor = Color.FromArgb(255, 255, 255)
        TextBox39.BackColor = Color.FromArgb(255, 255, 255)
        TextBox40.BackColor = Color.FromArgb(255, 255, 255)
        TextBox41.BackColor = Color.FromArgb(255, 255, 255)
        TextBox42.BackColor = Color.FromArgb(255, 255, 255)
        TextBox43.BackColor = Color.FromArgb(255, 255, 255)
        TextBox44.BackColor = Color.FromArgb(255, 255, 255)
        TextBox45.BackColor = Color.FromArgb(255, 255, 255)
        ' This is the last of the 32 assignments. TextBox46 pairs with LearnSkill(31), the upper
        ' bound in the Dim LearnSkill(31) declaration.
        TextBox46.BackColor = Color.FromArgb(255, 255, 255)

    End Sub

    '習得スキルのテキストボックスに復元
    Private Sub LearnedSkill()
        '格技
        TextBox15.Text = LearnSkill(0)
        ' LearnedSkill reads indexes 0 through 31, so LearnSkill must already hold at least 32
        ' entries. A shorter array throws IndexOutOfRangeException, and an array never assigned
        ' throws NullReferenceException.
        TextBox16.Text = LearnSkill(1)
        ' Each Integer reaches Text through Visual Basic's implicit conversion to String, so a
        ' stored 7 shows as "7".
        TextBox17.Text = LearnSkill(2)
        ' LearnedSkill writes only Text and never sets a colour. A caller that needs both white
        ' boxes and current values must call both ClassReset and LearnedSkill. Because they touch
        ' different properties, either order gives the same result.
        TextBox18.Text = LearnSkill(3)
        TextBox19.Text = LearnSkill(4)
        TextBox20.Text = LearnSkill(5)
        TextBox21.Text = LearnSkill(6)
        TextBox22.Text = LearnSkill(7)
        TextBox23.Text = LearnSkill(8)
        TextBox24.Text = LearnSkill(9)
        TextBox25.Text = LearnSkill(10)
        TextBox26.Text = LearnSkill(11)
        TextBox27.Text = LearnSkill(12)
        TextBox28.Text = LearnSkill(13)
        TextBox29.Text = LearnSkill(14)
        ' The assignments run from index 0 upward in box order. Inserting a box in the middle of
        ' the block shifts every later pairing unless LearnSkill and ClassReset are renumbered
        ' with it.
        TextBox30.Text = LearnSkill(15)
        TextBox31.Text = LearnSkill(16)
        TextBox32.Text = LearnSkill(17)
        TextBox33.Text = LearnSkill(18)
        TextBox34.Text = LearnSkill(19)
        TextBox35.Text = LearnSkill(20)
        TextBox36.Text = LearnSkill(21)
        TextBox37.Text = LearnSkill(22)
        TextBox38.Text = LearnSkill(23)
        TextBox39.Text = LearnSkill(24)
        TextBox40.Text = LearnSkill(25)
        TextBox41.Text = LearnSkill(26)
        TextBox42.Text = LearnSkill(27)
        TextBox43.Text = LearnSkill(28)
        TextBox44.Text = LearnSkill(29)
        TextBox45.Text = LearnSkill(30)
        ' Index 31 is the upper bound of Dim LearnSkill(31), which creates 32 Integer elements
        ' that all start at 0. Until code stores values in LearnSkill, every box shows "0".
        TextBox46.Text = LearnSkill(31)
    End Sub

#End Region


End Class
