''' <summary>
''' Checks the technique tab (index 3). Choosing a weapon type in ComboBox9 fills ComboBox10 with
''' its techniques. Choosing one of them lists in TextBox10 the techniques it comes from and in
''' TextBox11 those it leads to, each line being a name, a space and a number. Changing the weapon
''' type empties and disables both boxes, and RadioButton16 switches TextBox12 to a per-enemy list.
''' </summary>
Public Class DerivationTests
    <Fact>
    Sub TechniqueShowsSourcesAndDerivations()
        Using form = Open(3)
            form.ComboBox9.SelectedItem = "棍棒"
            Assert.Equal(20, form.ComboBox10.Items.Count)
            ' Index 8 is the ninth of the 20 techniques listed for this weapon type.
            form.ComboBox10.SelectedIndex = 8
            Assert.Equal("棍棒技1 24" & vbCrLf & "棍棒技6 21", form.TextBox10.Text)
            Assert.Equal("棍棒技5 44" & vbCrLf & "棍棒技15 26" & vbCrLf & "棍棒技18 45" & vbCrLf & "棍棒技19 46", form.TextBox11.Text)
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

    ''' <summary>
    ''' Every link is written under both its ends, so it must read the same from the source and from
    ''' the target, for every weapon type.
    ''' </summary>
    <Fact>
    Sub EveryLinkReadsTheSameFromBothSides()
        Using form = Open(3)
            Dim fromSource As New List(Of String), fromTarget As New List(Of String)
            ' Each weapon type is visited in turn, since ComboBox10 holds only the selected type's
            ' techniques.
            For Each weapon In form.ComboBox9.Items
                form.ComboBox9.SelectedItem = weapon
                For i = 0 To form.ComboBox10.Items.Count - 1
                    form.ComboBox10.SelectedIndex = i
                    Dim name = form.ComboBox10.Items(i)
                    ' Blank entries are skipped because a trailing CRLF leaves an empty last
                    ' element in Lines.
                    For Each line In form.TextBox11.Lines.Where(Function(l) l <> "")
                        fromSource.Add(name & " > " & line)
                    Next
                    For Each line In form.TextBox10.Lines.Where(Function(l) l <> "")
                        ' Cutting at the last space keeps the number apart from the name, so a
                        ' line "A 24" listed under technique B becomes "A > B 24", the same shape
                        ' as a source-side line.
                        Dim cut = line.LastIndexOf(" ")
                        fromTarget.Add(line.Substring(0, cut) & " > " & name & line.Substring(cut))
                    Next
                Next
            Next
            ' Except works on distinct values in both directions, so each side must cover the
            ' other, and repeated lines are not counted.
            Assert.Empty(fromSource.Except(fromTarget))
            Assert.Empty(fromTarget.Except(fromSource))
        End Using
    End Sub

    <Fact>
    Sub EnemyInspirationList()
        Using form = Open(3)
            form.RadioButton16.Checked = True
            ' Entries separate the name and the number with a full-width space.
            Assert.StartsWith("ピットヴァイパー　5" & vbCrLf & "リザードマン　9", form.TextBox12.Text)
        End Using
    End Sub
End Class
