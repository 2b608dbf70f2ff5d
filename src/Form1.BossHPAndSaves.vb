' Tracks a chosen boss's remaining HP, ten flag checkboxes counted into DestinyStone, three save
' slots in My.Settings, and a technique list for this form. Picking a boss in ComboBox7 and
' pressing Button27 runs HPshokika, which loads BaseHP and BaseRank from the parallel tables, then
' HPkeisan. Pressing Enter in TextBox7 subtracts the typed amount from HPResult and logs it in the
' TextBox8 memo. The rank controls, the party count control and the flag boxes update shared
' fields and then call HPkeisan, and each of them wipes the memo. The save and load buttons copy
' four values between form fields and one numbered settings slot each.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "HPシステム"
    Dim WorldMap() As String = {"地域１", "地域２", "地域３", "地域４", "地域５", "地域６", "地域７", "地域８", "地域９", "地域１０"}
    ''' <summary>
    ''' Place0 through Place9 are laid end to end to index EnemyHP and EnemyRank: Place0 covers
    ''' 0–12, Place1 13–16, Place2 17–22, Place3 23–27, Place4 28–31, Place5 32–36, Place6 37–39,
    ''' Place7 40–42, Place8 43–46 and Place9 47–52, 53 entries in all. Adding a boss to any PlaceN
    ''' shifts every later index, so these arrays, both tables and the Select Case in HPshokika must
    ''' change together.
    ''' </summary>
    Dim Place0() As String = {"ボス１", "ボス２", "ボス３", "ボス４", "ボス５", "ボス６", "ボス７", "ボス８", "ボス９", "ボス１０", "ボス１１", _
        "ボス１２", "ボス１３"}
    Dim Place1() As String = {"ボス１４", "ボス１５", "ボス１６", "ボス１７"}
    Dim Place2() As String = {"ボス１８", "ボス１９", "ボス２０", "ボス２１", "ボス２２", "ボス２３"}
    Dim Place3() As String = {"ボス２４", "ボス２５", "ボス２６", "ボス２７", "ボス２８"}
    Dim Place4() As String = {"ボス２９", "ボス３０", "ボス３１", "ボス３２"}
    Dim Place5() As String = {"ボス３３", "ボス３４", "ボス３５", "ボス３６", "ボス３７"}
    Dim Place6() As String = {"ボス３８", "ボス３９", "ボス４０"}
    Dim Place7() As String = {"ボス４１", "ボス４２", "ボス４３"}
    Dim Place8() As String = {"ボス４４", "ボス４５", "ボス４６", "ボス４７"}
    ''' <summary>
    ''' The last entry, Place9(5), is the one every special case in this file tests against: it
    ''' reveals the flag controls, restricts the enemy rank to 8–10 and turns on the second-form
    ''' tracking in the damage handler.
    ''' </summary>
    Dim Place9() As String = {"ボス４８", "ボス４９", "ボス５０", "ボス５１", "ボス５２", "サルーイン"}
    ''' <summary>
    ''' Base HP per boss, in the same concatenated order as the Place arrays; every entry is 10000,
    ''' so BaseHP comes out the same whichever boss is chosen.
    ''' </summary>
    Dim EnemyHP() As Integer = {10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, _
        10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, _
        10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, _
        10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000, 10000}
    ''' <summary>
    ''' Base rank per boss, indexed like EnemyHP; every entry is 5 except index 52, the last Place9
    ''' boss, which is 8 and so sits inside the 8–10 range that CheckBox3 enforces for that boss.
    ''' </summary>
    Dim EnemyRank() As Integer = {5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, _
        5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 5, 8}
    ''' <summary>
    ''' Filled by HPshokika for the current selection; both keep their previous values when the
    ''' selection matches no case.
    ''' </summary>
    Dim BaseHP As Integer
    Dim BaseRank As Integer
    ''' <summary>
    ''' HPResult is the running remaining HP lowered by each Enter in TextBox7; MaxHPResult is the
    ''' ceiling applied after healing and the reference for the 71% form-change check.
    ''' </summary>
    Dim HPResult As Integer
    Dim MaxHPResult As Integer
    ''' <summary>
    ''' Lowered by the same inputs as HPResult, but only for the last Place9 boss, and shown on its
    ''' own in TextBox13.
    ''' </summary>
    Dim MaxSaruinHP As Integer
    Dim Saruin As Boolean
    ''' <summary>
    ''' Moved up or down by one in each flag handler below.
    ''' </summary>
    Dim DestinyStone As Integer
    Dim DSRevise As Integer

    '選択依存のHP、ランク
    Private Sub HPshokika()

        ' HPResult is zeroed and the form flag cleared before the lookup so that a new fight
        ' starts over; Button27 calls HPkeisan right after this.
        HPResult = 0
        Saruin = False '最終戦「終焉獣・サルーィン」の形態(第二形態に移行する前はFalse)
        ' SelectedItem is an Object compared with each string in turn; with nothing selected or an
        ' unmatched text no case runs. Example: choosing Place2(1) lands on index 17 + 1 = 18, so
        ' BaseHP = EnemyHP(18) and BaseRank = EnemyRank(18).
        Select Case ComboBox7.SelectedItem
            Case Place0(0)
                BaseHP = EnemyHP(0)
                BaseRank = EnemyRank(0)
            Case Place0(1)
                BaseHP = EnemyHP(1)
                BaseRank = EnemyRank(1)
            Case Place0(2)
                BaseHP = EnemyHP(2)
                BaseRank = EnemyRank(2)
            Case Place0(3)
                BaseHP = EnemyHP(3)
                BaseRank = EnemyRank(3)
            Case Place0(4)
                BaseHP = EnemyHP(4)
                BaseRank = EnemyRank(4)
            Case Place0(5)
                BaseHP = EnemyHP(5)
                BaseRank = EnemyRank(5)
            Case Place0(6)
                BaseHP = EnemyHP(6)
                BaseRank = EnemyRank(6)
            Case Place0(7)
                BaseHP = EnemyHP(7)
                BaseRank = EnemyRank(7)
            Case Place0(8)
                BaseHP = EnemyHP(8)
                BaseRank = EnemyRank(8)
            Case Place0(9)
                BaseHP = EnemyHP(9)
                BaseRank = EnemyRank(9)
            Case Place0(10)
                BaseHP = EnemyHP(10)
                BaseRank = EnemyRank(10)
            Case Place0(11)
                BaseHP = EnemyHP(11)
                BaseRank = EnemyRank(11)
            Case Place0(12)
                BaseHP = EnemyHP(12)
                BaseRank = EnemyRank(12)

            ' Place1 starts after Place0's 13 entries, so its offset is 13.
            Case Place1(0)
                BaseHP = EnemyHP(13)
                BaseRank = EnemyRank(13)
            Case Place1(1)
                BaseHP = EnemyHP(14)
                BaseRank = EnemyRank(14)
            Case Place1(2)
                BaseHP = EnemyHP(15)
                BaseRank = EnemyRank(15)
            Case Place1(3)
                BaseHP = EnemyHP(16)
                BaseRank = EnemyRank(16)

            ' Place2's offset is 13 + 4 = 17.
            Case Place2(0)
                BaseHP = EnemyHP(17)
                BaseRank = EnemyRank(17)
            Case Place2(1)
                BaseHP = EnemyHP(18)
                BaseRank = EnemyRank(18)
            Case Place2(2)
                BaseHP = EnemyHP(19)
                BaseRank = EnemyRank(19)
            Case Place2(3)
                BaseHP = EnemyHP(20)
                BaseRank = EnemyRank(20)
            Case Place2(4)
                BaseHP = EnemyHP(21)
                BaseRank = EnemyRank(21)
            Case Place2(5)
                BaseHP = EnemyHP(22)
                BaseRank = EnemyRank(22)

            Case Place3(0)
                BaseHP = EnemyHP(23)
                BaseRank = EnemyRank(23)
            Case Place3(1)
                BaseHP = EnemyHP(24)
                BaseRank = EnemyRank(24)
            Case Place3(2)
                BaseHP = EnemyHP(25)
                BaseRank = EnemyRank(25)
            Case Place3(3)
                BaseHP = EnemyHP(26)
                BaseRank = EnemyRank(26)
            Case Place3(4)
                BaseHP = EnemyHP(27)
                BaseRank = EnemyRank(27)

            Case Place4(0)
                BaseHP = EnemyHP(28)
                BaseRank = EnemyRank(28)
            Case Place4(1)
                BaseHP = EnemyHP(29)
                BaseRank = EnemyRank(29)
            Case Place4(2)
                BaseHP = EnemyHP(30)
                BaseRank = EnemyRank(30)
            Case Place4(3)
                BaseHP = EnemyHP(31)
                BaseRank = EnemyRank(31)

            Case Place5(0)
                BaseHP = EnemyHP(32)
                BaseRank = EnemyRank(32)
            Case Place5(1)
                BaseHP = EnemyHP(33)
                BaseRank = EnemyRank(33)
            Case Place5(2)
                BaseHP = EnemyHP(34)
                BaseRank = EnemyRank(34)
            Case Place5(3)
                BaseHP = EnemyHP(35)
                BaseRank = EnemyRank(35)
            Case Place5(4)
                BaseHP = EnemyHP(36)
                BaseRank = EnemyRank(36)

            Case Place6(0)
                BaseHP = EnemyHP(37)
                BaseRank = EnemyRank(37)
            Case Place6(1)
                BaseHP = EnemyHP(38)
                BaseRank = EnemyRank(38)
            Case Place6(2)
                BaseHP = EnemyHP(39)
                BaseRank = EnemyRank(39)

            Case Place7(0)
                BaseHP = EnemyHP(40)
                BaseRank = EnemyRank(40)
            Case Place7(1)
                BaseHP = EnemyHP(41)
                BaseRank = EnemyRank(41)
            Case Place7(2)
                BaseHP = EnemyHP(42)
                BaseRank = EnemyRank(42)

            Case Place8(0)
                BaseHP = EnemyHP(43)
                BaseRank = EnemyRank(43)
            Case Place8(1)
                BaseHP = EnemyHP(44)
                BaseRank = EnemyRank(44)
            Case Place8(2)
                BaseHP = EnemyHP(45)
                BaseRank = EnemyRank(45)
            Case Place8(3)
                BaseHP = EnemyHP(46)
                BaseRank = EnemyRank(46)

            ' Place9's offset is 47, so its sixth entry maps to index 52, the last slot of both
            ' tables.
            Case Place9(0)
                BaseHP = EnemyHP(47)
                BaseRank = EnemyRank(47)
            Case Place9(1)
                BaseHP = EnemyHP(48)
                BaseRank = EnemyRank(48)
            Case Place9(2)
                BaseHP = EnemyHP(49)
                BaseRank = EnemyRank(49)
            Case Place9(3)
                BaseHP = EnemyHP(50)
                BaseRank = EnemyRank(50)
            Case Place9(4)
                BaseHP = EnemyHP(51)
                BaseRank = EnemyRank(51)
            Case Place9(5)
                BaseHP = EnemyHP(52)
                BaseRank = EnemyRank(52)

                ' Choosing the last boss reveals the ten flag boxes, their TextBox9 description,
                ' TextBox13 and Label35; this procedure only makes them visible and does not hide
                ' them when another boss is picked.
                CheckBox4.Visible = True
                CheckBox5.Visible = True
                CheckBox6.Visible = True
                CheckBox7.Visible = True
                CheckBox8.Visible = True
                CheckBox9.Visible = True
                CheckBox10.Visible = True
                CheckBox11.Visible = True
                CheckBox12.Visible = True
                CheckBox13.Visible = True
                TextBox9.Visible = True
                TextBox13.Visible = True
                Label35.Visible = True

        End Select
    End Sub

    '計算結果を変更(初期化)
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        ' HPshokika must run first so that HPkeisan works from the newly selected BaseHP and
        ' BaseRank and from a zeroed HPResult.
        HPshokika()
        HPkeisan()
        TextBox8.Clear() '表示メモを消す
    End Sub

    '敵のランクを変更
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' When checked, the enemy rank in NumericUpDown7 is locked to the player's Rank; when
        ' unchecked, a free range is restored.
        If CheckBox3.Checked = True Then '敵の設定と自分のランクが合ってない時
            '終焉獣・サルーィンの特殊処理
            If ComboBox7.SelectedItem = Place9(5) Then
                ' For the last boss only ranks 8–10 are allowed, so Rank must be above 7 before it
                ' can be locked in.
                If Rank > 7 Then
                    '強制的にランクを統一させる
                    NumericUpDown7.Value = Rank
                    ' Value was assigned just above while the earlier Minimum and Maximum still
                    ' applied, so Rank has to lie in that range; pinning both limits to Rank then
                    ' leaves it as the only selectable value. A changed Value also raises
                    ' NumericUpDown7_ValueChanged, which clears the memo and recalculates.
                    NumericUpDown7.Minimum = Rank
                    NumericUpDown7.Maximum = Rank
                Else
                    ' Unchecking here raises this handler again before the next lines run: the
                    ' nested call takes the unchecked branch, sets 8–10 and calls HPkeisan, then
                    ' this call sets 8–10 again and reaches HPkeisan a second time. Example: Rank
                    ' 5 with the last boss selected leaves the box cleared and the range at 8–10.
                    CheckBox3.Checked = False
                    NumericUpDown7.Minimum = 8
                    NumericUpDown7.Maximum = 10
                End If
            Else '終焉獣・サルーィン以外
                '強制的にランクを統一させる
                NumericUpDown7.Value = Rank
                ' Same ordering as the last-boss branch: Value first, then both limits pinned to
                ' Rank.
                NumericUpDown7.Minimum = Rank
                NumericUpDown7.Maximum = Rank
            End If
        ElseIf CheckBox3.Checked = False Then '敵の設定と自分のランクが同じでもいい時
            ' Once unlocked, the last boss keeps its 8–10 range and every other boss allows 1–10.
            Select Case ComboBox7.SelectedItem
                Case Place9(5)
                    NumericUpDown7.Minimum = 8
                    NumericUpDown7.Maximum = 10
                Case Else
                    NumericUpDown7.Minimum = 1
                    NumericUpDown7.Maximum = 10
            End Select
        End If
        ' Recalculates after whichever range change was made above.
        HPkeisan()
    End Sub

    '現在のHPを入力
    Private Sub TextBox7_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        'キーが押されたときにeHandledをTrueにして処理済みであることを示すことで、ディンという音を消す
        If e.KeyChar = ChrW(13) OrElse e.KeyChar = ChrW(27) Then
            ' Enter (13) and Escape (27) are both swallowed here, but only Enter goes on to the
            ' calculation below.
            e.Handled = True
        End If

        'ENTERキーが押されたか調べる
        'KeyChar()の値が13の時はENTERキーが押された
        If e.KeyChar = ChrW(13) Then
            'ENTERキーが押された時の処理
            On Error Resume Next 'エラーを無視する

            ' The text is converted implicitly. Under On Error Resume Next a non-numeric entry
            ' makes this line and the CInt below fail silently, so HPResult is unchanged and
            ' HPkakudo stays 0 and logs nothing. A negative entry heals: with MaxHPResult 12000
            ' and HPResult 11500, typing -1000 gives 12500, which the next line caps to 12000.
            HPResult -= TextBox7.Text  '計算結果表示欄から減算
            If HPResult > MaxHPResult Then HPResult = MaxHPResult
            Dim HPkakudo As Integer = CInt(TextBox7.Text)  '入力されたダメージ
            ' At zero or below the box shows the defeat message instead of a number; HPResult
            ' itself can stay negative, and later entries keep subtracting from it.
            If HPResult <= 0 Then
                TextBox6.Text = "撃破！"
            Else
                TextBox6.Text = HPResult  '減算された結果を表示
            End If
            ' A zero entry writes nothing to the memo; positive damage and negative healing both
            ' append the signed value on a line of their own.
            If HPkakudo > 0 Then
                TextBox8.AppendText(HPkakudo & vbCrLf)  '表示メモに追記（ダメージ部分）
            ElseIf HPkakudo < 0 Then
                TextBox8.AppendText(HPkakudo & vbCrLf)  '表示メモに追記（HP回復部分）
            End If

            '終焉獣・サルーィンの特殊処理
            If ComboBox7.SelectedItem = Place9(5) Then
                ' Tracked apart from HPResult and not capped by MaxHPResult, so healing can raise
                ' it without limit.
                MaxSaruinHP -= TextBox7.Text  'MaxSaruinHPから減算
                If MaxSaruinHP <= 0 Then
                    TextBox13.Text = "第１形態撃破！"
                Else
                    TextBox13.Text = MaxSaruinHP
                End If
            End If

            '第２形態への移行判定
            If HPResult <= MaxHPResult * 0.71 AndAlso ComboBox7.SelectedItem = Place9(5) AndAlso Saruin = False Then
                TextBox8.AppendText("第２形態へ移行" & vbCrLf) '表示メモに追記
                Saruin = True '形態移行時の処理を通ったことを表す
            End If

            TextBox7.Clear() '入力されているテキストを消す
            TextBox7.Text = ""  '入力されているテキストを消す
        End If
    End Sub

    '敵の名前、パーティの数を変更
    Private Sub NumericUpDown7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown7.ValueChanged
        ' Also fires when CheckBox3 changes the value from code, so locking the rank clears the
        ' memo as well.
        TextBox8.Text = "" '表示メモをクリア
        HPkeisan()
    End Sub

    ''' <summary>
    ''' Same memo clear and recalculation for NumericUpDown6.
    ''' </summary>
    Private Sub NumericUpDown6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown6.ValueChanged
        TextBox8.Text = "" '表示メモをクリア
        HPkeisan()
    End Sub
