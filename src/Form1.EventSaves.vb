' Saves and loads the per-area event flags and three counters into one of three slots, and
' refreshes the screen after a load. Each slot pairs a comma-separated file under ./Data, which
' holds 54 Boolean flags, with three application settings for the jewel, Baruharu and round
' counters. Save handlers write the ten EventCheck arrays in a fixed order, and load handlers read
' them back in that same order. After a load, EventHantei updates the display, rebuilds the
' EventList arrays from the flags and name tables, and then calls ListEvent. The flag arrays, name
' tables and counters are form fields shared by all these handlers, so the file layout and the
' array bounds must stay in step.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' These arrays have no size here, but EventHantei writes EventList1(0..6), EventList2(0..10)
    ''' and so on. Each array must already be allocated at least that large when EventHantei runs,
    ''' or the assignments fail.
    ''' </summary>
    Dim EventList1() As String
    Dim EventList2() As String
    Dim EventList3() As String
    Dim EventList4() As String
    Dim EventList5() As String
    Dim EventList6() As String
    Dim EventList7() As String
    Dim EventList8() As String
    Dim EventList9() As String
    Dim EventList10() As String

    ''' <summary>
    ''' The number in brackets is the upper bound, so EventCheck1(6) holds 7 flags (indexes 0 to 6).
    ''' The ten sizes are 7, 11, 10, 2, 6, 5, 2, 2, 3 and 6, which makes 54 values per save file.
    ''' Every For loop in this file uses these same upper bounds.
    ''' </summary>
    Dim EventCheck1(6) As Boolean
    Dim EventCheck2(10) As Boolean
    Dim EventCheck3(9) As Boolean
    Dim EventCheck4(1) As Boolean
    Dim EventCheck5(5) As Boolean
    Dim EventCheck6(4) As Boolean
    Dim EventCheck7(1) As Boolean
    Dim EventCheck8(1) As Boolean
    Dim EventCheck9(2) As Boolean
    Dim EventCheck10(5) As Boolean

    ''' <summary>
    ''' These are name tables indexed in parallel with the EventCheck arrays, with one name per
    ''' flag. EventHantei copies the names into EventList or ListBox2 depending on the flag, so each
    ''' table must be at least as long as its flag array.
    ''' </summary>
    Dim EventReset1() As String = {"地域１イベント1", "地域１イベント2", "地域１イベント3", "地域１イベント4", "地域１イベント5", "地域１イベント6", _
        "地域１イベント7"}
    Dim EventReset2() As String = {"地域２イベント1", "地域２イベント2", "地域２イベント3", "地域２イベント4", "地域２イベント5", "地域２イベント6", _
        "地域２イベント7", "地域２イベント8", "地域２イベント9", "地域２イベント10", "地域２イベント11"}
    Dim EventReset3() As String = {"地域３イベント1", "地域３イベント2", "地域３イベント3", "地域３イベント4", "地域３イベント5", "地域３イベント6", _
        "地域３イベント7", "地域３イベント8", "地域３イベント9", "地域３イベント10"}
    Dim EventReset4() As String = {"地域４イベント1", "地域４イベント2"}
    Dim EventReset5() As String = {"地域５イベント1", "地域５イベント2", "地域５イベント3", "地域５イベント4", "地域５イベント5", "地域５イベント6"}
    Dim EventReset6() As String = {"地域６イベント1", "地域６イベント2", "地域６イベント3", "地域６イベント4", "地域６イベント5"}
    Dim EventReset7() As String = {"地域７イベント1", "地域７イベント2"}
    Dim EventReset8() As String = {"地域８イベント1", "地域８イベント2"}
    Dim EventReset9() As String = {"地域９イベント1", "地域９イベント2", "地域９イベント3"}
    Dim EventReset10() As String = {"地域１０イベント1", "地域１０イベント2", "地域１０イベント3", "地域１０イベント4", "地域１０イベント5", _
        "地域１０イベント6"}

    ''' <summary>
    ''' The counters are kept in My.Settings rather than in the CSV file. RoundCount starts at 1 for
    ''' a fresh session.
    ''' </summary>
    Dim JuwelCount As Integer
    Dim BaruharuCount As Integer
    Dim RoundCount As Integer = 1
    Dim EventMag As Double = 1
    Dim ReEventMag As Double = 1
    '///////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click

        Dim i As Integer
        Dim fileNumber As Integer

        ' FreeFile returns a file number that is not currently open, so this handle cannot clash
        ' with another open file.
        fileNumber = FreeFile()
        ' Relative to the current working directory. The Data folder must already exist, because
        ' FileOpen does not create folders.
        ' Output mode replaces any earlier contents of the file.
        FileOpen(fileNumber, "./Data/EventData1.csv", OpenMode.Output)

        ' Write puts commas between values and writes each Boolean as #TRUE# or #FALSE#, which
        ' Input can parse back into a Boolean. The loop order here is the record layout and must
        ' match the load handlers exactly.
        For i = 0 To 6
            Write(fileNumber, EventCheck1(i))
        Next
        For i = 0 To 10
            Write(fileNumber, EventCheck2(i))
        Next
        For i = 0 To 9
            Write(fileNumber, EventCheck3(i))
        Next
        For i = 0 To 1
            Write(fileNumber, EventCheck4(i))
        Next
        For i = 0 To 5
            Write(fileNumber, EventCheck5(i))
        Next
        For i = 0 To 4
            Write(fileNumber, EventCheck6(i))
        Next
        For i = 0 To 1
            Write(fileNumber, EventCheck7(i))
        Next
        For i = 0 To 1
            Write(fileNumber, EventCheck8(i))
        Next
        For i = 0 To 2
            Write(fileNumber, EventCheck9(i))
        Next
        For i = 0 To 5
            Write(fileNumber, EventCheck10(i))
        Next

        ' Closing the file flushes the written values and frees the file number.
        FileClose(fileNumber)

        ' Slot 1 uses the settings with the １ suffix. Save stores them so they are still there
        ' after a restart; without it the values last only for this run.
        My.Settings.ジュエル１ = JuwelCount
        My.Settings.バルハル１ = BaruharuCount
        My.Settings.周回１ = RoundCount
        My.Settings.Save()

        ' The status box confirms which slot was written.
        TextBox52.Text = "データ１にセーブ！"

    End Sub
    '///////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click

        Dim i As Integer
        Dim fileNumber As Integer

        ' This handler is the same as the slot 1 save except for the file name and the settings
        ' suffix. Any change to the record layout must be made in all three save handlers and all
        ' three load handlers.
        fileNumber = FreeFile()
        FileOpen(fileNumber, "./Data/EventData2.csv", OpenMode.Output)

        For i = 0 To 6
            Write(fileNumber, EventCheck1(i))
        Next
        For i = 0 To 10
            Write(fileNumber, EventCheck2(i))
        Next
        For i = 0 To 9
            Write(fileNumber, EventCheck3(i))
        Next
        For i = 0 To 1
            Write(fileNumber, EventCheck4(i))
        Next
        For i = 0 To 5
            Write(fileNumber, EventCheck5(i))
        Next
        For i = 0 To 4
            Write(fileNumber, EventCheck6(i))
        Next
        For i = 0 To 1
            Write(fileNumber, EventCheck7(i))
        Next
        For i = 0 To 1
            Write(fileNumber, EventCheck8(i))
        Next
        For i = 0 To 2
            Write(fileNumber, EventCheck9(i))
        Next
        For i = 0 To 5
            Write(fileNumber, EventCheck10(i))
        Next

        FileClose(fileNumber)

        ' These are the slot 2 counters, kept apart from slots 1 and 3 by the ２ suffix.
        My.Settings.ジュエル２ = JuwelCount
        My.Settings.バルハル２ = BaruharuCount
        My.Settings.周回２ = RoundCount
        My.Settings.Save()

        TextBox52.Text = "データ２にセーブ！"

    End Sub
    '///////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click

        Dim i As Integer
        Dim fileNumber As Integer

        ' This is slot 3, with the same layout as the other two save slots.
        fileNumber = FreeFile()
        FileOpen(fileNumber, "./Data/EventData3.csv", OpenMode.Output)

        For i = 0 To 6
            Write(fileNumber, EventCheck1(i))
        Next
        For i = 0 To 10
            Write(fileNumber, EventCheck2(i))
        Next
        For i = 0 To 9
            Write(fileNumber, EventCheck3(i))
        Next
        For i = 0 To 1
            Write(fileNumber, EventCheck4(i))
        Next
        For i = 0 To 5
            Write(fileNumber, EventCheck5(i))
        Next
        For i = 0 To 4
            Write(fileNumber, EventCheck6(i))
        Next
        For i = 0 To 1
            Write(fileNumber, EventCheck7(i))
        Next
        For i = 0 To 1
            Write(fileNumber, EventCheck8(i))
        Next
        For i = 0 To 2
            Write(fileNumber, EventCheck9(i))
        Next
        For i = 0 To 5
            Write(fileNumber, EventCheck10(i))
        Next

        FileClose(fileNumber)

        ' These are the slot 3 counters.
        My.Settings.ジュエル３ = JuwelCount
        My.Settings.バルハル３ = BaruharuCount
        My.Settings.周回３ = RoundCount
        My.Settings.Save()

        TextBox52.Text = "データ３にセーブ！"

    End Sub
    '///////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub EventHantei()
        ' Clearing the list first keeps repeated calls from adding the same entries twice.
        ListBox2.Items.Clear()
        Dim i As Integer

        ' Button32 is enabled only when BaruharuCount is above zero; a count of zero or below
        ' disables it.
        If BaruharuCount > 0 Then
            Button32.Enabled = True
        Else
            Button32.Enabled = False
        End If
        ' The Integer counters are converted to text implicitly for display.
        TextBox48.Text = JuwelCount
        TextBox47.Text = BaruharuCount
        ' For example, a RoundCount of 3 is shown as "3周目".
        TextBox50.Text = RoundCount & "周目"


        ' A set flag clears its EventList entry and adds the event's name to ListBox2; a cleared
        ' flag puts the name back into EventList. For example, if EventCheck1(2) is True,
        ' EventList1(2) becomes "" and "地域１イベント3" is listed. So ListBox2 ends up showing the
        ' flagged events and EventList keeps only the unflagged ones.
        For i = 0 To 6
            If EventCheck1(i) = True Then
                EventList1(i) = ""
                ListBox2.Items.Add(EventReset1(i))
            Else
                EventList1(i) = EventReset1(i)
            End If
        Next

        ' This is the same rule for area 2. The upper bound 10 must match EventCheck2, EventReset2
        ' and EventList2.
        For i = 0 To 10
            If EventCheck2(i) = True Then
                EventList2(i) = ""
                ListBox2.Items.Add(EventReset2(i))
            Else
                EventList2(i) = EventReset2(i)
            End If
        Next

        ' This is the same rule for area 3, with indexes 0 to 9.
        For i = 0 To 9
            If EventCheck3(i) = True Then
                EventList3(i) = ""
                ListBox2.Items.Add(EventReset3(i))
            Else
                EventList3(i) = EventReset3(i)
            End If
        Next

        ' Areas 4, 7 and 8 each have only two events, at indexes 0 and 1.
        For i = 0 To 1
            If EventCheck4(i) = True Then
                EventList4(i) = ""
                ListBox2.Items.Add(EventReset4(i))
            Else
                EventList4(i) = EventReset4(i)
            End If
        Next

        ' This is the same rule for area 5, with six events.
        For i = 0 To 5
            If EventCheck5(i) = True Then
                EventList5(i) = ""
                ListBox2.Items.Add(EventReset5(i))
            Else
                EventList5(i) = EventReset5(i)
            End If
        Next

        ' This is the same rule for area 6, with five events.
        For i = 0 To 4
            If EventCheck6(i) = True Then
                EventList6(i) = ""
                ListBox2.Items.Add(EventReset6(i))
            Else
                EventList6(i) = EventReset6(i)
            End If
        Next

        For i = 0 To 1
            If EventCheck7(i) = True Then
                EventList7(i) = ""
                ListBox2.Items.Add(EventReset7(i))
            Else
                EventList7(i) = EventReset7(i)
            End If
        Next

        For i = 0 To 1
            If EventCheck8(i) = True Then
                EventList8(i) = ""
                ListBox2.Items.Add(EventReset8(i))
            Else
                EventList8(i) = EventReset8(i)
            End If
        Next

        ' This is the same rule for area 9, with three events.
        For i = 0 To 2
            If EventCheck9(i) = True Then
                EventList9(i) = ""
                ListBox2.Items.Add(EventReset9(i))
            Else
                EventList9(i) = EventReset9(i)
            End If
        Next

        ' This is the same rule for area 10, with six events.
        For i = 0 To 5
            If EventCheck10(i) = True Then
                EventList10(i) = ""
                ListBox2.Items.Add(EventReset10(i))
            Else
                EventList10(i) = EventReset10(i)
            End If
        Next


        ' ListEvent is called only after every EventList array has been rebuilt, so it works from
        ' the flags just loaded.
        ListEvent()


    End Sub
    '///////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click

        Dim i As Integer
        Dim fileNumber As Integer

        fileNumber = FreeFile()
        ' Input mode needs the file to exist already; a slot that has never been saved makes
        ' FileOpen raise an error.
        FileOpen(fileNumber, "./Data/EventData1.csv", OpenMode.Input)

        ' Input reads values one at a time in the order Write produced them. A file with fewer
        ' than 54 values raises an end-of-file error partway through, leaving some flags already
        ' replaced.
        For i = 0 To 6
            Input(fileNumber, EventCheck1(i))
        Next
        For i = 0 To 10
            Input(fileNumber, EventCheck2(i))
        Next
        For i = 0 To 9
            Input(fileNumber, EventCheck3(i))
        Next
        For i = 0 To 1
            Input(fileNumber, EventCheck4(i))
        Next
        For i = 0 To 5
            Input(fileNumber, EventCheck5(i))
        Next
        For i = 0 To 4
            Input(fileNumber, EventCheck6(i))
        Next
        For i = 0 To 1
            Input(fileNumber, EventCheck7(i))
        Next
        For i = 0 To 1
            Input(fileNumber, EventCheck8(i))
        Next
        For i = 0 To 2
            Input(fileNumber, EventCheck9(i))
        Next
        For i = 0 To 5
            Input(fileNumber, EventCheck10(i))
        Next

        ' The file is closed before the display is refreshed, so the file number is free again.
        FileClose(fileNumber)

        ' The counters must be loaded before EventHantei runs, because it shows them and sets
        ' Button32 from BaruharuCount.
        JuwelCount = My.Settings.ジュエル１
        BaruharuCount = My.Settings.バルハル１
        RoundCount = My.Settings.周回１

        ' This refreshes the display and the EventList arrays from the flags just read.
        EventHantei()

        TextBox52.Text = "データ１をロード！"

    End Sub
    '///////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click

        Dim i As Integer
        Dim fileNumber As Integer

        fileNumber = FreeFile()
        ' This reads the slot 2 file, which uses the same 54-value layout as the slot 2 save.
        FileOpen(fileNumber, "./Data/EventData2.csv", OpenMode.Input)

        For i = 0 To 6
            Input(fileNumber, EventCheck1(i))
        Next
        For i = 0 To 10
            Input(fileNumber, EventCheck2(i))
        Next
        For i = 0 To 9
            Input(fileNumber, EventCheck3(i))
        Next
        For i = 0 To 1
            Input(fileNumber, EventCheck4(i))
        Next
        For i = 0 To 5
            Input(fileNumber, EventCheck5(i))
        Next
        For i = 0 To 4
            Input(fileNumber, EventCheck6(i))
        Next
        For i = 0 To 1
            Input(fileNumber, EventCheck7(i))
        Next
        For i = 0 To 1
            Input(fileNumber, EventCheck8(i))
        Next
        For i = 0 To 2
            Input(fileNumber, EventCheck9(i))
        Next
        For i = 0 To 5
            Input(fileNumber, EventCheck10(i))
        Next

        FileClose(fileNumber)

        ' These are the slot 2 counters, set before the refresh for the same reason as in slot 1.
        JuwelCount = My.Settings.ジュエル２
        BaruharuCount = My.Settings.バルハル２
        RoundCount = My.Settings.周回２

        EventHantei()

        TextBox52.Text = "データ２をロード！"

    End Sub
    '///////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click

        Dim i As Integer
        Dim fileNumber As Integer

        fileNumber = FreeFile()
        ' This reads the slot 3 file, which uses the same layout as the slot 3 save.
        FileOpen(fileNumber, "./Data/EventData3.csv", OpenMode.Input)

        For i = 0 To 6
            Input(fileNumber, EventCheck1(i))
        Next
        For i = 0 To 10
            Input(fileNumber, EventCheck2(i))
        Next
        For i = 0 To 9
            Input(fileNumber, EventCheck3(i))
        Next
        For i = 0 To 1
            Input(fileNumber, EventCheck4(i))
        Next
        For i = 0 To 5
            Input(fileNumber, EventCheck5(i))
        Next
        For i = 0 To 4
            Input(fileNumber, EventCheck6(i))
        Next
        For i = 0 To 1
            Input(fileNumber, EventCheck7(i))
        Next
        For i = 0 To 1
            Input(fileNumber, EventCheck8(i))
        Next
        For i = 0 To 2
            Input(fileNumber, EventCheck9(i))
        Next
        For i = 0 To 5
            Input(fileNumber, EventCheck10(i))
        Next

        FileClose(fileNumber)

        ' These are the slot 3 counters, which must be read before EventHantei displays them.
        JuwelCount = My.Settings.ジュエル３
        BaruharuCount = My.Settings.バルハル３
        RoundCount = My.Settings.周回３

        ' The display refreshes only after both the flags and the counters for slot 3 are in
        ' place.
        EventHantei()

        TextBox52.Text = "データ３をロード！"

    End Sub

End Class
