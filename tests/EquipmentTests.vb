''' <summary>
''' Checks the equipment tab (index 6). Each piece chosen in a slot combo box adds into the totals
''' in TextBox53 to TextBox58 and lists its resistances in TextBox63, one per line. Some pieces take
''' an option from a second combo box, whose level control is enabled only once an option is picked
''' and whose range depends on the piece. Button42 returns every slot to なし.
''' </summary>
Public Class EquipmentTests
    <Fact>
    Sub ChoosingPiecesUpdatesTotalsAndResistances()
        Using form = Open(6)
            form.ComboBox21.SelectedItem = "頭防具6"
            form.ComboBox16.SelectedItem = "武器11"
            ' The two pieces together give these totals, and each resistance line is ended by
            ' CRLF.
            Assert.Equal("3", form.TextBox53.Text)
            Assert.Equal("2", form.TextBox57.Text)
            Assert.Equal("13", form.TextBox54.Text)
            Assert.Equal("2", form.TextBox58.Text)
            Assert.Equal("気術" & vbCrLf & "暗闇" & vbCrLf, form.TextBox63.Text)
        End Using
    End Sub

    <Fact>
    Sub OptionAndItsLevelChangeTotals()
        Using form = Open(6)
            form.ComboBox21.SelectedItem = "頭防具9"
            ' The option box becomes enabled with the piece, but the level control stays off until
            ' an option is chosen.
            Assert.True(form.ComboBox27.Enabled)
            Assert.False(form.NumericUpDown10.Enabled)
            form.ComboBox27.SelectedItem = "オプション7"
            Assert.True(form.NumericUpDown10.Enabled)
            Assert.Equal("10", form.TextBox53.Text)
            Assert.Equal("7", form.TextBox57.Text)
            ' Level 1 moves the two totals in opposite directions: TextBox53 goes from 10 to 11
            ' and TextBox57 from 7 to 6.
            form.NumericUpDown10.Value = 1
            Assert.Equal("11", form.TextBox53.Text)
            Assert.Equal("6", form.TextBox57.Text)
        End Using
    End Sub

    <Fact>
    Sub ExtraPhysicalPointDependsOnOption()
        Using form = Open(6)
            form.ComboBox21.SelectedItem = "頭防具9"
            Assert.Equal("7", form.TextBox53.Text)
            ' Without an option the piece gives 7, and オプション9 adds one more point to TextBox53.
            form.ComboBox27.SelectedItem = "オプション9"
            Assert.Equal("8", form.TextBox53.Text)
        End Using
    End Sub

    <Fact>
    Sub FixedOptionPieceLocksOptionAndAppliesIt()
        Using form = Open(6)
            form.ComboBox21.SelectedItem = "頭防具8"
            ' A piece with a fixed option disables the option box but still counts that option in
            ' the totals.
            Assert.False(form.ComboBox27.Enabled)
            Assert.Equal("3", form.TextBox53.Text)
            Assert.Equal("8", form.TextBox57.Text)
        End Using
    End Sub

    <Fact>
    Sub PieceNarrowsLevelRange()
        Using form = Open(6)
            form.ComboBox22.SelectedItem = "体防具4"
            Assert.True(form.ComboBox28.Enabled)
            ' The level range is symmetric around zero and set by the piece: ±1 for 体防具4 and ±2
            ' for 体防具6.
            Assert.Equal(1D, form.NumericUpDown11.Maximum)
            Assert.Equal(-1D, form.NumericUpDown11.Minimum)
            form.ComboBox22.SelectedItem = "体防具6"
            Assert.Equal(2D, form.NumericUpDown11.Maximum)
            Assert.Equal(-2D, form.NumericUpDown11.Minimum)
        End Using
    End Sub

    <Fact>
    Sub ResetReturnsEverythingToNone()
        Using form = Open(6)
            form.ComboBox22.SelectedItem = "体防具7"
            form.ComboBox26.SelectedItem = "リング12"
            ' Reset clears both slots, zeroes the totals and empties the resistance list, so
            ' nothing from either piece may remain.
            form.Button42.PerformClick()
            Assert.Equal("なし", form.ComboBox22.SelectedItem)
            Assert.Equal("なし", form.ComboBox26.SelectedItem)
            Assert.Equal("0", form.TextBox53.Text)
            Assert.Equal("0", form.TextBox55.Text)
            Assert.Equal("", form.TextBox63.Text)
        End Using
    End Sub
End Class