#End Region

#Region "フラグ"
    ''' <summary>
    ''' All ten flag handlers follow one pattern: clear the memo, move DestinyStone by one toward
    ''' the new state, show that flag's conditions in TextBox9, then recalculate. Starting from 0
    ''' with every box clear, the counter equals the number of checked boxes; checking three and
    ''' clearing one leaves 2. TextBox9 is rewritten on both check and uncheck.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        TextBox8.Text = "" '表示メモをクリア
        If CheckBox4.Checked Then DestinyStone += 1 Else DestinyStone -= 1
        TextBox9.Text = ("・テオドール乱心放置" & vbCrLf & "・火の力を捧げる")
        ' HPkeisan comes after the counter update so it sees the new count.
        HPkeisan()
    End Sub
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        TextBox8.Text = "" '表示メモをクリア
        If CheckBox5.Checked Then DestinyStone += 1 Else DestinyStone -= 1
        TextBox9.Text = ("・ゴーストシップを倒す（DS取らない）" & vbCrLf & "・ナイトハルトの探索依頼を受ける（未決終了でない）" & vbCrLf & "・アクアマリンを捨てる" & vbCrLf & "・水の力を捧げる")
        HPkeisan()
    End Sub
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        TextBox8.Text = "" '表示メモをクリア
        If CheckBox6.Checked Then DestinyStone += 1 Else DestinyStone -= 1
        TextBox9.Text = ("・ニザム再会（アイシャが必要）" & vbCrLf & "・土の力を捧げる")
        HPkeisan()
    End Sub
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        TextBox8.Text = "" '表示メモをクリア
        If CheckBox7.Checked Then DestinyStone += 1 Else DestinyStone -= 1
        TextBox9.Text = ("・シルバーの洞窟に入る（DS取らない）" & vbCrLf & "・オパールを捨てる" & vbCrLf & "・風の力を捧げる")
        HPkeisan()
    End Sub
    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        TextBox8.Text = "" '表示メモをクリア
        If CheckBox8.Checked Then DestinyStone += 1 Else DestinyStone -= 1
        TextBox9.Text = ("・光の力を捧げる")
        HPkeisan()
    End Sub
    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        TextBox8.Text = "" '表示メモをクリア
        If CheckBox9.Checked Then DestinyStone += 1 Else DestinyStone -= 1
        TextBox9.Text = ("・ニンフ像解決" & vbCrLf & "・ミニオン・ストライフに負ける" & vbCrLf & "・ブラックダイアを捨てる" & vbCrLf & "・闇の力を捧げる")
        HPkeisan()
    End Sub
    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        TextBox8.Text = "" '表示メモをクリア
        If CheckBox10.Checked Then DestinyStone += 1 Else DestinyStone -= 1
        TextBox9.Text = ("・ミニオン・ワイルに負ける" & vbCrLf & "・気の力を捧げる")
        HPkeisan()
    End Sub
    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged
        TextBox8.Text = "" '表示メモをクリア
        If CheckBox11.Checked Then DestinyStone += 1 Else DestinyStone -= 1
        TextBox9.Text = ("・ミニオン・ヘイトに負ける" & vbCrLf & "・ミニオン・ヘイトに渡す" & vbCrLf & "・オブシダンソードを捨てる" & vbCrLf & "・邪の力を捧げる")
        HPkeisan()
    End Sub
    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
        TextBox8.Text = "" '表示メモをクリア
        If CheckBox12.Checked Then DestinyStone += 1 Else DestinyStone -= 1
        TextBox9.Text = ("・エメラルドを捨てる" & vbCrLf & "・魔の力を捧げる")
        HPkeisan()
    End Sub
    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        TextBox8.Text = "" '表示メモをクリア
        If CheckBox13.Checked Then DestinyStone += 1 Else DestinyStone -= 1
        TextBox9.Text = ("・バーバラを一度も仲間に加えない" & vbCrLf & "・アメジストを捨てる" & vbCrLf & "・幻の力を捧げる")
        HPkeisan()
    End Sub
#End Region

#Region "セーブ/ロード"
    '３つの枠にデータを保存
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' Each save button writes the same four values into its own numbered settings slot; slots
        ' 1, 2 and 3 differ only in the setting names and the message.
        My.Settings.主人公１ = ComboBox6.SelectedItem
        My.Settings.ランクポイント１ = Point
        My.Settings.戦闘勝利回数１ = BattleWin
        My.Settings.さまエス１ = SamaS
        ' The assignments only change the settings in memory; Save writes them to the user
        ' settings store so a later run can load them.
        My.Settings.Save()
        TextBox3.AppendText("データ１にセーブ！" & vbCrLf)
    End Sub
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        My.Settings.主人公２ = ComboBox6.SelectedItem
        My.Settings.ランクポイント２ = Point
        My.Settings.戦闘勝利回数２ = BattleWin
        My.Settings.さまエス２ = SamaS
        My.Settings.Save()
        TextBox3.AppendText("データ２にセーブ！" & vbCrLf)
    End Sub
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        My.Settings.主人公３ = ComboBox6.SelectedItem
        My.Settings.ランクポイント３ = Point
        My.Settings.戦闘勝利回数３ = BattleWin
        My.Settings.さまエス３ = SamaS
        My.Settings.Save()
        TextBox3.AppendText("データ３にセーブ！" & vbCrLf)
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' Restoring a slot sets the hero selection and the three counters, enables the play
        ' controls, and calls Keisan only after Point, BattleWin and SamaS hold the loaded values.
        ComboBox6.SelectedItem = My.Settings.主人公１
        Point = My.Settings.ランクポイント１
        ' BattleWin comes back as one less than the saved count: a slot saved with 12 yields 11
        ' before Keisan runs.
        BattleWin = My.Settings.戦闘勝利回数１ - 1
        SamaS = My.Settings.さまエス１
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = True
        Button8.Enabled = True
        Button9.Enabled = True
        Button10.Enabled = True
        Button13.Enabled = True
        Button14.Enabled = True
        Button15.Enabled = True
        Button16.Enabled = True
        Button17.Enabled = True
        Button18.Enabled = True
        TextBox2.Enabled = True
        TextBox3.Enabled = True
        TextBox5.Enabled = True
        Keisan()
        ' After the recalculation Button19 is disabled and TextBox5 shows the loaded SamaS
        ' followed by its counter suffix.
        Button19.Enabled = False
        TextBox5.Text = SamaS & " 匹"
        TextBox3.AppendText("データ１をロード！" & vbCrLf)
    End Sub
    ''' <summary>
    ''' Same restore sequence as Button21, reading slot 2.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        ComboBox6.SelectedItem = My.Settings.主人公２
        Point = My.Settings.ランクポイント２
        BattleWin = My.Settings.戦闘勝利回数２ - 1
        SamaS = My.Settings.さまエス２
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = True
        Button8.Enabled = True
        Button9.Enabled = True
        Button10.Enabled = True
        Button13.Enabled = True
        Button14.Enabled = True
        Button15.Enabled = True
        Button16.Enabled = True
        Button17.Enabled = True
        Button18.Enabled = True
        TextBox2.Enabled = True
        TextBox3.Enabled = True
        TextBox5.Enabled = True
        Keisan()
        Button19.Enabled = False
        TextBox5.Text = SamaS & " 匹"
        TextBox3.AppendText("データ２をロード！" & vbCrLf)
    End Sub
    ''' <summary>
    ''' Same restore sequence as Button21, reading slot 3.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        ComboBox6.SelectedItem = My.Settings.主人公３
        Point = My.Settings.ランクポイント３
        BattleWin = My.Settings.戦闘勝利回数３ - 1
        SamaS = My.Settings.さまエス３
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = True
        Button8.Enabled = True
        Button9.Enabled = True
        Button10.Enabled = True
        Button13.Enabled = True
        Button14.Enabled = True
        Button15.Enabled = True
        Button16.Enabled = True
        Button17.Enabled = True
        Button18.Enabled = True
        TextBox2.Enabled = True
        TextBox3.Enabled = True
        TextBox5.Enabled = True
        Keisan()
        Button19.Enabled = False
        TextBox5.Text = SamaS & " 匹"
        TextBox3.AppendText("データ３をロード！" & vbCrLf)
    End Sub

    ''' <summary>
    ''' Switches the technique list in ComboBox10 to the category chosen in ComboBox9, first
    ''' emptying and disabling the name and effect boxes so that no entry from the previous
    ''' technique remains.
    ''' </summary>
    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
        TextBox10.Text = "" '戦技名
        TextBox11.Text = "" '戦技効果
        TextBox10.Enabled = False
        TextBox11.Enabled = False
        ComboBox10.Enabled = True
        ' Clearing before AddRange keeps entries from earlier categories from piling up in the
        ' list.
        ComboBox10.Items.Clear() '一度アイテムをクリア

        ' The placeholder text and the cleared selection mean no technique counts as chosen until
        ' the user picks one.
        ComboBox10.Text = "技名を選択"
        ComboBox10.SelectedItem = Nothing

        '選択項目毎にアイテムを切り替える
        Select Case ComboBox9.SelectedItem
            ' Skill(0) through Skill(14) pair with Waza00 through Waza14 in order; a category
            ' matching none of them leaves ComboBox10 empty but enabled.
            Case Skill(0)
                ComboBox10.Items.AddRange(Waza00)
            Case Skill(1)
                ComboBox10.Items.AddRange(Waza01)
            Case Skill(2)
                ComboBox10.Items.AddRange(Waza02)
            Case Skill(3)
                ComboBox10.Items.AddRange(Waza03)
            Case Skill(4)
                ComboBox10.Items.AddRange(Waza04)
            Case Skill(5)
                ComboBox10.Items.AddRange(Waza05)
            Case Skill(6)
                ComboBox10.Items.AddRange(Waza06)
            Case Skill(7)
                ComboBox10.Items.AddRange(Waza07)
            Case Skill(8)
                ComboBox10.Items.AddRange(Waza08)
            Case Skill(9)
                ComboBox10.Items.AddRange(Waza09)
            Case Skill(10)
                ComboBox10.Items.AddRange(Waza10)
            Case Skill(11)
                ComboBox10.Items.AddRange(Waza11)
            Case Skill(12)
                ComboBox10.Items.AddRange(Waza12)
            Case Skill(13)
                ComboBox10.Items.AddRange(Waza13)
            Case Skill(14)
                ComboBox10.Items.AddRange(Waza14)
        End Select
    End Sub

#End Region

End Class
