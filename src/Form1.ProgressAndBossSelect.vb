' Keeps a running point total, a battle counter (BattleWin) and a second tally (SamaS) that change
' through buttons or digits typed in TextBox2, and works out boss HP from the chosen area, boss
' and rank. Every scoring or correction action first calls BackLog to save the current values,
' then changes Point, BattleWin or SamaS, then calls Keisan. Undo (Button19) and redo (Button20)
' move through five saved slots, while quick save (Button12) and quick load (Button11) keep one
' separate copy and clear that history. Choosing an area in ComboBox8 fills the boss list in
' ComboBox7. Choosing a boss resets its options, sets the allowed range of NumericUpDown7 and
' calls HPkeisan. The radio buttons only fill TextBox4 with fixed reference lists.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes a fixed list into TextBox4, one name per line, each with an R number; the empty line
    ''' splits it into two groups. The handler does not test Checked, so it also runs when this
    ''' button is cleared, and the list left on screen is the one written by whichever handler runs
    ''' last.
    ''' </summary>
    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        TextBox4.Clear()
        TextBox4.Text = "魔眼虫　R1" + vbCrLf + "幻眼虫　R2" + vbCrLf + "ピー　R3" + vbCrLf + "ガーゴイル　R4" + vbCrLf + "ジャム　R5" + vbCrLf + "パワーデビル　R7" _
            + vbCrLf + "ナッツ　R7" + vbCrLf + "ラミア　R8" + vbCrLf + "デーモンコマンド　R8" + vbCrLf + "イフリート　R8" + vbCrLf + vbCrLf + "デーモンスカウト　R2" + vbCrLf _
            + "トゥマンの影武者　R2" + vbCrLf + "イフリート（テオ乱）　R8" + vbCrLf + "マベルロード　R6" + vbCrLf + "幸運の魔女　R8" + vbCrLf + "煉獄魔人　R7" + vbCrLf + "アラストル　R8"
    End Sub

    ''' <summary>
    ''' Same pattern as RadioButton10 with another list; Clear followed by Text replaces the whole
    ''' content rather than appending.
    ''' </summary>
    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        TextBox4.Clear()
        TextBox4.Text = "ゾンビ　R1" + vbCrLf + "強ゾンビ　R2" + vbCrLf + "屍鬼　R3" + vbCrLf + "ゴースト　R4" + vbCrLf + "マミー　R5" + vbCrLf + "グール　R6" _
            + vbCrLf + "腐竜　R7" + vbCrLf + "ワイト　R8" + vbCrLf + "ソードスレイブ　R8" + vbCrLf + "スペクター　R8" + vbCrLf + vbCrLf + "アニメーテッド　R4" + vbCrLf _
            + "獅子王　R6" + vbCrLf + "さまよえるエスタミル人　R4" + vbCrLf + "エスタミル・シャドウ　R4" + vbCrLf + "ヴァンパイア　R8" + vbCrLf + "ヴァンパイアしもべ　R4" + vbCrLf + "ヴァンパイア（村人）　R1" _
            + vbCrLf + "ソウルドレイン　R7" + vbCrLf + "冥府の戦士　R6" + vbCrLf + "煉獄竜　R7" + vbCrLf + "フローズンボディ　R7"
    End Sub

    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        TextBox4.Clear()
        TextBox4.Text = "甲魚　R1" + vbCrLf + "マンクローカー　R2" + vbCrLf + "アクアサーペント　R3" + vbCrLf + "ガンフィッシュ　R3　お供" + vbCrLf + "コーラルクラブ　R4" + vbCrLf + "マグナムフィッシュ　R5" _
            + vbCrLf + "アーマージェリー　R6" + vbCrLf + "デスクローカー　R7" + vbCrLf + "ギガントワーム　R8" + vbCrLf + "化石魚　R8" + vbCrLf + "ディープテンタクラー　R8" + vbCrLf + vbCrLf _
            + "ブレードイリス　R6" + vbCrLf + "ゴーストシップ　R7" + vbCrLf + "煉獄ガニ　R7" + vbCrLf + "煉獄魚　R7" + vbCrLf + "ジャスコニィ　R7"
    End Sub

    ''' <summary>
    ''' One group only, with no empty line inside it; some entries carry a note after the R number.
    ''' </summary>
    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        TextBox4.Clear()
        TextBox4.Text = "人さらい　R1" + vbCrLf + "ごろつき　R2" + vbCrLf + "奴隷商人　R2" + vbCrLf + "神殿兵　R2" + vbCrLf + "ウハンジガード　R2" + vbCrLf + "ウハンジ　R1" _
            + vbCrLf + "クジャラート兵　R2" + vbCrLf + "セケト神殿兵　R2" + vbCrLf + "トゥマンガード　R2" + vbCrLf + "トゥマン　R5" + vbCrLf + "アサシン　R2" + vbCrLf + "アサシン女闘士　R1" + vbCrLf + "アサシン女術士　R1" + vbCrLf + "アサシンボス　R1" _
            + vbCrLf + "ガラハド　R5" + vbCrLf + "用心棒　R2" + vbCrLf + "ローバーンガード　R2" + vbCrLf + "商船団員　R1" + vbCrLf + "海兵　R1" + vbCrLf + "暗殺者　R2" _
            + vbCrLf + "サルーインの信徒　R1" + vbCrLf + "サルーインの神官　R3" + vbCrLf + "メルビルの盗賊　R3" + vbCrLf + "海賊　R2 パイレーツ" + vbCrLf + "海賊　R3　メルビル" _
            + vbCrLf + "ブッチャー親衛隊　R4" + vbCrLf + "ブッチャー　R7" + vbCrLf + "ウェイ＝クビン　R6" + vbCrLf + "フリーレ　R7" + vbCrLf + "守護獣　R8" + vbCrLf + "竜騎士　R5" _
            + vbCrLf + "レッドドラゴン　R7" + vbCrLf + "シルバードラゴン　R7" + vbCrLf + "ゴールドドラゴン　R7　ゴマ" + vbCrLf + "ゴールドドラゴン　R8　試練" + vbCrLf + "刀鬼　R8"
    End Sub

    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        TextBox4.Clear()
        TextBox4.Text = "ミニオン・ワイル　R5" + vbCrLf + "ミニオン・ストライフ　R5" + vbCrLf + "ミニオン・ヘイト　R5" + vbCrLf + "水竜　R7" + vbCrLf + "濁竜　R7" + vbCrLf + "アディリス　R7" _
            + vbCrLf + "キルリス　R7" + vbCrLf + "タイニィフェザー　R7" + vbCrLf + "イノーマスウィング　R7" + vbCrLf + "フレイムタイラント　R7" + vbCrLf + "ブレイズスレイブ　R7" _
            + vbCrLf + "ジュエルビースト　R8" + vbCrLf + "デス　R8" + vbCrLf + "シェラハ　R8" + vbCrLf + "サルーイン　R8"
    End Sub

    ''' <summary>
    ''' Point steps from smallest to largest: Button2 to Button9 match TextBox2 entries "1" to "8".
    ''' BackLog must run before Point changes, so that slot 0 holds the state from before this
    ''' action and undo can return to it. Here rank 1 adds 9, rank 2 adds 4.5, and any other Rank
    ''' adds 1.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        BackLog()
        Select Case Rank
            Case 1
                Point = Point + 9
            Case 2
                Point = Point + 4.5
            ' Any rank beyond the table, and any value outside it, still adds 1.
            Case Else
                Point = Point + 1
        End Select
        Keisan()
    End Sub

    ''' <summary>
    ''' The table moves one rank to the right: each listed rank gets 4.5 more than with Button2.
    ''' Example: rank 2 adds 9 here, against 4.5 with Button2.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        BackLog()
        Select Case Rank
            Case 1
                Point = Point + 13.5
            Case 2
                Point = Point + 9
            Case 3
                Point = Point + 4.5
            Case Else
                Point = Point + 1
        End Select
        Keisan()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        BackLog()
        Select Case Rank
            Case 1
                Point = Point + 18
            Case 2
                Point = Point + 13.5
            Case 3
                Point = Point + 9
            Case 4
                Point = Point + 4.5
            Case Else
                Point = Point + 1
        End Select
        Keisan()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        BackLog()
        Select Case Rank
            Case 1
                Point = Point + 22.5
            Case 2
                Point = Point + 18
            Case 3
                Point = Point + 13.5
            Case 4
                Point = Point + 9
            Case 5
                Point = Point + 4.5
            Case Else
                Point = Point + 1
        End Select
        Keisan()
    End Sub

    ''' <summary>
    ''' Ranks 1 to 5 follow steps of 4.5, from 27 down to 9, and rank 6 gets 3.5, which is 1 below
    ''' the next step of that series.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        BackLog()
        Select Case Rank
            Case 1
                Point = Point + 27
            Case 2
                Point = Point + 22.5
            Case 3
                Point = Point + 18
            Case 4
                Point = Point + 13.5
            Case 5
                Point = Point + 9
            Case 6
                Point = Point + 3.5
            Case Else
                Point = Point + 1
        End Select
        Keisan()
    End Sub

    ''' <summary>
    ''' Rank 6 gets 8 and rank 7 gets 3.5, each 1 below the 4.5 series that ranks 1 to 5 follow.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        BackLog()
        Select Case Rank
            Case 1
                Point = Point + 31.5
            Case 2
                Point = Point + 27
            Case 3
                Point = Point + 22.5
            Case 4
                Point = Point + 18
            Case 5
                Point = Point + 13.5
            Case 6
                Point = Point + 8
            Case 7
                Point = Point + 3.5
            Case Else
                Point = Point + 1
        End Select
        Keisan()
    End Sub

    ''' <summary>
    ''' Ranks 6 and 7 keep the same offset (12.5 and 8), and rank 8 gets 1.5.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        BackLog()
        Select Case Rank
            Case 1
                Point = Point + 36
            Case 2
                Point = Point + 31.5
            Case 3
                Point = Point + 27
            Case 4
                Point = Point + 22.5
            Case 5
                Point = Point + 18
            Case 6
                Point = Point + 12.5
            Case 7
                Point = Point + 8
            Case 8
                Point = Point + 1.5
            Case Else
                Point = Point + 1
        End Select
        Keisan()
    End Sub

    ''' <summary>
    ''' The table lists ranks 1 to 10 and has no Case Else, so a Rank outside that range adds
    ''' nothing, while rank 10 adds 1. TextBox2's entry "8" uses the same values but adds 1 for any
    ''' rank past 9.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        BackLog()
        Select Case Rank
            Case 1
                Point = Point + 40.5
            Case 2
                Point = Point + 36
            Case 3
                Point = Point + 31.5
            Case 4
                Point = Point + 27
            Case 5
                Point = Point + 22.5
            Case 6
                Point = Point + 17
            Case 7
                Point = Point + 12.5
            Case 8
                Point = Point + 3.5
            Case 9
                Point = Point + 1.5
            Case 10
                Point = Point + 1
        End Select
        Keisan()
    End Sub

    ''' <summary>
    ''' Lets a digit confirmed with Enter do what a button does: "1" to "8" repeat the tables of
    ''' Button2 to Button9, and "0" repeats Button10.
    ''' </summary>
    Private Sub TextBox2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Trim drops the line break that Mono's multi-line box adds on Enter despite MaxLength.
            Select Case TextBox2.Text.Trim
                Case Is = "1"
                    BackLog()
                    Select Case Rank
                        Case 1
                            Point = Point + 9
                        Case 2
                            Point = Point + 4.5
                        Case Else
                            Point = Point + 1
                    End Select
                Case Is = "2"
                    BackLog()
                    Select Case Rank
                        Case 1
                            Point = Point + 13.5
                        Case 2
                            Point = Point + 9
                        Case 3
                            Point = Point + 4.5
                        Case Else
                            Point = Point + 1
                    End Select
                Case Is = "3"
                    BackLog()
                    Select Case Rank
                        Case 1
                            Point = Point + 18
                        Case 2
                            Point = Point + 13.5
                        Case 3
                            Point = Point + 9
                        Case 4
                            Point = Point + 4.5
                        Case Else
                            Point = Point + 1
                    End Select
                Case Is = "4"
                    BackLog()
                    Select Case Rank
                        Case 1
                            Point = Point + 22.5
                        Case 2
                            Point = Point + 18
                        Case 3
                            Point = Point + 13.5
                        Case 4
                            Point = Point + 9
                        Case 5
                            Point = Point + 4.5
                        Case Else
                            Point = Point + 1
                    End Select
                Case Is = "5"
                    BackLog()
                    Select Case Rank
                        Case 1
                            Point = Point + 27
                        Case 2
                            Point = Point + 22.5
                        Case 3
                            Point = Point + 18
                        Case 4
                            Point = Point + 13.5
                        Case 5
                            Point = Point + 9
                        Case 6
                            Point = Point + 3.5
                        Case Else
                            Point = Point + 1
                    End Select
                Case Is = "6"
                    BackLog()
                    Select Case Rank
                        Case 1
                            Point = Point + 31.5
                        Case 2
                            Point = Point + 27
                        Case 3
                            Point = Point + 22.5
                        Case 4
                            Point = Point + 18
                        Case 5
                            Point = Point + 13.5
                        Case 6
                            Point = Point + 8
                        Case 7
                            Point = Point + 3.5
                        Case Else
                            Point = Point + 1
                    End Select
                Case Is = "7"
                    BackLog()
                    Select Case Rank
                        Case 1
                            Point = Point + 36
                        Case 2
                            Point = Point + 31.5
                        Case 3
                            Point = Point + 27
                        Case 4
                            Point = Point + 22.5
                        Case 5
                            Point = Point + 18
                        Case 6
                            Point = Point + 12.5
                        Case 7
                            Point = Point + 8
                        Case 8
                            Point = Point + 1.5
                        Case Else
                            Point = Point + 1
                    End Select
                Case Is = "8"
                    BackLog()
                    Select Case Rank
                        Case 1
                            Point = Point + 40.5
                        Case 2
                            Point = Point + 36
                        Case 3
                            Point = Point + 31.5
                        Case 4
                            Point = Point + 27
                        Case 5
                            Point = Point + 22.5
                        Case 6
                            Point = Point + 17
                        Case 7
                            Point = Point + 12.5
                        Case 8
                            Point = Point + 3.5
                        Case 9
                            Point = Point + 1.5
                        Case Else
                            Point = Point + 1
                    End Select
                ' Matches Button10: the same rank table, plus one more SamaS, shown in TextBox5
                ' with its suffix.
                Case Is = "0"
                    BackLog()
                    Select Case Rank
                        Case 1
                            Point = Point + 22.5
                        Case 2
                            Point = Point + 18
                        Case 3
                            Point = Point + 13.5
                        Case 4
                            Point = Point + 9
                        Case 5
                            Point = Point + 4.5
                        Case Else
                            Point = Point + 1
                    End Select
                    SamaS = SamaS + 1
                    TextBox5.Text = SamaS & " 匹"
                ' Any other text, including an empty box, lowers BattleWin by one and takes no
                ' BackLog snapshot, so the undo slots do not hold the state from before this step.
                Case Else
                    BattleWin = BattleWin - 1
            End Select
            ' Keisan runs after every Enter, valid or not, and the box is emptied so the next
            ' entry starts fresh.
            Keisan()
            TextBox2.Clear()
            TextBox2.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Adds points by the same rank table as Button5 and counts one more SamaS. BackLog runs first,
    ''' so an undo also restores the old SamaS.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        BackLog()
        Select Case Rank
            Case 1
                Point = Point + 22.5
            Case 2
                Point = Point + 18
            Case 3
                Point = Point + 13.5
            Case 4
                Point = Point + 9
            Case 5
                Point = Point + 4.5
            Case Else
                Point = Point + 1
        End Select
        SamaS = SamaS + 1
        Keisan()
        TextBox5.Text = SamaS & " 匹"
    End Sub

    ''' <summary>
    ''' Quick save copies Point, BattleWin and SamaS into QSave slots 0, 1 and 2, keeps the
    ''' ComboBox6 choice, and enables loading through Button11.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        QSave(0) = Point
        QSave(1) = BattleWin
        QSave(2) = SamaS
        QSaveChara = ComboBox6.SelectedItem
        TextBox3.AppendText("クイックセーブ！" & vbCrLf)
        Button11.Enabled = True
        Button19.Enabled = False
        Button20.Enabled = False
        ' Drops the undo history: counters go back to 0, and new six-element arrays (upper bound
        ' 5) start at zero, so undo and redo cannot reach states from before the save. Button19
        ' and Button20 are disabled to match.
        BackOn = False
        BackCnt = 0
        BackPush = 0
        Me.BackPoint = New Decimal(5) {}
        Me.BackBattleWin = New Integer(5) {}
        Me.BackSamaS = New Integer(5) {}
    End Sub

    ''' <summary>
    ''' Quick load restores the saved character choice and the three values, clears the undo history
    ''' the same way Button12 does, then runs Keisan once on the restored values.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ComboBox6.SelectedItem = QSaveChara
        Point = QSave(0)
        ' BattleWin is set one below the saved value just before Keisan runs, as in the undo and
        ' redo handlers; the scoring handlers leave BattleWin unchanged before their Keisan call.
        BattleWin = QSave(1) - 1
        SamaS = QSave(2)
        BackOn = False
        BackCnt = 0
        BackPush = 0
        Me.BackPoint = New Decimal(5) {}
        Me.BackBattleWin = New Integer(5) {}
        Me.BackSamaS = New Integer(5) {}
        Keisan()
        Button19.Enabled = False
        Button20.Enabled = False
        TextBox5.Text = SamaS & " 匹"
        TextBox3.AppendText("QSデータをロードしました" & vbCrLf)
    End Sub

    ''' <summary>
    ''' Manual corrections: Button13 to Button18 add or take away 10, 1 or 0.5 points. Each takes a
    ''' snapshot first so it can be undone, and each lowers BattleWin by one before Keisan, as an
    ''' invalid TextBox2 entry does.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        BackLog()
        Point = Point + 10
        BattleWin = BattleWin - 1
        Keisan()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        BackLog()
        Point = Point - 10
        BattleWin = BattleWin - 1
        Keisan()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        BackLog()
        Point = Point + 1
        BattleWin = BattleWin - 1
        Keisan()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        BackLog()
        Point = Point - 1
        BattleWin = BattleWin - 1
        Keisan()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        BackLog()
        Point = Point + 0.5
        BattleWin = BattleWin - 1
        Keisan()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        BackLog()
        Point = Point - 0.5
        BattleWin = BattleWin - 1
        Keisan()
    End Sub

    ''' <summary>
    ''' Pushes the current Point, BattleWin and SamaS onto a history of five slots before a change:
    ''' slot 0 is the newest, each older entry moves down one place, and what slot 4 held before is
    ''' dropped.
    ''' </summary>
    Private Sub BackLog()
        ' BackOn is set by an undo. A new action after an undo restarts BackCnt and BackPush at 0,
        ' so the redo position is given up. The older slots keep their values, but with BackCnt
        ' back at 1 the next undo disables Button19 after one step.
        If BackOn = True Then
            BackCnt = 0
            BackPush = 0
        End If
        BackOn = False
        ' Copying runs from the oldest slot toward the newest. In the other order slot 1 would be
        ' overwritten before it moved, and every slot would end up holding the same state.
        BackPoint(4) = BackPoint(3)
        BackBattleWin(4) = BackBattleWin(3)
        BackSamaS(4) = BackSamaS(3)
        BackPoint(3) = BackPoint(2)
        BackBattleWin(3) = BackBattleWin(2)
        BackSamaS(3) = BackSamaS(2)
        BackPoint(2) = BackPoint(1)
        BackBattleWin(2) = BackBattleWin(1)
        BackSamaS(2) = BackSamaS(1)
        BackPoint(1) = BackPoint(0)
        BackBattleWin(1) = BackBattleWin(0)
        BackSamaS(1) = BackSamaS(0)
        BackPoint(0) = Point
        BackBattleWin(0) = BattleWin
        BackSamaS(0) = SamaS
        ' BackCnt counts the filled slots and stops at 5. Example: after three actions it is 3;
        ' after seven it stays at 5.
        Select Case BackCnt
            Case 0, 1, 2, 3, 4
                BackCnt = BackCnt + 1
            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' Undo: each click restores the next older slot, with BackPush choosing which (0 is the state
    ''' just before the latest action). It sets BackOn so that the next BackLog resets the counters.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        BackOn = True
        Select Case BackPush
            Case 0
                Point = BackPoint(0)
                BattleWin = BackBattleWin(0) - 1
                SamaS = BackSamaS(0)
                Keisan()
                BackPush = BackPush + 1
                Button20.Enabled = True
                ' Button19 turns off once BackPush reaches BackCnt, because no older snapshot
                ' exists. Example: with BackCnt 3, the clicks load slots 0, 1 and 2, and the third
                ' click disables the button.
                If BackCnt = 1 Then
                    Button19.Enabled = False
                End If
            Case 1
                Point = BackPoint(1)
                BattleWin = BackBattleWin(1) - 1
                SamaS = BackSamaS(1)
                Keisan()
                BackPush = BackPush + 1
                Button20.Enabled = True
                If BackCnt = 2 Then
                    Button19.Enabled = False
                End If
            Case 2
                Point = BackPoint(2)
                BattleWin = BackBattleWin(2) - 1
                SamaS = BackSamaS(2)
                Keisan()
                BackPush = BackPush + 1
                Button20.Enabled = True
                If BackCnt = 3 Then
                    Button19.Enabled = False
                End If
            Case 3
                Point = BackPoint(3)
                BattleWin = BackBattleWin(3) - 1
                SamaS = BackSamaS(3)
                Keisan()
                BackPush = BackPush + 1
                Button20.Enabled = True
                If BackCnt = 4 Then
                    Button19.Enabled = False
                End If
            ' Slot 4 is the oldest slot kept, so this case always disables further undo.
            Case 4
                Point = BackPoint(4)
                BattleWin = BackBattleWin(4) - 1
                SamaS = BackSamaS(4)
                Keisan()
                BackPush = BackPush + 1
                Button20.Enabled = True
                Button19.Enabled = False
        End Select
        ' TextBox5 is updated after the Select, so it refreshes even when BackPush is outside 0 to
        ' 4 and nothing was restored.
        TextBox5.Text = SamaS & " 匹"
    End Sub

    ''' <summary>
    ''' Redo moves back toward the newest state. After BackPush undos, the screen shows slot
    ''' BackPush-1; redo restores slot BackPush-2 and lowers BackPush by one. Example: after two
    ''' undos BackPush is 2 and slot 1 is shown, and redo loads slot 0 and leaves BackPush at 1.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Select Case BackPush
            Case 1
                Point = BackPoint(5)
                BattleWin = BackBattleWin(5) - 1
                SamaS = BackSamaS(5)
                Keisan()
                BackPush = BackPush - 1
                Button19.Enabled = True
                Button20.Enabled = False
            ' Button19 is enabled again because the state just left is once more an older step to
            ' undo to.
            Case 2
                Point = BackPoint(0)
                BattleWin = BackBattleWin(0) - 1
                SamaS = BackSamaS(0)
                Keisan()
                BackPush = BackPush - 1
                Button19.Enabled = True
                Button20.Enabled = True
            Case 3
                Point = BackPoint(1)
                BattleWin = BackBattleWin(1) - 1
                SamaS = BackSamaS(1)
                Keisan()
                BackPush = BackPush - 1
                Button19.Enabled = True
                Button20.Enabled = True
            Case 4
                Point = BackPoint(2)
                BattleWin = BackBattleWin(2) - 1
                SamaS = BackSamaS(2)
                Keisan()
                BackPush = BackPush - 1
                Button19.Enabled = True
                Button20.Enabled = True
            Case 5
                Point = BackPoint(3)
                BattleWin = BackBattleWin(3) - 1
                SamaS = BackSamaS(3)
                Keisan()
                BackPush = BackPush - 1
                Button19.Enabled = True
                Button20.Enabled = True
        End Select
        TextBox5.Text = SamaS & " 匹"
    End Sub

    ''' <summary>
    ''' Choosing an area resets the boss panel: the HP boxes are cleared and disabled, the boss list
    ''' is emptied and refilled, and the option check boxes and TextBox9 are hidden. The boxes are
    ''' enabled again only after a boss is picked in ComboBox7.
    ''' </summary>
    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        TextBox6.Text = ""
        TextBox8.Text = ""
        TextBox6.Enabled = False
        TextBox7.Enabled = False
        TextBox8.Enabled = False
        ComboBox7.Enabled = True
        ComboBox7.Items.Clear()
        ComboBox7.Text = "ボス名を選択"
        ComboBox7.SelectedItem = Nothing
        CheckBox4.Visible = False
        CheckBox5.Visible = False
        CheckBox6.Visible = False
        CheckBox7.Visible = False
        CheckBox8.Visible = False
        CheckBox9.Visible = False
        CheckBox10.Visible = False
        CheckBox11.Visible = False
        CheckBox12.Visible = False
        CheckBox13.Visible = False
        TextBox9.Visible = False
        ' With CheckBox3 on, the rank control is fixed to the current Rank by making Minimum and
        ' Maximum equal; with it off, any rank from 1 to 10 can be chosen.
        If CheckBox3.Checked = True Then
            NumericUpDown7.Value = Rank
            NumericUpDown7.Minimum = Rank
            NumericUpDown7.Maximum = Rank
        ElseIf CheckBox3.Checked = False Then
            NumericUpDown7.Minimum = 1
            NumericUpDown7.Maximum = 10
        End If
        ' Each entry of WorldMap has a matching Place array of boss names; an area that matches
        ' none leaves ComboBox7 empty.
        Select Case ComboBox8.SelectedItem
            Case Is = WorldMap(0)
                ComboBox7.Items.AddRange(Place0)
            Case Is = WorldMap(1)
                ComboBox7.Items.AddRange(Place1)
            Case Is = WorldMap(2)
                ComboBox7.Items.AddRange(Place2)
            Case Is = WorldMap(3)
                ComboBox7.Items.AddRange(Place3)
            Case Is = WorldMap(4)
                ComboBox7.Items.AddRange(Place4)
            Case Is = WorldMap(5)
                ComboBox7.Items.AddRange(Place5)
            Case Is = WorldMap(6)
                ComboBox7.Items.AddRange(Place6)
            Case Is = WorldMap(7)
                ComboBox7.Items.AddRange(Place7)
            Case Is = WorldMap(8)
                ComboBox7.Items.AddRange(Place8)
            Case Is = WorldMap(9)
                ComboBox7.Items.AddRange(Place9)
            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' Picking a boss clears every option: check boxes 4 to 13 are hidden and unchecked, the extra
    ''' boxes and Label35 are hidden, and DestinyStone and DSRevise are zeroed. HPshokika then runs
    ''' before the rank range is set and before HPkeisan works out the HP.
    ''' </summary>
    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        TextBox6.Enabled = True
        TextBox7.Enabled = True
        TextBox8.Enabled = True
        TextBox8.Text = ""
        CheckBox4.Visible = False
        CheckBox4.Checked = False
        CheckBox5.Visible = False
        CheckBox5.Checked = False
        CheckBox6.Visible = False
        CheckBox6.Checked = False
        CheckBox7.Visible = False
        CheckBox7.Checked = False
        CheckBox8.Visible = False
        CheckBox8.Checked = False
        CheckBox9.Visible = False
        CheckBox9.Checked = False
        CheckBox10.Visible = False
        CheckBox10.Checked = False
        CheckBox11.Visible = False
        CheckBox11.Checked = False
        CheckBox12.Visible = False
        CheckBox12.Checked = False
        CheckBox13.Visible = False
        CheckBox13.Checked = False
        TextBox9.Visible = False
        TextBox13.Visible = False
        Label35.Visible = False
        DestinyStone = 0
        DSRevise = 0
        HPshokika()
        'wayne&frei戦を選択するとランクアップした状態で計算する
        If CheckBox3.Checked = True Then
            ' The fixed rank is kept only above 7. At 7 or below, CheckBox3 is cleared and the
            ' full range from 1 to 10 returns. Example: a value of 8 stays fixed, while 5 turns
            ' the option off.
            If NumericUpDown7.Value > 7 Then
                NumericUpDown7.Value = Rank
                NumericUpDown7.Minimum = Rank
                NumericUpDown7.Maximum = Rank
            Else
                CheckBox3.Checked = False
                NumericUpDown7.Minimum = 1
                NumericUpDown7.Maximum = 10
            End If
        ElseIf CheckBox3.Checked = False Then
            Select Case ComboBox7.SelectedItem
                ' Place9(5) allows only ranks 8 to 10. Raising Minimum to 8 also pulls a lower
                ' current value up to 8, as NumericUpDown does when Minimum passes Value.
                Case Is = Place9(5)
                    NumericUpDown7.Minimum = 8
                    NumericUpDown7.Maximum = 10
                Case Else
                    NumericUpDown7.Minimum = 1
                    NumericUpDown7.Maximum = 10
            End Select
        End If
        HPkeisan()
    End Sub

    ''' <summary>
    ''' Computes boss HP from BaseHP and shows it in TextBox6. The percentage comes from
    ''' NumericUpDown6 and from the gap between the chosen rank and BaseRank; it is clamped, and
    ''' then the DSRevise bonus used for Place9(5) is added.
    ''' </summary>
    Private Sub HPkeisan()
        'サルーイン専用　初期値>>>DestinyStone = 0値にする
        If ComboBox7.SelectedItem = Place9(5) Then
            ' DestinyStone values 0 to 5 give a DSRevise equal to the stone count. Values 6 to 9
            ' give 20, 40, 60 or 80, or only 5 while NumericUpDown6 is 0. Any other value, such as
            ' 10, leaves DSRevise as it was.
            Select Case DestinyStone
                Case 0
                    DSRevise = 0
                Case 1
                    DSRevise = 1
                Case 2
                    DSRevise = 2
                Case 3
                    DSRevise = 3
                Case 4
                    DSRevise = 4
                Case 5
                    DSRevise = 5
                Case 6
                    If NumericUpDown6.Value = 0 Then
                        DSRevise = 5
                    Else
                        DSRevise = 20
                    End If
                Case 7
                    If NumericUpDown6.Value = 0 Then
                        DSRevise = 5
                    Else
                        DSRevise = 40
                    End If
                Case 8
                    If NumericUpDown6.Value = 0 Then
                        DSRevise = 5
                    Else
                        DSRevise = 60
                    End If
                Case 9
                    If NumericUpDown6.Value = 0 Then
                        DSRevise = 5
                    Else
                        DSRevise = 80
                    End If
                Case Else

            End Select
        End If
        '以降は通常
        Dim HPRevise As Decimal
        ' Each unit of NumericUpDown6 adds 3 percent, and each rank above BaseRank adds 10 (each
        ' rank below takes 10 away). Example: NumericUpDown6 at 2, rank 9 and BaseRank 8 give 6 +
        ' 10 = 16.
        HPRevise = NumericUpDown6.Value * 3 + (NumericUpDown7.Value - BaseRank) * 10
        ' The clamp to the range -20 to 50 is applied before DSRevise is added, so the bonus can
        ' push the total past 50. Example: 65 is cut to 50, and with a DSRevise of 40 the total
        ' becomes 90.
        If HPRevise > 50 Then
            HPRevise = 50
        ElseIf HPRevise < -20 Then
            HPRevise = -20
        End If
        ' For bosses other than Place9(5), DSRevise is whatever was last stored; the
        ' boss-selection handler sets it to zero before calling here.
        HPRevise = HPRevise + DSRevise
        ' Truncate drops any fraction of a point. Example: a BaseHP of 10000 gives 11600 at 16
        ' percent and 8000 at -20.
        HPResult = Math.Truncate(BaseHP + BaseHP * HPRevise / 100)
        ' DestinyStone 10 on Place9(5) replaces the computed value with a fixed 90000, so HPRevise
        ' has no effect in that case.
        If DestinyStone = 10 Then
            If ComboBox7.SelectedItem = Place9(5) Then
                HPResult = 90000
            End If
        End If
        TextBox6.Text = HPResult
        If ComboBox7.SelectedItem = Place9(5) Then  'サルーインのみデミアンHP表示
            ' The second HP is 29 percent of the boss HP with the fraction dropped, in whole
            ' numbers so that no rounding of 0.29 loses a point. Example: 12600 gives 3654.
            MaxSaruinHP = HPResult * 29 \ 100
            TextBox13.Text = MaxSaruinHP
        End If
        ' MaxHPResult keeps the value just computed, and Saruin is set back to False each time the
        ' HP is recomputed.
        MaxHPResult = HPResult
        Saruin = False
    End Sub

End Class
