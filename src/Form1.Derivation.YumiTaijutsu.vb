' Fills TextBox10 and TextBox11 with hard-coded lists that depend on the string selected in
' ComboBox10, and fills TextBox12 with a fixed list whenever RadioButton15, 16 or 17 changes. Yumi
' reads against the Waza13 table and Taijutsu against Waza14. Each line they write is an entry
' name, a space and a number, and lines are joined with vbNewLine and no trailing break. Both
' methods share ComboBox10, TextBox10 and TextBox11, so whichever runs last decides what the boxes
' show. Entries are referred to by array index, so each array's order is what ties a Case to the
' lines it prints.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Twenty entries, indexes 0 to 19. Yumi uses each element both as a Case label and as line
    ''' text, so renaming an element changes the matching and the output together, and reordering
    ''' elements silently reassigns every list.
    ''' </summary>
    Dim Waza13() As String = {"弓技1", "弓技2", "弓技3", "弓技4", "弓技5", "弓技6", "弓技7", "弓技8", "弓技9", "弓技10", "弓技11", _
        "弓技12", "弓技13", "弓技14", "弓技15", "弓技16", "弓技17", "弓技18", "弓技19", "弓技20"}
    ''' <summary>
    ''' Twenty-one entries, indexes 0 to 20, used by Taijutsu the same way Waza13 is used by Yumi.
    ''' </summary>
    Dim Waza14() As String = {"体術技1", "体術技2", "体術技3", "体術技4", "体術技5", "体術技6", "体術技7", "体術技8", "体術技9", _
        "体術技10", "体術技11", "体術技12", "体術技13", "体術技14", "体術技15", "体術技16", "体術技17", "体術技18", "体術技19", "体術技20", _
        "体術技21"}

    ''' <summary>
    ''' Declared WithEvents here so Handles clauses can bind to it. The three RadioButton handlers
    ''' below write to it, so it has to hold a created TextBox before any of them fire.
    ''' </summary>
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Picks one fixed pair of lists for the selected Waza13 entry and overwrites both boxes;
    ''' nothing is computed. A relation is usually written in both directions. For example,
    ''' Waza13(1)'s TextBox11 lists "弓技4 33", and Waza13(3)'s TextBox10 lists "弓技2 33". Changing a
    ''' number therefore means finding and editing its counterpart too.
    ''' </summary>
    Private Sub Yumi()
        ' SelectedItem is an Object compared against each String, so a Case matches only when the
        ' selected item equals that element's text. There is no Case Else, so a selection matching
        ' no element leaves both boxes holding whatever they showed before.
        Select Case ComboBox10.SelectedItem
            ' Index 0 is the only Yumi case with an empty TextBox10. Its TextBox11 lists all 19
            ' other entries, and every other Yumi case lists Waza13(0) first in TextBox10.
            Case Waza13(0)
                TextBox10.Text = ""
                TextBox11.Text = Waza13(1) + " 29" + vbNewLine + Waza13(2) + " 24" + vbNewLine + Waza13(3) + " 33" + vbNewLine + Waza13(4) + " 45" + vbNewLine + Waza13(5) + " 51" + vbNewLine + Waza13(6) + " 62" + vbNewLine + Waza13(7) + " 60" + vbNewLine + Waza13(8) + " 22" + vbNewLine + Waza13(9) + " 31" + vbNewLine + Waza13(10) + " 42" + vbNewLine + Waza13(11) + " 40" + vbNewLine + Waza13(12) + " 48" + vbNewLine + Waza13(13) + " 57" + vbNewLine + Waza13(14) + " 17" + vbNewLine + Waza13(15) + " 21" + vbNewLine + Waza13(16) + " 32" + vbNewLine + Waza13(17) + " 41" + vbNewLine + Waza13(18) + " 44" + vbNewLine + Waza13(19) + " 61"
            Case Waza13(1)
                TextBox10.Text = Waza13(0) + " 29" + vbNewLine + Waza13(2) + " 27" + vbNewLine + Waza13(3) + " 27" + vbNewLine + Waza13(14) + " 27"
                TextBox11.Text = Waza13(3) + " 33" + vbNewLine + Waza13(4) + " 41" + vbNewLine + Waza13(6) + " 57" + vbNewLine + Waza13(9) + " 31" + vbNewLine + Waza13(10) + " 39" + vbNewLine + Waza13(12) + " 44" + vbNewLine + Waza13(15) + " 21" + vbNewLine + Waza13(16) + " 32" + vbNewLine + Waza13(17) + " 38" + vbNewLine + Waza13(19) + " 61"
            Case Waza13(2)
                TextBox10.Text = Waza13(0) + " 24"
                TextBox11.Text = Waza13(1) + " 27" + vbNewLine + Waza13(5) + " 47" + vbNewLine + Waza13(10) + " 39" + vbNewLine + Waza13(12) + " 44" + vbNewLine + Waza13(13) + " 52" + vbNewLine + Waza13(15) + " 21" + vbNewLine + Waza13(16) + " 35"
            Case Waza13(3)
                ' Every line for Waza13(3) in TextBox10 carries the same number, 33. Other cases
                ' mix values, for example Waza13(10) shows 42 for index 0 but 38 for indexes 11 to
                ' 13.
                TextBox10.Text = Waza13(0) + " 33" + vbNewLine + Waza13(1) + " 33" + vbNewLine + Waza13(5) + " 33" + vbNewLine + Waza13(7) + " 33" + vbNewLine + Waza13(15) + " 33"
                TextBox11.Text = Waza13(1) + " 27" + vbNewLine + Waza13(7) + " 55" + vbNewLine + Waza13(9) + " 31" + vbNewLine + Waza13(11) + " 37" + vbNewLine + Waza13(15) + " 21" + vbNewLine + Waza13(17) + " 38" + vbNewLine + Waza13(19) + " 56"
            Case Waza13(4)
                TextBox10.Text = Waza13(0) + " 45" + vbNewLine + Waza13(1) + " 41" + vbNewLine + Waza13(5) + " 41" + vbNewLine + Waza13(6) + " 41" + vbNewLine + Waza13(11) + " 41"
                TextBox11.Text = Waza13(5) + " 43" + vbNewLine + Waza13(6) + " 52" + vbNewLine + Waza13(8) + " 22" + vbNewLine + Waza13(12) + " 44" + vbNewLine + Waza13(16) + " 32" + vbNewLine + Waza13(18) + " 40"
            Case Waza13(5)
                TextBox10.Text = Waza13(0) + " 51" + vbNewLine + Waza13(2) + " 47" + vbNewLine + Waza13(4) + " 43" + vbNewLine + Waza13(7) + " 47" + vbNewLine + Waza13(8) + " 47" + vbNewLine + Waza13(9) + " 47" + vbNewLine + Waza13(11) + " 51"
                TextBox11.Text = Waza13(3) + " 33" + vbNewLine + Waza13(4) + " 41" + vbNewLine + Waza13(7) + " 50" + vbNewLine + Waza13(18) + " 40"
            Case Waza13(6)
                TextBox10.Text = Waza13(0) + " 62" + vbNewLine + Waza13(1) + " 57" + vbNewLine + Waza13(4) + " 52" + vbNewLine + Waza13(8) + " 62" + vbNewLine + Waza13(11) + " 57"
                TextBox11.Text = Waza13(4) + " 41" + vbNewLine + Waza13(9) + " 31" + vbNewLine + Waza13(13) + " 52" + vbNewLine + Waza13(16) + " 32"
            Case Waza13(7)
                TextBox10.Text = Waza13(0) + " 60" + vbNewLine + Waza13(3) + " 55" + vbNewLine + Waza13(5) + " 50" + vbNewLine + Waza13(15) + " 60"
                TextBox11.Text = Waza13(3) + " 33" + vbNewLine + Waza13(5) + " 47" + vbNewLine + Waza13(9) + " 31" + vbNewLine + Waza13(15) + " 19" + vbNewLine + Waza13(17) + " 35" + vbNewLine + Waza13(18) + " 40" + vbNewLine + Waza13(19) + " 59"
            Case Waza13(8)
                TextBox10.Text = Waza13(0) + " 22" + vbNewLine + Waza13(4) + " 22"
                TextBox11.Text = Waza13(5) + " 47" + vbNewLine + Waza13(6) + " 62" + vbNewLine + Waza13(10) + " 39" + vbNewLine + Waza13(12) + " 44" + vbNewLine + Waza13(13) + " 52" + vbNewLine + Waza13(16) + " 32" + vbNewLine + Waza13(18) + " 40"
            Case Waza13(9)
                TextBox10.Text = Waza13(0) + " 31" + vbNewLine + Waza13(1) + " 31" + vbNewLine + Waza13(3) + " 31" + vbNewLine + Waza13(6) + " 31" + vbNewLine + Waza13(7) + " 31"
                TextBox11.Text = Waza13(5) + " 47" + vbNewLine + Waza13(15) + " 21" + vbNewLine + Waza13(17) + " 41" + vbNewLine + Waza13(19) + " 61"
            Case Waza13(10)
                TextBox10.Text = Waza13(0) + " 42" + vbNewLine + Waza13(1) + " 39" + vbNewLine + Waza13(2) + " 39" + vbNewLine + Waza13(8) + " 39" + vbNewLine + Waza13(11) + " 38" + vbNewLine + Waza13(12) + " 38" + vbNewLine + Waza13(13) + " 38"
                TextBox11.Text = Waza13(12) + " 43" + vbNewLine + Waza13(13) + " 51"
            Case Waza13(11)
                TextBox10.Text = Waza13(0) + " 40" + vbNewLine + Waza13(3) + " 37"
                TextBox11.Text = Waza13(4) + " 41" + vbNewLine + Waza13(5) + " 51" + vbNewLine + Waza13(6) + " 57" + vbNewLine + Waza13(10) + " 38" + vbNewLine + Waza13(12) + " 43" + vbNewLine + Waza13(13) + " 51" + vbNewLine + Waza13(18) + " 40" + vbNewLine + Waza13(19) + " 58"
            Case Waza13(12)
                TextBox10.Text = Waza13(0) + " 48" + vbNewLine + Waza13(1) + " 44" + vbNewLine + Waza13(2) + " 44" + vbNewLine + Waza13(4) + " 44" + vbNewLine + Waza13(8) + " 44" + vbNewLine + Waza13(10) + " 43" + vbNewLine + Waza13(11) + " 43" + vbNewLine + Waza13(13) + " 43"
                TextBox11.Text = Waza13(10) + " 38" + vbNewLine + Waza13(13) + " 51"
            Case Waza13(13)
                TextBox10.Text = Waza13(0) + " 57" + vbNewLine + Waza13(2) + " 52" + vbNewLine + Waza13(6) + " 52" + vbNewLine + Waza13(8) + " 52" + vbNewLine + Waza13(10) + " 51" + vbNewLine + Waza13(11) + " 51" + vbNewLine + Waza13(12) + " 51"
                TextBox11.Text = Waza13(10) + " 38" + vbNewLine + Waza13(12) + " 43"
            Case Waza13(14)
                TextBox10.Text = Waza13(0) + " 17"
                TextBox11.Text = Waza13(1) + " 27" + vbNewLine + Waza13(16) + " 32" + vbNewLine + Waza13(18) + " 36"
            Case Waza13(15)
                TextBox10.Text = Waza13(0) + " 21" + vbNewLine + Waza13(1) + " 21" + vbNewLine + Waza13(2) + " 21" + vbNewLine + Waza13(3) + " 21" + vbNewLine + Waza13(7) + " 19" + vbNewLine + Waza13(9) + " 21"
                TextBox11.Text = Waza13(3) + " 33" + vbNewLine + Waza13(7) + " 60" + vbNewLine + Waza13(17) + " 38" + vbNewLine + Waza13(19) + " 56"
            Case Waza13(16)
                TextBox10.Text = Waza13(0) + " 32" + vbNewLine + Waza13(1) + " 32" + vbNewLine + Waza13(2) + " 35" + vbNewLine + Waza13(4) + " 32" + vbNewLine + Waza13(6) + " 32" + vbNewLine + Waza13(8) + " 32" + vbNewLine + Waza13(14) + " 32"
                ' Waza13(16), Waza13(18) and Waza13(19) are the Yumi cases with an empty
                ' TextBox11. Assigning "" still clears text left by an earlier selection.
                TextBox11.Text = ""
            Case Waza13(17)
                TextBox10.Text = Waza13(0) + " 41" + vbNewLine + Waza13(1) + " 38" + vbNewLine + Waza13(3) + " 38" + vbNewLine + Waza13(7) + " 35" + vbNewLine + Waza13(9) + " 41" + vbNewLine + Waza13(15) + " 38"
                TextBox11.Text = Waza13(19) + " 54"
            Case Waza13(18)
                TextBox10.Text = Waza13(0) + " 44" + vbNewLine + Waza13(4) + " 40" + vbNewLine + Waza13(5) + " 40" + vbNewLine + Waza13(7) + " 40" + vbNewLine + Waza13(8) + " 40" + vbNewLine + Waza13(11) + " 40" + vbNewLine + Waza13(14) + " 36"
                TextBox11.Text = ""
            Case Waza13(19)
                TextBox10.Text = Waza13(0) + " 61" + vbNewLine + Waza13(1) + " 61" + vbNewLine + Waza13(3) + " 56" + vbNewLine + Waza13(7) + " 59" + vbNewLine + Waza13(9) + " 61" + vbNewLine + Waza13(11) + " 58" + vbNewLine + Waza13(15) + " 56" + vbNewLine + Waza13(17) + " 54"
                TextBox11.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Same shape as Yumi but over Waza14, with the same boxes and the same no-match behaviour.
    ''' Relations are again mirrored by hand. For example, Waza14(1)'s TextBox11 lists "体術技14 60",
    ''' and Waza14(13)'s TextBox10 lists "体術技2 60".
    ''' </summary>
    Private Sub Taijutsu()
        Select Case ComboBox10.SelectedItem
            ' Index 0 lists 17 entries in TextBox11, every index except 4, 12 and 13. Those three
            ' are exactly the Taijutsu cases whose TextBox10 does not begin with Waza14(0).
            Case Waza14(0)
                TextBox10.Text = ""
                TextBox11.Text = Waza14(1) + " 18" + vbNewLine + Waza14(2) + " 26" + vbNewLine + Waza14(3) + " 30" + vbNewLine + Waza14(5) + " 39" + vbNewLine + Waza14(6) + " 45" + vbNewLine + Waza14(7) + " 57" + vbNewLine + Waza14(8) + " 22" + vbNewLine + Waza14(9) + " 31" + vbNewLine + Waza14(10) + " 37" + vbNewLine + Waza14(11) + " 42" + vbNewLine + Waza14(14) + " 29" + vbNewLine + Waza14(15) + " 25" + vbNewLine + Waza14(16) + " 36" + vbNewLine + Waza14(17) + " 44" + vbNewLine + Waza14(18) + " 53" + vbNewLine + Waza14(19) + " 57" + vbNewLine + Waza14(20) + " 63"
            Case Waza14(1)
                TextBox10.Text = Waza14(0) + " 18"
                TextBox11.Text = Waza14(2) + " 24" + vbNewLine + Waza14(13) + " 60"
            Case Waza14(2)
                TextBox10.Text = Waza14(0) + " 26" + vbNewLine + Waza14(1) + " 24"
                TextBox11.Text = Waza14(16) + " 36"
            Case Waza14(3)
                TextBox10.Text = Waza14(0) + " 30"
                TextBox11.Text = Waza14(12) + " 50" + vbNewLine + Waza14(16) + " 36"
            Case Waza14(4)
                ' Waza14(4) has only Waza14(8) in TextBox10. Waza14(8)'s TextBox11 lists Waza14(4)
                ' with the same 33.
                TextBox10.Text = Waza14(8) + " 33"
                TextBox11.Text = Waza14(6) + " 45" + vbNewLine + Waza14(11) + " 42" + vbNewLine + Waza14(12) + " 50"
            Case Waza14(5)
                TextBox10.Text = Waza14(0) + " 39" + vbNewLine + Waza14(10) + " 42" + vbNewLine + Waza14(14) + " 39"
                TextBox11.Text = Waza14(17) + " 44" + vbNewLine + Waza14(18) + " 52" + vbNewLine + Waza14(20) + " 64"
            Case Waza14(6)
                TextBox10.Text = Waza14(0) + " 45" + vbNewLine + Waza14(4) + " 45" + vbNewLine + Waza14(8) + " 49"
                TextBox11.Text = Waza14(12) + " 50"
            Case Waza14(7)
                TextBox10.Text = Waza14(0) + " 57"
                TextBox11.Text = ""
            Case Waza14(8)
                TextBox10.Text = Waza14(0) + " 22"
                TextBox11.Text = Waza14(4) + " 33" + vbNewLine + Waza14(6) + " 49" + vbNewLine + Waza14(15) + " 25"
            Case Waza14(9)
                TextBox10.Text = Waza14(0) + " 31"
                TextBox11.Text = ""
            Case Waza14(10)
                TextBox10.Text = Waza14(0) + " 37" + vbNewLine + Waza14(14) + " 37"
                TextBox11.Text = Waza14(5) + " 42" + vbNewLine + Waza14(18) + " 48"
            Case Waza14(11)
                TextBox10.Text = Waza14(0) + " 42" + vbNewLine + Waza14(4) + " 42" + vbNewLine + Waza14(15) + " 42"
                TextBox11.Text = ""
            Case Waza14(12)
                ' Waza14(12) is reached from three entries that all show 50. Each of Waza14(3),
                ' Waza14(4) and Waza14(6) lists Waza14(12) 50 in its TextBox11.
                TextBox10.Text = Waza14(3) + " 50" + vbNewLine + Waza14(4) + " 50" + vbNewLine + Waza14(6) + " 50"
                TextBox11.Text = ""
            Case Waza14(13)
                TextBox10.Text = Waza14(1) + " 60"
                TextBox11.Text = ""
            Case Waza14(14)
                TextBox10.Text = Waza14(0) + " 29"
                TextBox11.Text = Waza14(5) + " 39" + vbNewLine + Waza14(10) + " 37"
            Case Waza14(15)
                TextBox10.Text = Waza14(0) + " 25" + vbNewLine + Waza14(8) + " 25"
                TextBox11.Text = Waza14(11) + " 42"
            Case Waza14(16)
                TextBox10.Text = Waza14(0) + " 36" + vbNewLine + Waza14(2) + " 36" + vbNewLine + Waza14(3) + " 36"
                TextBox11.Text = Waza14(17) + " 44" + vbNewLine + Waza14(19) + " 51"
            Case Waza14(17)
                TextBox10.Text = Waza14(0) + " 44" + vbNewLine + Waza14(5) + " 44" + vbNewLine + Waza14(16) + " 44"
                TextBox11.Text = Waza14(18) + " 47"
            Case Waza14(18)
                TextBox10.Text = Waza14(0) + " 53" + vbNewLine + Waza14(5) + " 52" + vbNewLine + Waza14(10) + " 48" + vbNewLine + Waza14(17) + " 47"
                TextBox11.Text = Waza14(20) + " 58"
            Case Waza14(19)
                TextBox10.Text = Waza14(0) + " 57" + vbNewLine + Waza14(16) + " 51"
                TextBox11.Text = Waza14(20) + " 54"
            Case Waza14(20)
                ' In this case the numbers are not in ascending order. Waza14(5) shows 64, above
                ' the 63 shown for Waza14(0), and Waza14(5)'s own TextBox11 lists Waza14(20) 64 to
                ' match.
                TextBox10.Text = Waza14(0) + " 63" + vbNewLine + Waza14(5) + " 64" + vbNewLine + Waza14(18) + " 58" + vbNewLine + Waza14(19) + " 54"
                TextBox11.Text = ""
        End Select
    End Sub


    ''' <summary>
    ''' CheckedChanged is raised when the button becomes checked and again when it becomes
    ''' unchecked. The handler does not test Checked, so it rewrites TextBox12 in both cases.
    ''' </summary>
    Private Sub RadioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.CheckedChanged
        TextBox12.Clear()
        ' Each line is a name, a full-width space and a number. The doubled vbNewLine leaves one
        ' blank line that splits the text into two groups, here 12 lines above it and 7 below.
        TextBox12.Text = "リッパー　5" + vbNewLine + "コッカーレル　8" + vbNewLine + "ジャンクバード　9" + vbNewLine + "ストレイペギー　11" + vbNewLine + "アストリアバード　16" + vbNewLine + "フリスベルグ　21" + vbNewLine + "シーコッカー　20" + vbNewLine + "ヘルコンドル　26" + vbNewLine + "コカトリス　35" + vbNewLine + "翼手竜　30" + vbNewLine + "ペギーストライカー　40" + vbNewLine + "バジリスク　44" + vbNewLine + vbNewLine + "バルハルペギー　10" + vbNewLine + "ペギーチーフ　10" + vbNewLine + "ペギーバロン　25" + vbNewLine + "ペギーバロネス　25" + vbNewLine + "大空飛竜　33" + vbNewLine + "煉獄鳥　30" + vbNewLine + "ウィルムファウンダー　40"
    End Sub

    ''' <summary>
    ''' Same pattern as RadioButton15. It replaces all of TextBox12's text, so only the list from
    ''' the handler that ran last remains visible.
    ''' </summary>
    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton16.CheckedChanged
        TextBox12.Clear()
        ' Split into 11 lines above the blank line and 6 below, using the same name, full-width
        ' space and number format.
        TextBox12.Text = "ピットヴァイパー　5" + vbNewLine + "リザードマン　9" + vbNewLine + "プテリクス　12" + vbNewLine + "リザードダストマン　10" + vbNewLine + "リザードスカウト　15" + vbNewLine + "アクアドレイク　19" + vbNewLine + "アルサック　24" + vbNewLine + "スカウトエリート　31" + vbNewLine + "玄竜　37" + vbNewLine + "リザードロード　41" + vbNewLine + "アビサルマローダ　46" + vbNewLine + vbNewLine + "ランドサーペント　10" + vbNewLine + "恐竜　10" + vbNewLine + "煉獄ドレイク　30" + vbNewLine + "煉獄恐竜　35" + vbNewLine + "ドレイク　25" + vbNewLine + "ザラタン　40"
    End Sub

    ''' <summary>
    ''' Same replace-all behaviour as the other two handlers. It also fires on uncheck, because no
    ''' Checked test is made.
    ''' </summary>
    Private Sub RadioButton17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton17.CheckedChanged
        TextBox12.Clear()
        ' Split into 11 lines above the blank line and 6 below. As in the other lists, numbers
        ' within a group are not kept in ascending order, for example 27 is followed by 25.
        TextBox12.Text = "マムティ　2" + vbNewLine + "ストレイウルフ　7" + vbNewLine + "戦獣　12" + vbNewLine + "エルダーマムティ　13" + vbNewLine + "山おやじ　19" + vbNewLine + "キマイラ　27" + vbNewLine + "石化獣　25" + vbNewLine + "鈍獣　30" + vbNewLine + "エンプーサ　33" + vbNewLine + "ゲリュオン　40" + vbNewLine + "石獣　46" + vbNewLine + vbNewLine + "ウェアウルフ　29" + vbNewLine + "カークリノラース　32" + vbNewLine + "神獣　25" + vbNewLine + "ゾディアック　25" + vbNewLine + "煉獄獣　31" + vbNewLine + "アムルアムト　40"
    End Sub

End Class
