''' <summary>
''' Checks that the main form opens with seven tabs and with the expected sizes of the spell, hero
''' and region lists, with ヘルファイア as the first spell.
''' </summary>
Public Class StartTests
    <Fact>
    Sub MainFormOpensWithItsTabsAndLists()
        Using form = Open(0)
            Assert.Equal(7, form.TabControl1.TabPages.Count)
            Assert.Equal(48, form.ComboBox1.Items.Count)
            Assert.Equal("ヘルファイア", form.ComboBox1.Items(0))
            Assert.Equal(8, form.ComboBox6.Items.Count)
            Assert.Equal(10, form.ComboBox8.Items.Count)
        End Using
    End Sub
End Class
