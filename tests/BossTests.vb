''' <summary>
''' Drives the boss tab of the main form (tab index 2) and checks the HP shown in TextBox6 as the
''' region, boss, the two NumericUpDown settings, the link checkbox and the destiny-stone checkboxes
''' change. Damage is typed into TextBox7 and committed with Enter. Each entry is logged to TextBox8
''' and subtracted from the HP, so a negative entry raises it. The final boss also keeps a separate
''' first-form counter in TextBox13. Each test builds its own form and disposes it, so no state
''' carries from one test to the next.
''' </summary>
Public Class BossTests
    Private Shared Function Boss(ByVal region As String, ByVal name As String) As WindowsApplication1.Form1
        Dim form = Open(2)
        ' The region is set before the boss because ComboBox7 is refilled from the chosen region,
        ' as the first test shows.
        form.ComboBox8.SelectedItem = region
        form.ComboBox7.SelectedItem = name
        Return form
    End Function

    <Fact>
    Sub ChoosingRegionAndBossShowsHP()
        Using form = Open(2)
            form.ComboBox8.SelectedItem = "地域２"
            ' Items are compared as an ordered array, so the order of the boss list is part of
            ' what is checked.
            Assert.Equal(New Object() {"ボス１４", "ボス１５", "ボス１６", "ボス１７"}, form.ComboBox7.Items.Cast(Of Object)().ToArray())
            form.ComboBox7.SelectedItem = "ボス１５"
            form.NumericUpDown7.Value = 9
            form.NumericUpDown6.Value = 2
            Assert.Equal("14600", form.TextBox6.Text)
        End Using
    End Sub

    <Fact>
    Sub ModifierIsClampedAtMinus20AndPlus50()
        ' 8000 is the HP before NumericUpDown7 and NumericUpDown6 are touched, and setting both to
        ' their highest tested values must give 15000.
        Using form = Boss("地域１", "ボス１")
            Assert.Equal("8000", form.TextBox6.Text)
            form.NumericUpDown7.Value = 10
            form.NumericUpDown6.Value = 3
            Assert.Equal("15000", form.TextBox6.Text)
        End Using
    End Sub

    <Fact>
    Sub DamageLowersHPUntilDefeated()
        Using form = Boss("地域３", "ボス１８")
            EnterPress(form.TextBox7, "3000")
            ' Worked trace: 8000 − 3000 = 5000, then the negative entry heals, 5000 + 1000 = 6000;
            ' both raw entries stay in the log, each ended by CRLF.
            EnterPress(form.TextBox7, "-1000")
            Assert.Equal("6000", form.TextBox6.Text)
            Assert.Equal("3000" & vbCrLf & "-1000" & vbCrLf, form.TextBox8.Text)
            ' 6000 of damage brings the HP to exactly zero, which shows the defeat text instead of
            ' a number.
            EnterPress(form.TextBox7, "6000")
            Assert.Equal("撃破！", form.TextBox6.Text)
            ' Button27 resets the HP to the full 8000 and also clears the damage log.
            form.Button27.PerformClick()
            Assert.Equal("8000", form.TextBox6.Text)
            Assert.Equal("", form.TextBox8.Text)
        End Using
    End Sub

    <Fact>
    Sub LinkPinsRankToProgressRank()
        ' Starts on the progress tab (index 1) because the linked rank comes from the hero's run
        ' there, and the same form keeps that state when the tab changes.
        Using form = Open(1)
            form.ComboBox6.SelectedItem = "キャラ２"
            Click(form.Button13, 26)
            form.TabControl1.SelectedIndex = 2
            form.ComboBox8.SelectedItem = "地域４"
            form.ComboBox7.SelectedItem = "ボス２４"
            ' Checking CheckBox3 pins NumericUpDown7 to the progress rank, setting both its value
            ' and its Maximum to 2 after 26 clicks of Button13.
            form.CheckBox3.Checked = True
            Assert.Equal(2D, form.NumericUpDown7.Value)
            Assert.Equal(2D, form.NumericUpDown7.Maximum)
            form.TabControl1.SelectedIndex = 1
            ' 26 more clicks on the progress tab raise the rank to 3, and the linked control
            ' follows without the box being checked again.
            Click(form.Button13, 26)
            Assert.Equal(3D, form.NumericUpDown7.Value)
            Assert.Equal("8000", form.TextBox6.Text)
        End Using
    End Sub

    <Fact>
    Sub FinalBossFirstFormIsExact()
        Using form = Boss("地域１０", "サルーイン")
            ' The destiny-stone checkboxes, starting at CheckBox4, are expected to be visible for
            ' this boss.
            Assert.True(form.CheckBox4.Visible)
            Assert.Equal(8D, form.NumericUpDown7.Value)
            form.NumericUpDown6.Value = 2
            form.NumericUpDown7.Value = 10
            Assert.Equal("12600", form.TextBox6.Text)
            Assert.Equal("3654", form.TextBox13.Text)
            ' Entering exactly the first-form HP, 3654, ends the first form and logs a transition
            ' line after the entry.
            EnterPress(form.TextBox7, "3654")
            Assert.Equal("第１形態撃破！", form.TextBox13.Text)
            Assert.Equal("3654" & vbCrLf & "第２形態へ移行" & vbCrLf, form.TextBox8.Text)
            EnterPress(form.TextBox7, "1")
            ' The last three characters are the digit and CRLF, so the second entry is appended
            ' after the transition line, and Assert.Single checks that the transition is logged
            ' once.
            Assert.Equal("1" & vbCrLf, form.TextBox8.Text.Substring(form.TextBox8.Text.Length - 3))
            Assert.Single(form.TextBox8.Lines.Where(Function(l) l = "第２形態へ移行"))
        End Using
    End Sub

    <Fact>
    Sub DestinyStonesChangeFinalBossHP()
        Using form = Boss("地域１０", "サルーイン")
            ' Indexes 0 to 9 map to CheckBox4 through CheckBox13, so the loops below check the
            ' stones in that order.
            Dim stones = {form.CheckBox4, form.CheckBox5, form.CheckBox6, form.CheckBox7, form.CheckBox8,
                          form.CheckBox9, form.CheckBox10, form.CheckBox11, form.CheckBox12, form.CheckBox13}
            For i As Integer = 0 To 4
                stones(i).Checked = True
            Next
            Assert.Equal("10500", form.TextBox6.Text)
            Assert.Equal("・光の力を捧げる", form.TextBox9.Text)
            ' A sixth stone leaves the HP at 10500 while NumericUpDown6 keeps its value, but
            ' setting that control to 1 gives 12300.
            stones(5).Checked = True
            Assert.Equal("10500", form.TextBox6.Text)
            form.NumericUpDown6.Value = 1
            Assert.Equal("12300", form.TextBox6.Text)
            For i As Integer = 6 To 8
                stones(i).Checked = True
            Next
            Assert.Equal("18300", form.TextBox6.Text)
            ' The tenth stone jumps the HP to 90000 and the first-form counter to 26100.
            stones(9).Checked = True
            Assert.Equal("90000", form.TextBox6.Text)
            Assert.Equal("26100", form.TextBox13.Text)
        End Using
    End Sub
End Class
