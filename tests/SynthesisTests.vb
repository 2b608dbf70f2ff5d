''' <summary>
''' Checks the synthesis tab (index 0). Once the spells, tool, material, class level and options are
''' chosen, Button1 writes a report to TextBox1, one CRLF-ended line per part. The default mode
''' takes three spells, and RadioButton2 switches to two. Choosing the base spell sets the level
''' minimums and fills or disables the tool list, and the chosen tool in turn enables or locks the
''' material.
''' </summary>
Public Class SynthesisTests
    <Fact>
    Sub ThreeSpellSynthesisWithToolAndMaterialIsReported()
        Using form = Open(0)
            form.ComboBox1.SelectedItem = "ヘルファイア"
            form.NumericUpDown1.Value = 3
            form.ComboBox2.SelectedItem = "癒しの水"
            form.ComboBox3.SelectedItem = "火幻術"
            form.NumericUpDown3.Value = 1
            form.ComboBox4.SelectedItem = "炎のロッド"
            form.ComboBox5.SelectedItem = "青銅"
            form.NumericUpDown5.Value = 2
            form.NumericUpDown4.Value = 4
            ' CheckBox1 adds the closing line, and without it the report ends at the class level.
            form.CheckBox1.Checked = True
            form.Button1.PerformClick()
            ' Each spell line pairs the chosen spell with its school and level, so the exact
            ' report format is part of the check.
            Assert.Equal("ベース術 ヘルファイア 火術 Lv3" & vbCrLf &
                         "追加術１ 癒しの水 水術 Lv2" & vbCrLf &
                         "追加術２ 火幻術 幻術 Lv1" & vbCrLf &
                         "術具 炎のロッド Lv2" & vbCrLf &
                         "補強素材 青銅 1" & vbCrLf &
                         "クラスLv 4" & vbCrLf &
                         "巨人の里利用" & vbCrLf, form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Sub TwoSpellSynthesisHasNoThirdLine()
        Using form = Open(0)
            ' In two-spell mode the second extra-spell line is absent, and with no tool chosen
            ' there is no tool or material line.
            form.RadioButton2.Checked = True
            form.ComboBox1.SelectedItem = "防御法"
            form.ComboBox2.SelectedItem = "ロッククラッシュ"
            form.Button1.PerformClick()
            Assert.Equal("ベース術 防御法 気術 Lv0" & vbCrLf &
                         "追加術１ ロッククラッシュ 土術 Lv0" & vbCrLf &
                         "クラスLv 2" & vbCrLf, form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Sub UnchosenSpellAsksForIt()
        Using form = Open(0)
            form.ComboBox1.SelectedItem = "吹雪"
            form.ComboBox2.SelectedItem = "クラック"
            form.Button1.PerformClick()
            ' When ComboBox3 is left empty in three-spell mode, the report is replaced by a prompt
            ' for the missing spell.
            Assert.Equal("追加術２を選択", form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Sub SpellBlockSetsLevelMinimumByClass()
        Using form = Open(0)
            form.ComboBox1.SelectedItem = "浄化の水"
            form.ComboBox2.SelectedItem = "吹雪"
            ' The minimums follow the chosen spells: 浄化の水 raises the base level's minimum to 2,
            ' while 吹雪 leaves the other minimum at 0.
            Assert.Equal(2D, form.NumericUpDown1.Minimum)
            Assert.Equal(0D, form.NumericUpDown2.Minimum)
            form.RadioButton2.Checked = True
            form.ComboBox1.SelectedItem = "時間凍結"
            form.ComboBox2.SelectedItem = "弓力倍増"
            Assert.Equal(2D, form.NumericUpDown1.Minimum)
            Assert.Equal(2D, form.NumericUpDown2.Minimum)
        End Using
    End Sub

    <Fact>
    Sub SpellBlockFillsOrDisablesToolList()
        Using form = Open(0)
            form.ComboBox1.SelectedItem = "エナジーボルト"
            Assert.True(form.ComboBox4.Enabled)
            ' The tool list starts with 未使用 and then lists the tools that fit the base spell.
            Assert.Equal(New Object() {"未使用", "メイジスタッフ", "ブリムスラーブス", "竜槍ケレンドロウズ"},
                         form.ComboBox4.Items.Cast(Of Object)().ToArray())
            form.ComboBox1.SelectedItem = "サンライトアロー"
            ' A base spell with no tools disables the list.
            Assert.False(form.ComboBox4.Enabled)
        End Using
    End Sub

    <Fact>
    Sub ToolGroupEnablesOrLocksMaterial()
        Using form = Open(0)
            form.ComboBox1.SelectedItem = "ロッククラッシュ"
            form.ComboBox4.SelectedItem = "大地の剣"
            ' 大地の剣 locks the material box but leaves the count control enabled, and 大陸蛇の杖 raises
            ' that control's minimum to 2.
            Assert.False(form.ComboBox5.Enabled)
            Assert.True(form.NumericUpDown5.Enabled)
            form.ComboBox4.SelectedItem = "大陸蛇の杖"
            Assert.Equal(2D, form.NumericUpDown5.Minimum)
            form.ComboBox1.SelectedItem = "幻体戦士術"
            form.ComboBox4.SelectedItem = "オウルの杖"
            Assert.True(form.ComboBox5.Enabled)
        End Using
    End Sub
End Class
