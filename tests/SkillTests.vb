''' <summary>
''' Checks the skill tab (index 4) for a party of members. The starting class in ComboBox11 sets the
''' starting skill levels, and class training or single-skill training raises them. Each step is
''' logged in TextBox14 with the jewels spent and the running total. The 32 skill levels sit in
''' TextBox15 to TextBox46, in the same order as ComboBox13's items. Each member keeps their own
''' levels, and Button30 clears every member.
''' </summary>
Public Class SkillTests
    ''' <summary>
    ''' Concatenates the 32 level boxes into one string of digits, which assumes each box holds a
    ''' single digit; Controls.Find searches recursively because the boxes sit inside the tab pages.
    ''' </summary>
    Private Shared Function Levels(ByVal form As WindowsApplication1.Form1) As String
        Dim text As String = ""
        For i As Integer = 15 To 46
            text &= form.Controls.Find("TextBox" & i, True)(0).Text
        Next
        Return text
    End Function

    Private Shared Function Member(ByVal startClass As String) As WindowsApplication1.Form1
        Dim form = Open(4)
        form.ComboBox11.SelectedItem = startClass
        Return form
    End Function

    <Fact>
    Sub InitialClassSetsStartingSkillsAndAptitudes()
        Using form = Member("クラス1")
            ' The ones at positions 0, 5 and 17 are the starting skills of クラス1.
            Assert.Equal("10000100000000000100000000000000", Levels(form))
            ' TextBox41 (skill 26) has a coloured aptitude background, while TextBox16 (skill 1)
            ' stays white.
            Assert.Equal(Drawing.Color.FromArgb(255, 192, 255), form.TextBox41.BackColor)
            Assert.Equal(Drawing.Color.FromArgb(255, 255, 255), form.TextBox16.BackColor)
            Assert.True(form.ComboBox12.Enabled)
        End Using
    End Sub

    <Fact>
    Sub ClassTrainingRaisesSkillsWithDiscount()
        Using form = Member("クラス1")
            form.ComboBox12.SelectedItem = "クラス1"
            ' The training minimum starts at 2. After training to 3, the three starting skills
            ' read 3 and the minimum becomes 4, in both cases one above the skills' current level.
            Assert.Equal(2D, form.NumericUpDown8.Minimum)
            form.NumericUpDown8.Value = 3
            form.Button28.PerformClick()
            Assert.Equal("30000300000000000300000000000000", Levels(form))
            Assert.Equal("メンバー1 クラス1Lv 3" & vbCrLf & "使用ジュエル 381　累計ジュエル 381" & vbCrLf, form.TextBox14.Text)
            Assert.Equal(4D, form.NumericUpDown8.Minimum)
        End Using
    End Sub

    <Fact>
    Sub SingleSkillTrainingPricesLevel4ByAptitude()
        Using form = Member("クラス1")
            form.ComboBox13.SelectedIndex = 26
            form.NumericUpDown9.Value = 4
            ' Level 4 of skill 26 costs 535, while the same level of skill 1 costs 910, giving a
            ' running total of 535 + 910 = 1445.
            form.Button29.PerformClick()
            Assert.EndsWith("使用ジュエル 535　累計ジュエル 535" & vbCrLf, form.TextBox14.Text)
            form.ComboBox13.SelectedIndex = 1
            form.NumericUpDown9.Value = 4
            form.Button29.PerformClick()
            Assert.EndsWith("メンバー1 小型剣Lv 4" & vbCrLf & "使用ジュエル 910　累計ジュエル 1445" & vbCrLf, form.TextBox14.Text)
            Assert.Equal("14000100000000000100000000400000", Levels(form))
        End Using
    End Sub

    <Fact>
    Sub ClassTrainingFloorFollowsTheTrainedSkills()
        Using form = Member("クラス17")
            form.ComboBox12.SelectedItem = "クラス17"
            Assert.Equal(2D, form.NumericUpDown8.Minimum)
            form.NumericUpDown8.Value = 5
            form.Button28.PerformClick()
            ' After クラス17 is trained to 5, the button stays disabled even when the class is chosen
            ' again, so the limit comes from the trained skills and is not reset by the combo box.
            Assert.False(form.Button28.Enabled)
            form.ComboBox12.SelectedItem = "クラス1"
            form.ComboBox12.SelectedItem = "クラス17"
            Assert.False(form.Button28.Enabled)
        End Using
    End Sub

    <Fact>
    Sub SwitchingMemberKeepsEachOnesTraining()
        Using form = Member("クラス5")
            form.ComboBox13.SelectedIndex = 0
            form.Button29.PerformClick()
            Dim first = Levels(form)
            form.ComboBox14.SelectedItem = "メンバー2"
            Assert.Equal(New String("0"c, 32), Levels(form))
            ' A member who has not trained can still choose a starting class, while one who has
            ' trained cannot.
            Assert.True(form.ComboBox11.Enabled)
            form.ComboBox14.SelectedItem = "メンバー1"
            Assert.Equal(first, Levels(form))
            Assert.False(form.ComboBox11.Enabled)
        End Using
    End Sub

    <Fact>
    Sub AllClearReturnsToStart()
        Using form = Member("クラス2")
            form.ComboBox13.SelectedIndex = 3
            form.Button29.PerformClick()
            ' Button30 empties the log, zeroes all levels, returns to メンバー1 and locks class
            ' training until a starting class is chosen again.
            form.Button30.PerformClick()
            Assert.Equal(New String("0"c, 32), Levels(form))
            Assert.Equal("", form.TextBox14.Text)
            Assert.Equal("メンバー1", form.ComboBox14.SelectedItem)
            Assert.False(form.ComboBox12.Enabled)
            Assert.True(form.ComboBox11.Enabled)
        End Using
    End Sub
End Class
