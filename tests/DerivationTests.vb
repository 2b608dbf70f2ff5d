Public Class DerivationTests
    <Fact>
    Sub TechniqueShowsSourcesAndDerivations()
        Using form = Open(3)
            form.ComboBox9.SelectedItem = "棍棒"
            Assert.Equal(20, form.ComboBox10.Items.Count)
            form.ComboBox10.SelectedIndex = 8
            Assert.Equal("棍棒技1 24" & vbCrLf & "棍棒技6 21", form.TextBox10.Text)
            Assert.Equal("棍棒技5 44" & vbCrLf & "棍棒技15 26" & vbCrLf & "棍棒技18 45", form.TextBox11.Text)
        End Using
    End Sub

    <Fact>
    Sub ChangingWeaponTypeClearsAndDisablesBoth()
        Using form = Open(3)
            form.ComboBox9.SelectedItem = "刀"
            form.ComboBox10.SelectedIndex = 6
            Assert.True(form.TextBox11.Enabled)
            form.ComboBox9.SelectedItem = "弓"
            Assert.Equal("", form.TextBox10.Text)
            Assert.Equal("", form.TextBox11.Text)
            Assert.False(form.TextBox10.Enabled)
            Assert.False(form.TextBox11.Enabled)
        End Using
    End Sub

    <Theory>
    <InlineData("長剣", 16, 7, " 21")>
    <InlineData("大型剣", 15, 2, " 19")>
    <InlineData("刀", 6, 11, " 34")>
    <InlineData("杖", 14, 16, " 32")>
    Sub LinkReadFromBothSidesAgrees(ByVal weapon As String, ByVal source As Integer, ByVal target As Integer, ByVal level As String)
        Using form = Open(3)
            form.ComboBox9.SelectedItem = weapon
            Dim sourceName = form.ComboBox10.Items(source)
            Dim targetName = form.ComboBox10.Items(target)
            form.ComboBox10.SelectedIndex = source
            Assert.Contains(targetName & level, form.TextBox11.Lines)
            form.ComboBox10.SelectedIndex = target
            Assert.Contains(sourceName & level, form.TextBox10.Lines)
        End Using
    End Sub

    <Fact>
    Sub EnemyInspirationList()
        Using form = Open(3)
            form.RadioButton16.Checked = True
            Assert.StartsWith("ピットヴァイパー　5" & vbCrLf & "リザードマン　9", form.TextBox12.Text)
        End Using
    End Sub
End Class
