''' <summary>
''' Checks the progress tab (index 1). Choosing a hero in ComboBox6 starts a run whose summary in
''' TextBox3 shows progress, rank and rank points, and later the number of battles won. Buttons and
''' direct entry in TextBox2 add points, and the rank changes at the 256 and 2304 thresholds. Undo
''' and redo step back and forth through battles, and quick save and data save restore both the hero
''' and the run.
''' </summary>
Public Class ProgressTests
    Private Shared Function Hero(ByVal name As String) As WindowsApplication1.Form1
        Dim form = Open(1)
        form.ComboBox6.SelectedItem = name
        Return form
    End Function

    <Fact>
    Sub ChoosingHeroStartsRun()
        Using form = Hero("キャラ４")
            ' Each summary line ends with CRLF, and キャラ４ starts at rank 1 with 175 points.
            Assert.Equal("進行度 9.76 ％" & vbCrLf & "ランク 1" & vbCrLf & "ランクポイント 175" & vbCrLf, form.TextBox3.Text)
            Assert.NotNull(form.PictureBox1.Image)
            Assert.True(form.Button2.Enabled)
            Assert.True(form.TextBox2.Enabled)
        End Using
    End Sub

    <Fact>
    Sub WonBattleAddsPointsByCurrentRank()
        Using form = Hero("キャラ２")
            form.Button2.PerformClick()
            Assert.Contains("ランクポイント 9" & vbCrLf & "戦闘勝利回数 1", form.TextBox3.Text)
            ' 25 clicks of Button13 push キャラ２ into rank 2, so the next win is counted at rank 2.
            Click(form.Button13, 25)
            form.Button2.PerformClick()
            Assert.Contains("ランク 2" & vbCrLf & "ランクポイント 263.5" & vbCrLf & "戦闘勝利回数 2", form.TextBox3.Text)
            form.Button10.PerformClick()
            ' Button10 adds 18 here, 263.5 + 18 = 281.5, and counts one enemy in TextBox5.
            Assert.Contains("ランクポイント 281.5", form.TextBox3.Text)
            Assert.Equal("1 匹", form.TextBox5.Text)
        End Using
    End Sub

    <Fact>
    Sub RankThresholdsAt256And2304()
        Using form = Hero("キャラ４")
            ' For this hero each Button13 click adds 10 and each Button15 click adds 1, so 175 + 8
            ' × 10 = 255, which is still rank 1.
            Click(form.Button13, 8)
            Assert.Contains("ランク 1" & vbCrLf & "ランクポイント 255", form.TextBox3.Text)
            form.Button15.PerformClick()
            ' 256 is the first value at rank 2, and TextBox3's background colour changes with the
            ' rank.
            Assert.Contains("ランク 2" & vbCrLf & "ランクポイント 256", form.TextBox3.Text)
            Assert.Equal(Drawing.Color.FromArgb(255, 204, 0), form.TextBox3.BackColor)
            ' 256 + 204 × 10 + 7 = 2303, one short of the next threshold.
            Click(form.Button13, 204)
            Click(form.Button15, 7)
            Assert.Contains("ランク 9" & vbCrLf & "ランクポイント 2303", form.TextBox3.Text)
            form.Button15.PerformClick()
            Assert.Contains("ランク 10" & vbCrLf & "ランクポイント 2304", form.TextBox3.Text)
            ' Reaching rank 10 adds a final line to the summary.
            Assert.EndsWith("Lv5地図チャンス" & vbCrLf, form.TextBox3.Text)
            form.Button17.PerformClick()
            ' Button17 replaces the summary, which then starts with わかりません.
            Assert.StartsWith("わかりません", form.TextBox3.Text)
        End Using
    End Sub

    <Fact>
    Sub DirectEntryMirrorsButtons()
        Using form = Hero("キャラ２")
            ' KeyUp with Enter commits the typed number as a won battle, so the summary also
            ' counts one win.
            EnterUp(form.TextBox2, "8")
            Assert.Contains("ランクポイント 40.5" & vbCrLf & "戦闘勝利回数 1", form.TextBox3.Text)
            ' A trailing line feed is tolerated, and 0 still counts as a win and as one enemy.
            EnterUp(form.TextBox2, "0" & vbLf)
            Assert.Contains("ランクポイント 63" & vbCrLf & "戦闘勝利回数 2", form.TextBox3.Text)
            Assert.Equal("1 匹", form.TextBox5.Text)
            ' Non-numeric input changes nothing and clears the box.
            EnterUp(form.TextBox2, "x")
            Assert.Contains("ランクポイント 63" & vbCrLf & "戦闘勝利回数 2", form.TextBox3.Text)
            Assert.Equal("", form.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Sub UndoAfterTwoBattlesRestoresStateBeforeLastAndRedoReturns()
        Using form = Hero("キャラ１")
            form.Button2.PerformClick()
            ' From 25 points, the first win gives 25 + 9 = 34 and the second gives 34 + 13.5 =
            ' 47.5. Two undos step back through 34 to 25, after which undo is disabled, and two
            ' redos replay both wins.
            form.Button3.PerformClick()
            form.Button19.PerformClick()
            Assert.Contains("ランクポイント 34" & vbCrLf & "戦闘勝利回数 1", form.TextBox3.Text)
            Assert.True(form.Button20.Enabled)
            form.Button19.PerformClick()
            Assert.Contains("ランクポイント 25" & vbCrLf & "戦闘勝利回数 0", form.TextBox3.Text)
            Assert.False(form.Button19.Enabled)
            form.Button20.PerformClick()
            Assert.Contains("ランクポイント 34" & vbCrLf & "戦闘勝利回数 1", form.TextBox3.Text)
            form.Button20.PerformClick()
            Assert.Contains("ランクポイント 47.5" & vbCrLf & "戦闘勝利回数 2", form.TextBox3.Text)
            Assert.False(form.Button20.Enabled)
        End Using
    End Sub

    <Fact>
    Sub QuickSaveAndLoad()
        Using form = Hero("キャラ３")
            form.Button4.PerformClick()
            ' Button12 quick-saves between the two Button4 clicks, so loading returns the state
            ' after one win.
            form.Button12.PerformClick()
            form.Button4.PerformClick()
            form.ComboBox6.SelectedItem = "キャラ５"
            ' Loading restores the hero as well as the points, and it leaves undo disabled.
            form.Button11.PerformClick()
            Assert.Equal("キャラ３", form.ComboBox6.SelectedItem)
            Assert.Contains("ランクポイント 118" & vbCrLf & "戦闘勝利回数 1", form.TextBox3.Text)
            Assert.False(form.Button19.Enabled)
        End Using
    End Sub

    <Fact>
    Sub DataSaveAndLoadThroughSettings()
        Using form = Hero("キャラ６")
            form.Button5.PerformClick()
            form.Button10.PerformClick()
            ' Button25 saves after both actions, and Button22 loads that save after the hero has
            ' been changed.
            form.Button25.PerformClick()
            form.ComboBox6.SelectedItem = "キャラ７"
            form.Button22.PerformClick()
            Assert.Equal("キャラ６", form.ComboBox6.SelectedItem)
            Assert.Contains("ランクポイント 195" & vbCrLf & "戦闘勝利回数 2", form.TextBox3.Text)
            Assert.Equal("1 匹", form.TextBox5.Text)
        End Using
    End Sub

    <Fact>
    Sub EnemyListByFamily()
        Using form = Open(1)
            ' Each radio button selects one family, and lines put a full-width space before the
            ' rank.
            form.RadioButton4.Checked = True
            Assert.StartsWith("ピットヴァイパー　R1", form.TextBox4.Text)
            form.RadioButton14.Checked = True
            Assert.EndsWith("サルーイン　R8", form.TextBox4.Text)
        End Using
    End Sub
End Class
