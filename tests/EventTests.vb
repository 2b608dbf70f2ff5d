''' <summary>
''' Checks the event tab (index 5). A region chosen in ComboBox15 lists its open events in ListBox1,
''' solving one moves it to ListBox2 and counts it in TextBox48, and undoing puts it back. A solved
''' event leaves an empty string at its index in ListBox1, so the other events keep their positions
''' and undo restores it in place. The round buttons reopen events while keeping the count. Save and
''' load bring back the round, the count and the current round's solved events.
''' </summary>
Public Class EventTests
    Private Shared Function Region(ByVal name As String) As WindowsApplication1.Form1
        Dim form = Open(5)
        form.ComboBox15.SelectedItem = name
        Return form
    End Function

    ''' <summary>
    ''' Selecting the event and then clicking Button31 is the whole solve action, and the tests
    ''' apply it to events in any order.
    ''' </summary>
    Private Shared Sub Solve(ByVal form As WindowsApplication1.Form1, ByVal name As String)
        form.ListBox1.SelectedItem = name
        form.Button31.PerformClick()
    End Sub

    <Fact>
    Sub RegionListsItsOpenEvents()
        Using form = Region("地域９")
            Assert.Equal(New Object() {"地域９イベント1", "地域９イベント2", "地域９イベント3"}, form.ListBox1.Items.Cast(Of Object)().ToArray())
        End Using
    End Sub

    <Fact>
    Sub SolvingAndUndoingAnEvent()
        Using form = Region("地域１")
            Solve(form, "地域１イベント3")
            ' Index 2 is now blank rather than removed, which keeps the list length.
            Assert.Equal("", form.ListBox1.Items(2))
            Assert.Equal(New Object() {"地域１イベント3"}, form.ListBox2.Items.Cast(Of Object)().ToArray())
            Assert.Equal("1", form.TextBox48.Text)
            form.ListBox2.SelectedItem = "地域１イベント3"
            form.Button33.PerformClick()
            Assert.Equal("地域１イベント3", form.ListBox1.Items(2))
            Assert.Empty(form.ListBox2.Items)
            Assert.Equal("0", form.TextBox48.Text)
        End Using
    End Sub

    <Fact>
    Sub BaruharuEventEnablesBaruharuCount()
        Using form = Region("地域４")
            Solve(form, "地域４イベント1")
            ' This event enables Button32, and clicking it puts 2 in TextBox47 and raises the
            ' solved count to 2.
            Assert.True(form.Button32.Enabled)
            form.Button32.PerformClick()
            Assert.Equal("2", form.TextBox47.Text)
            Assert.Equal("2", form.TextBox48.Text)
            form.ListBox2.SelectedItem = "地域４イベント1"
            form.Button33.PerformClick()
            ' Undoing the event disables Button32 again and drops the count to 0, so the extra
            ' count is removed along with the event.
            Assert.False(form.Button32.Enabled)
            Assert.Equal("0", form.TextBox48.Text)
        End Using
    End Sub

    <Fact>
    Sub EstimateFromJewelsEntered()
        Using form = Region("地域１")
            EnterPress(form.TextBox49, "150")
            ' With nothing solved, 150 jewels are estimated at 52％.
            Assert.Equal("52％", form.TextBox51.Text)
            Solve(form, "地域１イベント2")
            Solve(form, "地域１イベント3")
            Solve(form, "地域１イベント1")
            EnterPress(form.TextBox49, "200")
            ' After three solved events, 200 jewels give a fractional percentage, 500 exceed the
            ' scale and 100 give the impossible result, so the estimate depends on both the jewels
            ' and the solved events.
            Assert.Equal("30.66％", form.TextBox51.Text)
            EnterPress(form.TextBox49, "500")
            Assert.Equal("100％以上", form.TextBox51.Text)
            EnterPress(form.TextBox49, "100")
            Assert.Equal("ありえん", form.TextBox51.Text)
        End Using
    End Sub

    <Fact>
    Sub NextRoundReopensEventsAndAllClearResets()
        Using form = Region("地域２")
            Solve(form, "地域２イベント5")
            ' Button34 starts round 2: events reopen at their index and ListBox2 empties, but the
            ' count of 1 carries over.
            form.Button34.PerformClick()
            Assert.Equal("2周目", form.TextBox50.Text)
            Assert.Equal("地域２イベント5", form.ListBox1.Items(4))
            Assert.Empty(form.ListBox2.Items)
            Assert.Equal("1", form.TextBox48.Text)
            ' Button35 clears everything back to round 1 with no solved events.
            form.Button35.PerformClick()
            Assert.Equal("1周目", form.TextBox50.Text)
            Assert.Equal("0", form.TextBox48.Text)
        End Using
    End Sub

    <Fact>
    Sub SaveThenLoadRestoresSolvedEvent()
        Using form = Region("地域３")
            Solve(form, "地域３イベント4")
            form.Button34.PerformClick()
            Solve(form, "地域３イベント7")
            ' Button40 saves after round 2's solve, Button35 clears, and Button37 loads; the load
            ' must bring back only round 2's solved event, its blank slot at index 6, the count of
            ' 2 from both rounds and the round number.
            form.Button40.PerformClick()
            form.Button35.PerformClick()
            form.Button37.PerformClick()
            Assert.Equal(New Object() {"地域３イベント7"}, form.ListBox2.Items.Cast(Of Object)().ToArray())
            Assert.Equal("", form.ListBox1.Items(6))
            Assert.Equal("2", form.TextBox48.Text)
            Assert.Equal("2周目", form.TextBox50.Text)
        End Using
    End Sub
End Class
