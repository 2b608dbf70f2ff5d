' Turns selections in a group of combo boxes and spinners into numbers in shared arrays, then
' calls Defence after every change. ComboBox22 to ComboBox26 each rebuild one ten-entry array
' (Def7 to Def11) from a table keyed by SelectedIndex, and each ends by copying entry 0 into entry
' 4. ComboBox22, ComboBox23 and ComboBox24 also reset a linked combo (ComboBox28, ComboBox29,
' ComboBox30) and spinner (NumericUpDown11, NumericUpDown12, NumericUpDown13), then enable or lock
' them depending on the chosen row. The linked combos and ComboBox27 write pairs of CustomDef
' slots, and NumericUpDown10 and NumericUpDown11 write pairs of DMdef slots. Because handlers set
' each other's controls, one user change can raise several handlers in a row, and the outermost
' handler writes its own values last.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The spinners are declared WithEvents so the Handles clauses below can bind to their
    ''' ValueChanged events. NumericUpDown11 to NumericUpDown13 also have their Minimum and Maximum
    ''' rewritten at run time by the ComboBox22 to ComboBox24 handlers.
    ''' </summary>
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' NumericUpDown10 has no parent combo that resets its range; only ComboBox27 enables it,
    ''' disables it or zeroes it.
    ''' </summary>
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' Rebuilds Def7 for the row picked in ComboBox22 and resets the linked ComboBox28 and
    ''' NumericUpDown11. Rows are of two kinds. Some rows enable ComboBox28 so the user can choose
    ''' CustomDef(2..3) and, through the spinner, DMdef(2..3). Rows 8, 12, 13, 15 and 16 keep it
    ''' locked and write a preset CustomDef/DMdef pair themselves. Index 0, -1 or any index without
    ''' a Case leaves Def7 all zero.
    ''' </summary>
    Private Sub ComboBox22_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox22.SelectedIndexChanged
        ' Clears all ten entries first, so values from the previous row never leak into rows that
        ' set only a few entries.
        For v = 0 To 9
            Def7(v) = 0
        Next
        ' Resetting the linked combo to row 0 can raise ComboBox28_SelectedIndexChanged, which
        ' zeroes CustomDef(2..3) and sets NumericUpDown11 to 0 and disables it. That in turn can
        ' raise NumericUpDown11_ValueChanged, which zeroes DMdef(2..3). Any Defence call made by
        ' this cascade sees Def7 already cleared. The reset must come before the Select Case, or
        ' the cascade would wipe the preset pairs written by rows such as 8.
        ComboBox28.SelectedIndex = 0
        ' Locked by default; only rows that set Enabled = True below let the user pick
        ' CustomDef(2..3).
        ComboBox28.Enabled = False
        ' The spinner range goes back to -2..2 on every change, and row 4 narrows it to -1..1.
        NumericUpDown11.Maximum = 2
        NumericUpDown11.Minimum = -2
        ' These slots are cleared here as well as through the ComboBox28 cascade. A ComboBox does
        ' not raise SelectedIndexChanged when it is already at row 0, so without these lines a
        ' preset pair from the previous row would stay.
        CustomDef(2) = 0
        CustomDef(3) = 0
        DMdef(2) = 0
        DMdef(3) = 0

        ' Each Case sets the base in Def7(0) plus any nonzero modifiers among entries 1..3 and
        ' 5..9. Entry 4 is never set here because it is overwritten from entry 0 after the Select.
        Select Case ComboBox22.SelectedIndex
            Case 1
                ' Example: row 1 leaves Def7 = 4, 0, 0, 0, 4, 0, 10, 0, 0, 0 after the copy into
                ' entry 4, with ComboBox28 locked and the spinner range at -2..2.
                Def7(0) = 4
                Def7(6) = 10
            Case 2
                Def7(0) = 7
                Def7(6) = 20
            Case 3
                Def7(0) = 8
                Def7(6) = 10
            Case 4
                Def7(0) = 9
                Def7(6) = 10
                ' Row 4 enables the linked combo but limits the spinner to -1..1 instead of -2..2.
                ComboBox28.Enabled = True
                NumericUpDown11.Maximum = 1
                NumericUpDown11.Minimum = -1
            Case 5
                Def7(0) = 10
                Def7(6) = 10
            Case 6
                Def7(0) = 13
                Def7(2) = 10
                ComboBox28.Enabled = True
            Case 7
                Def7(0) = 20
                Def7(2) = 10
                ComboBox28.Enabled = True
            ' Preset-pair row: ComboBox28 stays disabled, so the user cannot change these
            ' CustomDef and DMdef values. DMdef here is ±30, outside the ±20 that
            ' NumericUpDown11_ValueChanged can produce.
            Case 8
                Def7(0) = 20
                Def7(2) = 10
                CustomDef(2) = 20
                CustomDef(3) = 10
                DMdef(2) = -30
                DMdef(3) = 30
            Case 9
                Def7(0) = 24
                Def7(2) = 10
                ComboBox28.Enabled = True
            Case 10
                Def7(0) = 25
                ComboBox28.Enabled = True
            Case 11
                Def7(0) = 29
                Def7(3) = -10
                Def7(7) = -10
                ComboBox28.Enabled = True
            ' Rows 12 and 13, like rows 15 and 16, share base and modifiers but carry mirrored
            ' preset pairs. Row 12 gives CustomDef 10/20 with DMdef -30/30, and row 13 gives 30/10
            ' with 30/-30.
            Case 12
                Def7(0) = 29
                Def7(3) = -10
                Def7(7) = -10
                CustomDef(2) = 10
                CustomDef(3) = 20
                DMdef(2) = -30
                DMdef(3) = 30
            Case 13
                Def7(0) = 29
                Def7(3) = -10
                Def7(7) = -10
                CustomDef(2) = 30
                CustomDef(3) = 10
                DMdef(2) = 30
                DMdef(3) = -30
            Case 14
                Def7(0) = 36
                Def7(5) = 10
                Def7(6) = 10
                Def7(7) = -10
                ComboBox28.Enabled = True
            Case 15
                Def7(0) = 36
                Def7(5) = 10
                Def7(6) = 10
                Def7(7) = -10
                CustomDef(2) = 10
                CustomDef(3) = 20
                DMdef(2) = -30
                DMdef(3) = 30
            Case 16
                Def7(0) = 36
                Def7(5) = 10
                Def7(6) = 10
                Def7(7) = -10
                CustomDef(2) = 30
                CustomDef(3) = 10
                DMdef(2) = 30
                DMdef(3) = -30
            Case 17
                Def7(0) = 8
                Def7(6) = 10
            Case 18
                Def7(0) = 32
                Def7(1) = 20
                Def7(2) = 20
                Def7(6) = 40
            Case 19
                Def7(0) = 18
                ComboBox28.Enabled = True
            Case 20
                Def7(0) = 15
                Def7(1) = 6
                Def7(3) = 6
                ComboBox28.Enabled = True
            Case 21
                Def7(0) = 9
                Def7(5) = 50
            Case 22
                Def7(0) = 9
                ' The loop writes 10 to entries 5..8 and leaves entry 9 at 0.
                For v = 5 To 8
                    Def7(v) = 10
                Next
            Case 23
                Def7(0) = 24
                Def7(1) = 6
                Def7(3) = 6
            Case 24
                Def7(0) = 42
                Def7(5) = -60
                Def7(8) = -60
            ' Worked example: row 25 ends with Def7 = 20, 40, 40, 40, 20, -20, -20, -20, -20, -20
            ' once entry 4 is copied from entry 0.
            Case 25
                Def7(0) = 20
                For v = 1 To 3
                    Def7(v) = 40
                Next
                For v = 5 To 9
                    Def7(v) = -20
                Next
            Case 26
                Def7(0) = 18
                For v = 5 To 9
                    Def7(v) = 20
                Next
            Case 27
                Def7(0) = 27
                Def7(2) = 10
                Def7(5) = 30
                Def7(6) = 30
            Case 28
                Def7(0) = 30
                For v = 5 To 7
                    Def7(v) = 40
                Next
            Case 29
                Def7(0) = 34
                Def7(1) = 10
                Def7(3) = 10
            Case 30
                Def7(0) = 40
                Def7(5) = 10
                Def7(6) = 10
                Def7(7) = -10
            Case 31
                Def7(0) = 32
            Case 32
                Def7(0) = 16
            Case 33
                Def7(0) = 13
                Def7(1) = 26
                Def7(2) = 26
                Def7(3) = -12
            Case 34
                Def7(0) = 13
                Def7(9) = 10
            Case 35
                Def7(0) = 16
                Def7(5) = 30
            Case 36
                Def7(0) = 28
                Def7(3) = -10
                Def7(7) = -10
            Case 37
                Def7(0) = 20
                Def7(1) = 10
                Def7(3) = 10
            Case 38
                Def7(0) = 30
                For v = 5 To 7
                    Def7(v) = 20
                Next
        End Select

        ' Entry 4 always mirrors entry 0 at this point, whatever the Case wrote.
        Def7(4) = Def7(0)
        ' Recalculation runs only after Def7 and every linked slot hold their final values for
        ' this row.
        Defence()
    End Sub

    ''' <summary>
    ''' Same pattern as ComboBox22, applied to Def8, ComboBox29, NumericUpDown12, CustomDef(4..5)
    ''' and DMdef(4..5). Rows 1 and 2 enable the combo with a -1..1 spinner, and rows 3, 4 and 7
    ''' enable it with -2..2. Rows 5 and 6 lock it and write mirrored preset pairs.
    ''' </summary>
    Private Sub ComboBox23_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox23.SelectedIndexChanged
        For v = 0 To 9
            Def8(v) = 0
        Next
        ' Must come before the Select Case for the same reason as in ComboBox22: the ComboBox29
        ' handler zeroes CustomDef(4..5) and would erase the preset pairs of rows 5 and 6.
        ComboBox29.SelectedIndex = 0
        ComboBox29.Enabled = False
        NumericUpDown12.Maximum = 2
        NumericUpDown12.Minimum = -2
        ' Cleared here too, because the combo cascade does not run when ComboBox29 is already on
        ' row 0.
        CustomDef(4) = 0
        CustomDef(5) = 0
        DMdef(4) = 0
        DMdef(5) = 0

        Select Case ComboBox23.SelectedIndex
            Case 1
                Def8(0) = 3
                Def8(1) = 6
                ComboBox29.Enabled = True
                NumericUpDown12.Maximum = 1
                NumericUpDown12.Minimum = -1
            Case 2
                Def8(0) = 4
                Def8(1) = 6
                ComboBox29.Enabled = True
                NumericUpDown12.Maximum = 1
                NumericUpDown12.Minimum = -1
            Case 3
                Def8(0) = 6
                Def8(1) = 10
                ComboBox29.Enabled = True
            Case 4
                Def8(0) = 9
                Def8(1) = 10
                ComboBox29.Enabled = True
            Case 5
                Def8(0) = 9
                Def8(1) = 10
                CustomDef(4) = 10
                CustomDef(5) = 20
                DMdef(4) = -30
                DMdef(5) = 30
            Case 6
                Def8(0) = 9
                Def8(1) = 10
                CustomDef(4) = 30
                CustomDef(5) = 10
                DMdef(4) = 30
                DMdef(5) = -30
            Case 7
                Def8(0) = 13
                Def8(1) = 10
                ComboBox29.Enabled = True
            Case 8
                Def8(0) = 1
                Def8(5) = 40
            ' Worked example: the loop sets Def8(1..6) to -10, then the copy after the Select
            ' overwrites Def8(4) with 1. The result is 1, -10, -10, -10, 1, -10, -10, 0, 0, 0.
            Case 9
                Def8(0) = 1
                For v = 1 To 6
                    Def8(v) = -10
                Next
            Case 10
                Def8(0) = 1
                For v = 5 To 9
                    Def8(v) = -10
                Next
            Case 11
                Def8(0) = 2
            Case 12
                Def8(0) = 1
                Def8(9) = 10
            Case 13
                Def8(0) = 5
            ' Rows with identical values share one Case.
            Case 14, 15, 18
                Def8(0) = 1
            Case 16
                Def8(0) = 8
                Def8(7) = -10
            Case 17
                Def8(0) = 1
                Def8(8) = -26
                Def8(9) = -26
            Case 19
                Def8(0) = 4
            Case 20
                Def8(0) = 5
            Case 21
                Def8(0) = 7
            Case 22
                Def8(0) = 3
                Def8(3) = 10
        End Select

        ' The copy runs after the Select, so it wins over any loop that touched entry 4, as in row
        ' 9.
        Def8(4) = Def8(0)
        Defence()
    End Sub

    ''' <summary>
    ''' Same pattern again, applied to Def9, ComboBox30, NumericUpDown13, CustomDef(6..7) and
    ''' DMdef(6..7). Rows 2 and 3 narrow the spinner to -1..1, and rows 4, 7 and 10 enable the combo
    ''' at -2..2. Rows 5 and 6 write preset pairs.
    ''' </summary>
    Private Sub ComboBox24_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox24.SelectedIndexChanged
        For v = 0 To 9
            Def9(v) = 0
        Next
        ' Reset before the Select so the ComboBox30 handler cannot clear the preset pairs written
        ' by rows 5 and 6.
        ComboBox30.SelectedIndex = 0
        ComboBox30.Enabled = False
        NumericUpDown13.Maximum = 2
        NumericUpDown13.Minimum = -2
        CustomDef(6) = 0
        CustomDef(7) = 0
        DMdef(6) = 0
        DMdef(7) = 0

        Select Case ComboBox24.SelectedIndex
            ' Rows 1 and 14 produce identical values.
            Case 1, 14
                Def9(0) = 2
                Def9(6) = 10
            Case 2
                Def9(0) = 4
                Def9(6) = 10
                ComboBox30.Enabled = True
                NumericUpDown13.Maximum = 1
                NumericUpDown13.Minimum = -1
            Case 3
                Def9(0) = 7
                Def9(6) = 10
                ComboBox30.Enabled = True
                NumericUpDown13.Maximum = 1
                NumericUpDown13.Minimum = -1
            Case 4
                Def9(0) = 10
                ComboBox30.Enabled = True
            Case 5
                Def9(0) = 10
                CustomDef(6) = 10
                CustomDef(7) = 20
                DMdef(6) = -30
                DMdef(7) = 30
            Case 6
                Def9(0) = 10
                CustomDef(6) = 30
                CustomDef(7) = 10
                DMdef(6) = 30
                DMdef(7) = -30
            Case 7
                Def9(0) = 14
                ComboBox30.Enabled = True
            ' Worked example: row 8 sets entries 1..9 to -10, and the copy after the Select then
            ' replaces entry 4 with 1.
            Case 8
                Def9(0) = 1
                For v = 1 To 9
                    Def9(v) = -10
                Next
            Case 9
                Def9(0) = 2
                Def9(6) = 30
            Case 10
                Def9(0) = 13
                ComboBox30.Enabled = True
            Case 11, 15
                Def9(0) = 6
            Case 12
                Def9(0) = 3
                Def9(7) = 40
            Case 13
                Def9(0) = 10
                Def9(7) = 20
            Case 16, 17
                Def9(0) = 3
        End Select

        Def9(4) = Def9(0)
        Defence()
    End Sub

    ''' <summary>
    ''' Rebuilds Def10 from ComboBox25's row. There is no linked combo or spinner, so only Def10
    ''' changes before Defence runs. Index 0 or any unlisted index leaves all entries at 0.
    ''' </summary>
    Private Sub ComboBox25_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox25.SelectedIndexChanged
        For v = 0 To 9
            Def10(v) = 0
        Next

        Select Case ComboBox25.SelectedIndex
            ' Thirteen rows share base 1 with no modifiers.
            Case 1, 2, 4, 5, 7, 9, 10, 12, 14, 16, 17, 18, 19
                Def10(0) = 1
            Case 3
                Def10(0) = 2
            Case 6
                Def10(0) = 1
                Def10(9) = 20
            ' Row 8 carries opposite modifiers: +60 on entry 6 and -60 on entry 7.
            Case 8
                Def10(0) = 1
                Def10(6) = 60
                Def10(7) = -60
            Case 11
                Def10(0) = 1
                Def10(7) = 20
            Case 13
                Def10(0) = 3
            Case 15
                Def10(0) = 1
                For v = 5 To 8
                    Def10(v) = 10
                Next
        End Select

        Def10(4) = Def10(0)
        Defence()
    End Sub

    ''' <summary>
    ''' Rebuilds Def11 from ComboBox26's row, again without linked controls. Index 0 or an unlisted
    ''' index leaves all zeros.
    ''' </summary>
    Private Sub ComboBox26_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox26.SelectedIndexChanged
        For v = 0 To 9
            Def11(v) = 0
        Next

        Select Case ComboBox26.SelectedIndex
            Case 1, 5, 8, 10, 11, 12, 13, 16
                Def11(0) = 1
            Case 2
                Def11(0) = 5
            Case 3
                Def11(0) = 10
                Def11(9) = 10
            Case 4
                Def11(0) = 1
                For v = 5 To 8
                    Def11(v) = 10
                Next
            ' Worked example: the loop writes 6 to entries 3..7, but the copy after the Select
            ' sets entry 4 back to 3. The result is 3, 0, 0, 6, 3, 6, 6, 6, 0, 0.
            Case 6
                Def11(0) = 3
                For v = 3 To 7
                    Def11(v) = 6
                Next
            ' Row 7 has the same shape with base 9 and 18s, and entry 4 ends as 9, not 18.
            Case 7
                Def11(0) = 9
                For v = 3 To 7
                    Def11(v) = 18
                Next
            Case 9
                Def11(0) = 1
                Def11(5) = 20
                Def11(7) = -20
            Case 14
                Def11(0) = 2
            Case 15, 18
                Def11(0) = 1
                Def11(9) = 20
            Case 17
                Def11(0) = 1
                For v = 5 To 7
                    Def11(v) = 20
                Next
            Case 19
                Def11(0) = 1
                Def11(9) = 10
            Case 20
                Def11(0) = 1
                Def11(8) = 10
            Case 21
                Def11(0) = 1
                Def11(7) = 10
        End Select

        ' Because this copy comes last, rows 6 and 7 never keep their loop value in entry 4.
        Def11(4) = Def11(0)
        Defence()
    End Sub

    ''' <summary>
    ''' Maps ComboBox27's row to a preset CustomDef(0..1) pair. The lookup table is shared row for
    ''' row with the ComboBox28, ComboBox29 and ComboBox30 handlers; only the target slots and the
    ''' spinner differ. Row 0 clears the pair and zeroes and disables NumericUpDown10, which can
    ''' raise its ValueChanged handler and clear DMdef(0..1). Every other listed row enables the
    ''' spinner without changing its value.
    ''' </summary>
    Private Sub ComboBox27_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox27.SelectedIndexChanged
        ' Rows 1 through 40 each appear in exactly one Case. A SelectedIndex of -1 or above 40
        ' matches none, so the previous pair is kept, but Defence still runs.
        Select Case ComboBox27.SelectedIndex
            Case 0
                CustomDef(0) = 0
                CustomDef(1) = 0
                ' Value is set to 0 before the spinner is disabled, so the DMdef pair it drives is
                ' zeroed through its handler rather than left at a stale step.
                NumericUpDown10.Value = 0
                NumericUpDown10.Enabled = False
            ' Example: row 1, 16 or 28 gives CustomDef(0) = 10 and CustomDef(1) = 0.
            Case 1, 16, 28
                CustomDef(0) = 10
                CustomDef(1) = 0
                NumericUpDown10.Enabled = True
            Case 2, 30, 38
                CustomDef(0) = 20
                CustomDef(1) = -10
                NumericUpDown10.Enabled = True
            Case 3
                CustomDef(0) = 0
                CustomDef(1) = 20
                NumericUpDown10.Enabled = True
            Case 4
                CustomDef(0) = 20
                CustomDef(1) = -20
                NumericUpDown10.Enabled = True
            Case 5, 22
                CustomDef(0) = 30
                CustomDef(1) = -10
                NumericUpDown10.Enabled = True
            Case 6, 39
                CustomDef(0) = 10
                CustomDef(1) = 20
                NumericUpDown10.Enabled = True
            Case 7
                CustomDef(0) = 30
                CustomDef(1) = 10
                NumericUpDown10.Enabled = True
            Case 8, 17, 31, 40
                CustomDef(0) = 10
                CustomDef(1) = 10
                NumericUpDown10.Enabled = True
            Case 9, 29, 35
                CustomDef(0) = 0
                CustomDef(1) = 10
                NumericUpDown10.Enabled = True
            Case 10
                CustomDef(0) = -20
                CustomDef(1) = 20
                NumericUpDown10.Enabled = True
            Case 11, 20
                CustomDef(0) = -20
                CustomDef(1) = 30
                NumericUpDown10.Enabled = True
            Case 12, 15
                CustomDef(0) = -30
                CustomDef(1) = 30
                NumericUpDown10.Enabled = True
            Case 13
                CustomDef(0) = -40
                CustomDef(1) = 50
                NumericUpDown10.Enabled = True
            Case 14
                CustomDef(0) = -30
                CustomDef(1) = 40
                NumericUpDown10.Enabled = True
            Case 18, 33
                CustomDef(0) = 20
                CustomDef(1) = 0
                NumericUpDown10.Enabled = True
            Case 19
                CustomDef(0) = -40
                CustomDef(1) = -40
                NumericUpDown10.Enabled = True
            Case 21
                CustomDef(0) = -10
                CustomDef(1) = 30
                NumericUpDown10.Enabled = True
            Case 23
                CustomDef(0) = 0
                CustomDef(1) = 30
                NumericUpDown10.Enabled = True
            Case 24
                CustomDef(0) = 40
                CustomDef(1) = -30
                NumericUpDown10.Enabled = True
            Case 25, 36
                CustomDef(0) = -10
                CustomDef(1) = 20
                NumericUpDown10.Enabled = True
            Case 26, 27
                CustomDef(0) = -50
                CustomDef(1) = 20
                NumericUpDown10.Enabled = True
            Case 32
                CustomDef(0) = 20
                CustomDef(1) = 10
                NumericUpDown10.Enabled = True
            Case 34
                CustomDef(0) = 30
                CustomDef(1) = -20
                NumericUpDown10.Enabled = True
            Case 37
                CustomDef(0) = 40
                CustomDef(1) = -20
                NumericUpDown10.Enabled = True
        End Select

        ' Runs for every row, including ones that match no Case.
        Defence()
    End Sub

    ''' <summary>
    ''' Same table as ComboBox27, writing CustomDef(2..3) and driving NumericUpDown11. ComboBox22
    ''' forces this combo to row 0 and disables it on every change, and re-enables it only for its
    ''' selectable rows. A choice made here therefore lasts until ComboBox22 changes.
    ''' </summary>
    Private Sub ComboBox28_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox28.SelectedIndexChanged
        Select Case ComboBox28.SelectedIndex
            Case 0
                CustomDef(2) = 0
                CustomDef(3) = 0
                ' Zeroing the spinner can raise NumericUpDown11_ValueChanged, which clears
                ' DMdef(2..3) and calls Defence before the call at the end of this handler.
                NumericUpDown11.Value = 0
                NumericUpDown11.Enabled = False
            ' The spinner keeps its current value when re-enabled, so moving between nonzero rows
            ' leaves DMdef(2..3) unchanged.
            Case 1, 16, 28
                CustomDef(2) = 10
                CustomDef(3) = 0
                NumericUpDown11.Enabled = True
            Case 2, 30, 38
                CustomDef(2) = 20
                CustomDef(3) = -10
                NumericUpDown11.Enabled = True
            Case 3
                CustomDef(2) = 0
                CustomDef(3) = 20
                NumericUpDown11.Enabled = True
            Case 4
                CustomDef(2) = 20
                CustomDef(3) = -20
                NumericUpDown11.Enabled = True
            Case 5, 22
                CustomDef(2) = 30
                CustomDef(3) = -10
                NumericUpDown11.Enabled = True
            Case 6, 39
                CustomDef(2) = 10
                CustomDef(3) = 20
                NumericUpDown11.Enabled = True
            Case 7
                CustomDef(2) = 30
                CustomDef(3) = 10
                NumericUpDown11.Enabled = True
            Case 8, 17, 31, 40
                CustomDef(2) = 10
                CustomDef(3) = 10
                NumericUpDown11.Enabled = True
            Case 9, 29, 35
                CustomDef(2) = 0
                CustomDef(3) = 10
                NumericUpDown11.Enabled = True
            Case 10
                CustomDef(2) = -20
                CustomDef(3) = 20
                NumericUpDown11.Enabled = True
            Case 11, 20
                CustomDef(2) = -20
                CustomDef(3) = 30
                NumericUpDown11.Enabled = True
            Case 12, 15
                CustomDef(2) = -30
                CustomDef(3) = 30
                NumericUpDown11.Enabled = True
            Case 13
                CustomDef(2) = -40
                CustomDef(3) = 50
                NumericUpDown11.Enabled = True
            Case 14
                CustomDef(2) = -30
                CustomDef(3) = 40
                NumericUpDown11.Enabled = True
            Case 18, 33
                CustomDef(2) = 20
                CustomDef(3) = 0
                NumericUpDown11.Enabled = True
            Case 19
                CustomDef(2) = -40
                CustomDef(3) = -40
                NumericUpDown11.Enabled = True
            Case 21
                CustomDef(2) = -10
                CustomDef(3) = 30
                NumericUpDown11.Enabled = True
            Case 23
                CustomDef(2) = 0
                CustomDef(3) = 30
                NumericUpDown11.Enabled = True
            Case 24
                CustomDef(2) = 40
                CustomDef(3) = -30
                NumericUpDown11.Enabled = True
            Case 25, 36
                CustomDef(2) = -10
                CustomDef(3) = 20
                NumericUpDown11.Enabled = True
            Case 26, 27
                CustomDef(2) = -50
                CustomDef(3) = 20
                NumericUpDown11.Enabled = True
            Case 32
                CustomDef(2) = 20
                CustomDef(3) = 10
                NumericUpDown11.Enabled = True
            Case 34
                CustomDef(2) = 30
                CustomDef(3) = -20
                NumericUpDown11.Enabled = True
            Case 37
                CustomDef(2) = 40
                CustomDef(3) = -20
                NumericUpDown11.Enabled = True
        End Select

        Defence()
    End Sub

    ''' <summary>
    ''' Same table for CustomDef(4..5), tied to NumericUpDown12 and reset by ComboBox23 on every
    ''' change there.
    ''' </summary>
    Private Sub ComboBox29_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox29.SelectedIndexChanged
        Select Case ComboBox29.SelectedIndex
            Case 0
                CustomDef(4) = 0
                CustomDef(5) = 0
                ' Spinner and pair are zeroed together on row 0, as in the other three linked
                ' combos.
                NumericUpDown12.Value = 0
                NumericUpDown12.Enabled = False
            Case 1, 16, 28
                CustomDef(4) = 10
                CustomDef(5) = 0
                NumericUpDown12.Enabled = True
            Case 2, 30, 38
                CustomDef(4) = 20
                CustomDef(5) = -10
                NumericUpDown12.Enabled = True
            Case 3
                CustomDef(4) = 0
                CustomDef(5) = 20
                NumericUpDown12.Enabled = True
            Case 4
                CustomDef(4) = 20
                CustomDef(5) = -20
                NumericUpDown12.Enabled = True
            Case 5, 22
                CustomDef(4) = 30
                CustomDef(5) = -10
                NumericUpDown12.Enabled = True
            Case 6, 39
                CustomDef(4) = 10
                CustomDef(5) = 20
                NumericUpDown12.Enabled = True
            Case 7
                CustomDef(4) = 30
                CustomDef(5) = 10
                NumericUpDown12.Enabled = True
            Case 8, 17, 31, 40
                CustomDef(4) = 10
                CustomDef(5) = 10
                NumericUpDown12.Enabled = True
            Case 9, 29, 35
                CustomDef(4) = 0
                CustomDef(5) = 10
                NumericUpDown12.Enabled = True
            Case 10
                CustomDef(4) = -20
                CustomDef(5) = 20
                NumericUpDown12.Enabled = True
            Case 11, 20
                CustomDef(4) = -20
                CustomDef(5) = 30
                NumericUpDown12.Enabled = True
            Case 12, 15
                CustomDef(4) = -30
                CustomDef(5) = 30
                NumericUpDown12.Enabled = True
            Case 13
                CustomDef(4) = -40
                CustomDef(5) = 50
                NumericUpDown12.Enabled = True
            Case 14
                CustomDef(4) = -30
                CustomDef(5) = 40
                NumericUpDown12.Enabled = True
            Case 18, 33
                CustomDef(4) = 20
                CustomDef(5) = 0
                NumericUpDown12.Enabled = True
            Case 19
                CustomDef(4) = -40
                CustomDef(5) = -40
                NumericUpDown12.Enabled = True
            Case 21
                CustomDef(4) = -10
                CustomDef(5) = 30
                NumericUpDown12.Enabled = True
            Case 23
                CustomDef(4) = 0
                CustomDef(5) = 30
                NumericUpDown12.Enabled = True
            Case 24
                CustomDef(4) = 40
                CustomDef(5) = -30
                NumericUpDown12.Enabled = True
            Case 25, 36
                CustomDef(4) = -10
                CustomDef(5) = 20
                NumericUpDown12.Enabled = True
            Case 26, 27
                CustomDef(4) = -50
                CustomDef(5) = 20
                NumericUpDown12.Enabled = True
            Case 32
                CustomDef(4) = 20
                CustomDef(5) = 10
                NumericUpDown12.Enabled = True
            Case 34
                CustomDef(4) = 30
                CustomDef(5) = -20
                NumericUpDown12.Enabled = True
            Case 37
                CustomDef(4) = 40
                CustomDef(5) = -20
                NumericUpDown12.Enabled = True
        End Select

        Defence()
    End Sub

    ''' <summary>
    ''' Same table for CustomDef(6..7), tied to NumericUpDown13 and reset by ComboBox24 on every
    ''' change there.
    ''' </summary>
    Private Sub ComboBox30_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox30.SelectedIndexChanged
        Select Case ComboBox30.SelectedIndex
            Case 0
                CustomDef(6) = 0
                CustomDef(7) = 0
                ' Spinner and pair are zeroed together on row 0, so nothing from the previous row
                ' survives the lock.
                NumericUpDown13.Value = 0
                NumericUpDown13.Enabled = False
            Case 1, 16, 28
                CustomDef(6) = 10
                CustomDef(7) = 0
                NumericUpDown13.Enabled = True
            Case 2, 30, 38
                CustomDef(6) = 20
                CustomDef(7) = -10
                NumericUpDown13.Enabled = True
            Case 3
                CustomDef(6) = 0
                CustomDef(7) = 20
                NumericUpDown13.Enabled = True
            Case 4
                CustomDef(6) = 20
                CustomDef(7) = -20
                NumericUpDown13.Enabled = True
            Case 5, 22
                CustomDef(6) = 30
                CustomDef(7) = -10
                NumericUpDown13.Enabled = True
            Case 6, 39
                CustomDef(6) = 10
                CustomDef(7) = 20
                NumericUpDown13.Enabled = True
            Case 7
                CustomDef(6) = 30
                CustomDef(7) = 10
                NumericUpDown13.Enabled = True
            Case 8, 17, 31, 40
                CustomDef(6) = 10
                CustomDef(7) = 10
                NumericUpDown13.Enabled = True
            Case 9, 29, 35
                CustomDef(6) = 0
                CustomDef(7) = 10
                NumericUpDown13.Enabled = True
            Case 10
                CustomDef(6) = -20
                CustomDef(7) = 20
                NumericUpDown13.Enabled = True
            Case 11, 20
                CustomDef(6) = -20
                CustomDef(7) = 30
                NumericUpDown13.Enabled = True
            Case 12, 15
                CustomDef(6) = -30
                CustomDef(7) = 30
                NumericUpDown13.Enabled = True
            Case 13
                CustomDef(6) = -40
                CustomDef(7) = 50
                NumericUpDown13.Enabled = True
            Case 14
                CustomDef(6) = -30
                CustomDef(7) = 40
                NumericUpDown13.Enabled = True
            Case 18, 33
                CustomDef(6) = 20
                CustomDef(7) = 0
                NumericUpDown13.Enabled = True
            Case 19
                CustomDef(6) = -40
                CustomDef(7) = -40
                NumericUpDown13.Enabled = True
            Case 21
                CustomDef(6) = -10
                CustomDef(7) = 30
                NumericUpDown13.Enabled = True
            Case 23
                CustomDef(6) = 0
                CustomDef(7) = 30
                NumericUpDown13.Enabled = True
            Case 24
                CustomDef(6) = 40
                CustomDef(7) = -30
                NumericUpDown13.Enabled = True
            Case 25, 36
                CustomDef(6) = -10
                CustomDef(7) = 20
                NumericUpDown13.Enabled = True
            Case 26, 27
                CustomDef(6) = -50
                CustomDef(7) = 20
                NumericUpDown13.Enabled = True
            Case 32
                CustomDef(6) = 20
                CustomDef(7) = 10
                NumericUpDown13.Enabled = True
            Case 34
                CustomDef(6) = 30
                CustomDef(7) = -20
                NumericUpDown13.Enabled = True
            Case 37
                CustomDef(6) = 40
                CustomDef(7) = -20
                NumericUpDown13.Enabled = True
        End Select

        Defence()
    End Sub

    ''' <summary>
    ''' Turns the spinner value into an opposite-signed DMdef(0..1) pair, with DMdef(0) at ten times
    ''' the value and DMdef(1) at its negative. For example, -2 gives DMdef(0) = -20 and DMdef(1) =
    ''' 20, and 1 gives 10 and -10.
    ''' </summary>
    Private Sub NumericUpDown10_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown10.ValueChanged
        Dim x As Decimal = NumericUpDown10.Value
        If x = 0 Then
            DMdef(0) = 0
            DMdef(1) = 0
        ElseIf x = 1 Then
            DMdef(0) = 10
            DMdef(1) = -10
        ElseIf x = -1 Then
            DMdef(0) = -10
            DMdef(1) = 10
        ElseIf x = -2 Then
            DMdef(0) = -20
            DMdef(1) = 20
        End If
        ' Defence runs on every value change, including the change to 0 made by ComboBox27's row
        ' 0.
        Defence()
    End Sub

    ''' <summary>
    ''' Same mapping for DMdef(2..3) over the -2..2 range, so 2 gives 20 and -20. When ComboBox22
    ''' narrows the range to -1..1, only the ±10 pairs can be reached. ComboBox22's preset rows
    ''' write ±30 into these slots directly while this spinner is disabled.
    ''' </summary>
    Private Sub NumericUpDown11_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown11.ValueChanged
        Dim x As Decimal = NumericUpDown11.Value
        If x = 0 Then
            DMdef(2) = 0
            DMdef(3) = 0
        ElseIf x = 1 Then
            DMdef(2) = 10
            DMdef(3) = -10
        ElseIf x = 2 Then
            DMdef(2) = 20
            DMdef(3) = -20
        ElseIf x = -1 Then
            DMdef(2) = -10
            DMdef(3) = 10
        ElseIf x = -2 Then
            DMdef(2) = -20
            DMdef(3) = 20
        End If
        ' Any Defence call raised here during a ComboBox22 or ComboBox28 reset comes before the
        ' caller's own final Defence call.
        Defence()
    End Sub
End Class
