' Turns combo box selections into ten defence totals and a list of labels on the form. Each
' SelectedIndexChanged handler clears one ten-entry array (Def1 to Def6 here), fills it from a
' fixed table keyed by the selected index, then calls Defence. Every change therefore recomputes
' everything from all arrays instead of patching totals. Defence derives a physical and a magic
' base for the six slots Def6 to Def11, applies the percentage modifiers in DMdef and CustomDef to
' the first four, then adds half of each slot's per-type values to build the totals. Results land
' in the shared Integer fields and TextBox53 to TextBox62, and TextBox63 is rebuilt from the
' current selections.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Totals written only by Defence and copied straight to TextBox53 to TextBox62; they hold the
    ''' result of the last Defence call.
    ''' </summary>
    Dim Def, MDef, ZanDef, DaDef, ShaDef, FireDef, IceDef, ElecDef, EnerDef, SpecDef As Integer
    ''' <summary>
    ''' Each DefN(9) array has ten entries, 0 to 9. Index 0 is the physical base and 4 the magic
    ''' base. Indices 1 to 3 feed ZanDef, DaDef and ShaDef, and 5 to 9 feed FireDef, IceDef,
    ''' ElecDef, EnerDef and SpecDef. Defence reads 0 and 4 only for Def6 to Def11. CustomDef and
    ''' DMdef hold percentage points in pairs per slot: (0,1) for Def6, (2,3) for Def7, (4,5) for
    ''' Def8 and (6,7) for Def9. The even entry modifies the physical base and the odd one the magic
    ''' base.
    ''' </summary>
    Dim Def1(9), Def2(9), Def3(9), Def4(9), Def5(9), Def6(9), Def7(9), Def8(9), Def9(9), Def10(9), Def11(9), CustomDef(7), DMdef(7) As Integer

    ''' <summary>
    ''' ComboBox16 to ComboBox21 have handlers below that fill Def1 to Def6. Defence also reads
    ''' ComboBox22 to ComboBox30 directly to pick the rounding rule and the labels. ComboBox27 is
    ''' reset and switched on or off by the ComboBox21 handler.
    ''' </summary>
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox30 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox29 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' TextBox53 to TextBox62 show the ten totals and TextBox63 the label list; the end of Defence
    ''' sets which box gets which value.
    ''' </summary>
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox


    ''' <summary>
    ''' Recomputes every total from scratch: KihonHan and the slot arrays are locals that start at
    ''' zero, so nothing accumulates between calls. KihonHan holds, for each of the six slots Def6
    ''' to Def11, the physical base at an even index and the magic base at the next odd index.
    ''' </summary>
    Private Sub Defence()
        Dim i As Integer
        Dim KihonHan(11) As Integer
        ' One 0-or-1 rounding bonus per base slot, added only to the physical base.
        Dim YouDef(5) As Integer

        ' The physical base is half the modified value, rounded by one of two rules chosen here.
        ' With ComboBox27 at 0 and ComboBox21 not at 8 or 10, an odd value adds 1, so the half
        ' rounds up. Otherwise any value that is not a multiple of 10 adds 1. The test uses the
        ' value after the first percentage step, not the final one.
        If ComboBox27.SelectedIndex = 0 And ComboBox21.SelectedIndex <> 8 And ComboBox21.SelectedIndex <> 10 Then
            If Int(Def6(0) * (100 + DMdef(0) + CustomDef(0)) / 100) Mod 2 = 0 Then
                YouDef(0) = 0
            Else
                YouDef(0) = 1
            End If
        Else
            If Int(Def6(0) * (100 + DMdef(0) + CustomDef(0)) / 100) Mod 10 = 0 Then
                YouDef(0) = 0
            Else
                YouDef(0) = 1
            End If
        End If
        ' Two floored percentage steps, then a floored half; DMdef is applied in both steps and
        ' CustomDef only in the first. Worked example: ComboBox21 index 10 gives Def6(0)=14,
        ' CustomDef(0)=30 and DMdef(0)=20. 14*150/100=21, 21*120/100=25.2 floors to 25, and the
        ' half is 12. Since 21 Mod 10 is 1, the result is 13. With no modifiers, Def6(0)=9 and
        ' ComboBox27 at 0, it is 4+1=5.
        KihonHan(0) = Int(Int(Int(Def6(0) * (100 + DMdef(0) + CustomDef(0)) / 100) * (100 + DMdef(0)) / 100) / 2) + YouDef(0)
        ' The magic base takes the same two steps with no rounding bonus, so the half always
        ' floors. Same index 10: Def6(4)=14, CustomDef(1)=10, DMdef(1)=-20. 14*90/100=12.6 gives
        ' 12, 12*80/100=9.6 gives 9, and the half gives 4.
        KihonHan(1) = Int(Int(Int(Def6(4) * (100 + DMdef(1) + CustomDef(1)) / 100) * (100 + DMdef(1)) / 100) / 2)

        ' Same rule for the Def7 slot with modifier pair (2,3). The mod-2 rule needs ComboBox28 at
        ' 0 and ComboBox22 outside indices 8, 12, 13, 15 and 16.
        If ComboBox28.SelectedIndex = 0 And ComboBox22.SelectedIndex <> 8 And ComboBox22.SelectedIndex <> 12 And ComboBox22.SelectedIndex <> 13 And ComboBox22.SelectedIndex <> 15 And ComboBox22.SelectedIndex <> 16 Then
            If Int(Def7(0) * (100 + DMdef(2) + CustomDef(2)) / 100) Mod 2 = 0 Then
                YouDef(1) = 0
            Else
                YouDef(1) = 1
            End If
        Else
            If Int(Def7(0) * (100 + DMdef(2) + CustomDef(2)) / 100) Mod 10 = 0 Then
                YouDef(1) = 0
            Else
                YouDef(1) = 1
            End If
        End If
        KihonHan(2) = Int(Int(Int(Def7(0) * (100 + DMdef(2) + CustomDef(2)) / 100) * (100 + DMdef(2)) / 100) / 2) + YouDef(1)
        KihonHan(3) = Int(Int(Int(Def7(4) * (100 + DMdef(3) + CustomDef(3)) / 100) * (100 + DMdef(3)) / 100) / 2)

        ' Def8 slot, modifier pair (4,5); the mod-2 rule needs ComboBox29 at 0 and ComboBox23 not
        ' at 5 or 6.
        If ComboBox29.SelectedIndex = 0 And ComboBox23.SelectedIndex <> 5 And ComboBox23.SelectedIndex <> 6 Then
            If Int(Def8(0) * (100 + DMdef(4) + CustomDef(4)) / 100) Mod 2 = 0 Then
                YouDef(2) = 0
            Else
                YouDef(2) = 1
            End If
        Else
            If Int(Def8(0) * (100 + DMdef(4) + CustomDef(4)) / 100) Mod 10 = 0 Then
                YouDef(2) = 0
            Else
                YouDef(2) = 1
            End If
        End If
        KihonHan(4) = Int(Int(Int(Def8(0) * (100 + DMdef(4) + CustomDef(4)) / 100) * (100 + DMdef(4)) / 100) / 2) + YouDef(2)
        KihonHan(5) = Int(Int(Int(Def8(4) * (100 + DMdef(5) + CustomDef(5)) / 100) * (100 + DMdef(5)) / 100) / 2)

        ' Def9 slot, modifier pair (6,7); the mod-2 rule needs ComboBox30 at 0 and ComboBox24 not
        ' at 5 or 6.
        If ComboBox30.SelectedIndex = 0 And ComboBox24.SelectedIndex <> 5 And ComboBox24.SelectedIndex <> 6 Then
            If Int(Def9(0) * (100 + DMdef(6) + CustomDef(6)) / 100) Mod 2 = 0 Then
                YouDef(3) = 0
            Else
                YouDef(3) = 1
            End If
        Else
            If Int(Def9(0) * (100 + DMdef(6) + CustomDef(6)) / 100) Mod 10 = 0 Then
                YouDef(3) = 0
            Else
                YouDef(3) = 1
            End If
        End If
        KihonHan(6) = Int(Int(Int(Def9(0) * (100 + DMdef(6) + CustomDef(6)) / 100) * (100 + DMdef(6)) / 100) / 2) + YouDef(3)
        KihonHan(7) = Int(Int(Int(Def9(4) * (100 + DMdef(7) + CustomDef(7)) / 100) * (100 + DMdef(7)) / 100) / 2)

        ' Def10 and Def11 take no percentage modifiers, and their physical half always rounds up
        ' when odd: 7 gives 3+1=4. Their magic half floors.
        If Def10(0) Mod 2 = 0 Then
            YouDef(4) = 0
        Else
            YouDef(4) = 1
        End If
        KihonHan(8) = Int(Def10(0) / 2) + YouDef(4)
        KihonHan(9) = Int(Def10(4) / 2)

        If Def11(0) Mod 2 = 0 Then
            YouDef(5) = 0
        Else
            YouDef(5) = 1
        End If
        KihonHan(10) = Int(Def11(0) / 2) + YouDef(5)
        KihonHan(11) = Int(Def11(4) / 2)

        ' Def and MDef are the sums of the six physical (even) and six magic (odd) bases.
        Def = KihonHan(0) + KihonHan(2) + KihonHan(4) + KihonHan(6) + KihonHan(8) + KihonHan(10)
        MDef = KihonHan(1) + KihonHan(3) + KihonHan(5) + KihonHan(7) + KihonHan(9) + KihonHan(11)

        ' Each per-type total is built the same way. Entries 0 to 10 take half of one slot's value
        ' for that type, the six base slots also add their physical base, and the loop sums them
        ' into entry 11. Assigning the Double quotient to an Integer rounds to nearest, ties to
        ' even, so 5 would give 2 and 15 would give 8. Every value the handlers here store is
        ' even, so those halve exactly.
        Dim slot_lev(11) As Integer
        slot_lev(0) = Def1(1) / 2
        slot_lev(1) = Def2(1) / 2
        slot_lev(2) = Def3(1) / 2
        slot_lev(3) = Def4(1) / 2
        slot_lev(4) = Def5(1) / 2
        slot_lev(5) = KihonHan(0) + Def6(1) / 2
        slot_lev(6) = KihonHan(2) + Def7(1) / 2
        slot_lev(7) = KihonHan(4) + Def8(1) / 2
        slot_lev(8) = KihonHan(6) + Def9(1) / 2
        slot_lev(9) = KihonHan(8) + Def10(1) / 2
        slot_lev(10) = KihonHan(10) + Def11(1) / 2
        ' Entry 11 starts at 0 because Dim zero-fills the array, so the loop yields the plain sum
        ' of entries 0 to 10.
        For i = 0 To 10
            slot_lev(11) += slot_lev(i)
        Next
        ZanDef = slot_lev(11)

        ' Type index 2, again adding the physical bases.
        Dim slot_gra(11) As Integer
        slot_gra(0) = Def1(2) / 2
        slot_gra(1) = Def2(2) / 2
        slot_gra(2) = Def3(2) / 2
        slot_gra(3) = Def4(2) / 2
        slot_gra(4) = Def5(2) / 2
        slot_gra(5) = KihonHan(0) + Def6(2) / 2
        slot_gra(6) = KihonHan(2) + Def7(2) / 2
        slot_gra(7) = KihonHan(4) + Def8(2) / 2
        slot_gra(8) = KihonHan(6) + Def9(2) / 2
        slot_gra(9) = KihonHan(8) + Def10(2) / 2
        slot_gra(10) = KihonHan(10) + Def11(2) / 2
        For i = 0 To 10
            slot_gra(11) += slot_gra(i)
        Next
        DaDef = slot_gra(11)

        ' Type index 3, physical bases added.
        Dim slot_sha(11) As Integer
        slot_sha(0) = Def1(3) / 2
        slot_sha(1) = Def2(3) / 2
        slot_sha(2) = Def3(3) / 2
        slot_sha(3) = Def4(3) / 2
        slot_sha(4) = Def5(3) / 2
        slot_sha(5) = KihonHan(0) + Def6(3) / 2
        slot_sha(6) = KihonHan(2) + Def7(3) / 2
        slot_sha(7) = KihonHan(4) + Def8(3) / 2
        slot_sha(8) = KihonHan(6) + Def9(3) / 2
        slot_sha(9) = KihonHan(8) + Def10(3) / 2
        slot_sha(10) = KihonHan(10) + Def11(3) / 2
        For i = 0 To 10
            slot_sha(11) += slot_sha(i)
        Next
        ShaDef = slot_sha(11)

        ' From type index 5 on, the magic bases (odd KihonHan entries) are added instead of the
        ' physical ones. A change in a slot's magic base therefore moves all five of these totals
        ' by the same amount.
        Dim slot_fir(11) As Integer
        slot_fir(0) = Def1(5) / 2
        slot_fir(1) = Def2(5) / 2
        slot_fir(2) = Def3(5) / 2
        slot_fir(3) = Def4(5) / 2
        slot_fir(4) = Def5(5) / 2
        ' Worked example: ComboBox21 index 11 gives Def6(4)=13 and Def6(5)=-12, so this entry is
        ' Int(13/2)=6 plus -6, which is 0.
        slot_fir(5) = KihonHan(1) + Def6(5) / 2
        slot_fir(6) = KihonHan(3) + Def7(5) / 2
        slot_fir(7) = KihonHan(5) + Def8(5) / 2
        slot_fir(8) = KihonHan(7) + Def9(5) / 2
        slot_fir(9) = KihonHan(9) + Def10(5) / 2
        slot_fir(10) = KihonHan(11) + Def11(5) / 2
        For i = 0 To 10
            slot_fir(11) += slot_fir(i)
        Next
        FireDef = slot_fir(11)

        ' Type index 6, magic bases added.
        Dim slot_ice(11) As Integer
        slot_ice(0) = Def1(6) / 2
        slot_ice(1) = Def2(6) / 2
        slot_ice(2) = Def3(6) / 2
        slot_ice(3) = Def4(6) / 2
        slot_ice(4) = Def5(6) / 2
        slot_ice(5) = KihonHan(1) + Def6(6) / 2
        slot_ice(6) = KihonHan(3) + Def7(6) / 2
        slot_ice(7) = KihonHan(5) + Def8(6) / 2
        slot_ice(8) = KihonHan(7) + Def9(6) / 2
        slot_ice(9) = KihonHan(9) + Def10(6) / 2
        slot_ice(10) = KihonHan(11) + Def11(6) / 2
        For i = 0 To 10
            slot_ice(11) += slot_ice(i)
        Next
        IceDef = slot_ice(11)

        ' Type index 7, magic bases added.
        Dim slot_ele(11) As Integer
        slot_ele(0) = Def1(7) / 2
        slot_ele(1) = Def2(7) / 2
        slot_ele(2) = Def3(7) / 2
        slot_ele(3) = Def4(7) / 2
        slot_ele(4) = Def5(7) / 2
        slot_ele(5) = KihonHan(1) + Def6(7) / 2
        slot_ele(6) = KihonHan(3) + Def7(7) / 2
        slot_ele(7) = KihonHan(5) + Def8(7) / 2
        slot_ele(8) = KihonHan(7) + Def9(7) / 2
        slot_ele(9) = KihonHan(9) + Def10(7) / 2
        slot_ele(10) = KihonHan(11) + Def11(7) / 2
        For i = 0 To 10
            slot_ele(11) += slot_ele(i)
        Next
        ElecDef = slot_ele(11)

        ' Type index 8, magic bases added.
        Dim slot_ene(11) As Integer
        slot_ene(0) = Def1(8) / 2
        slot_ene(1) = Def2(8) / 2
        slot_ene(2) = Def3(8) / 2
        slot_ene(3) = Def4(8) / 2
        slot_ene(4) = Def5(8) / 2
        slot_ene(5) = KihonHan(1) + Def6(8) / 2
        slot_ene(6) = KihonHan(3) + Def7(8) / 2
        slot_ene(7) = KihonHan(5) + Def8(8) / 2
        slot_ene(8) = KihonHan(7) + Def9(8) / 2
        slot_ene(9) = KihonHan(9) + Def10(8) / 2
        slot_ene(10) = KihonHan(11) + Def11(8) / 2
        For i = 0 To 10
            slot_ene(11) += slot_ene(i)
        Next
        EnerDef = slot_ene(11)

        ' Type index 9, magic bases added. The ComboBox16 to ComboBox19 tables put negative values
        ' only here.
        Dim slot_spe(11) As Integer
        slot_spe(0) = Def1(9) / 2
        slot_spe(1) = Def2(9) / 2
        slot_spe(2) = Def3(9) / 2
        slot_spe(3) = Def4(9) / 2
        slot_spe(4) = Def5(9) / 2
        slot_spe(5) = KihonHan(1) + Def6(9) / 2
        slot_spe(6) = KihonHan(3) + Def7(9) / 2
        slot_spe(7) = KihonHan(5) + Def8(9) / 2
        slot_spe(8) = KihonHan(7) + Def9(9) / 2
        slot_spe(9) = KihonHan(9) + Def10(9) / 2
        slot_spe(10) = KihonHan(11) + Def11(9) / 2
        For i = 0 To 10
            slot_spe(11) += slot_spe(i)
        Next
        SpecDef = slot_spe(11)

        ' The Integer totals convert to text implicitly. Box order is Def, the three totals that
        ' use physical bases, MDef, then the five that use magic bases.
        TextBox53.Text = Def
        TextBox54.Text = ZanDef
        TextBox55.Text = DaDef
        TextBox56.Text = ShaDef
        TextBox57.Text = MDef
        TextBox58.Text = FireDef
        TextBox59.Text = IceDef
        TextBox60.Text = ElecDef
        TextBox61.Text = EnerDef
        TextBox62.Text = SpecDef
        ' Cleared first because the labels below are appended, so each call lists only what the
        ' current selections imply. Each label is tested independently, so several can appear, in
        ' the fixed order of these checks, and none appears twice.
        TextBox63.Text = ""
        ' Each condition is a fixed set of selected indices. ComboBox27 to ComboBox30 are usually
        ' checked at the same index, so choosing it in any of the four adds the label.
        If ComboBox22.SelectedIndex = 36 Or ComboBox23.SelectedIndex = 14 Or ComboBox26.SelectedIndex = 10 Or ComboBox27.SelectedIndex = 38 Or ComboBox28.SelectedIndex = 38 Or ComboBox29.SelectedIndex = 38 Or ComboBox30.SelectedIndex = 38 Then
            TextBox63.AppendText("水術" + vbCrLf)
        End If
        If ComboBox21.SelectedIndex = 17 Then
            TextBox63.AppendText("火術" + vbCrLf)
        End If
        If ComboBox21.SelectedIndex = 18 Or ComboBox24.SelectedIndex = 13 Then
            TextBox63.AppendText("土術" + vbCrLf)
        End If
        If ComboBox25.SelectedIndex = 9 Then
            TextBox63.AppendText("風術" + vbCrLf)
        End If
        If ComboBox26.SelectedIndex = 12 Or ComboBox27.SelectedIndex = 26 Or ComboBox28.SelectedIndex = 26 Or ComboBox29.SelectedIndex = 26 Or ComboBox30.SelectedIndex = 26 Then
            TextBox63.AppendText("光術" + vbCrLf)
        End If
        If ComboBox26.SelectedIndex = 11 Then
            TextBox63.AppendText("闇術" + vbCrLf)
        End If
        ' The only label that reads ComboBox16 to ComboBox19, all at index 11. This is the same
        ' index at which their handlers set entries 1 to 3 to 20.
        If ComboBox16.SelectedIndex = 11 Or ComboBox17.SelectedIndex = 11 Or ComboBox18.SelectedIndex = 11 Or ComboBox19.SelectedIndex = 11 Or ComboBox27.SelectedIndex = 27 Or ComboBox28.SelectedIndex = 27 Or ComboBox29.SelectedIndex = 27 Or ComboBox30.SelectedIndex = 27 Then
            TextBox63.AppendText("気術" + vbCrLf)
        End If
        If ComboBox23.SelectedIndex = 15 Then
            TextBox63.AppendText("邪術" + vbCrLf)
        End If
        If ComboBox25.SelectedIndex = 10 Then
            TextBox63.AppendText("魔術" + vbCrLf)
        End If
        If ComboBox21.SelectedIndex = 19 Then
            TextBox63.AppendText("幻術" + vbCrLf)
        End If
        If ComboBox20.SelectedIndex = 1 Or ComboBox26.SelectedIndex = 8 Then
            TextBox63.AppendText("凝視" + vbCrLf)
        End If
        ' ComboBox21 indices 4 to 10 form one contiguous range here.
        If ComboBox21.SelectedIndex = 4 Or ComboBox21.SelectedIndex = 5 Or ComboBox21.SelectedIndex = 6 Or ComboBox21.SelectedIndex = 7 Or ComboBox21.SelectedIndex = 8 Or ComboBox21.SelectedIndex = 9 Or ComboBox21.SelectedIndex = 10 Or ComboBox23.SelectedIndex = 34 Then
            TextBox63.AppendText("暗闇" + vbCrLf)
        End If
        If ComboBox21.SelectedIndex = 11 Then
            TextBox63.AppendText("眠り" + vbCrLf)
        End If
        If ComboBox21.SelectedIndex = 13 Or ComboBox22.SelectedIndex = 27 Or ComboBox26.SelectedIndex = 16 Or ComboBox27.SelectedIndex = 39 Or ComboBox28.SelectedIndex = 39 Or ComboBox29.SelectedIndex = 39 Or ComboBox30.SelectedIndex = 39 Then
            TextBox63.AppendText("毒" + vbCrLf)
        End If
        ' This check and the next use the identical condition, so their two labels always appear
        ' together.
        If ComboBox21.SelectedIndex = 15 Or ComboBox25.SelectedIndex = 7 Then
            TextBox63.AppendText("気絶" + vbCrLf)
        End If
        If ComboBox21.SelectedIndex = 15 Or ComboBox25.SelectedIndex = 7 Then
            TextBox63.AppendText("即死" + vbCrLf)
        End If
        If ComboBox21.SelectedIndex = 16 Or ComboBox23.SelectedIndex = 9 Or ComboBox23.SelectedIndex = 12 Then
            TextBox63.AppendText("呪い" + vbCrLf)
        End If
        If ComboBox21.SelectedIndex = 22 Or ComboBox22.SelectedIndex = 32 Or ComboBox22.SelectedIndex = 35 Then
            TextBox63.AppendText("マヒ" + vbCrLf)
        End If
        If ComboBox22.SelectedIndex = 24 Or ComboBox22.SelectedIndex = 31 Or ComboBox25.SelectedIndex = 4 Or ComboBox25.SelectedIndex = 16 Then
            TextBox63.AppendText("LP攻撃" + vbCrLf)
        End If
        If ComboBox22.SelectedIndex = 26 Or ComboBox26.SelectedIndex = 7 Then
            TextBox63.AppendText("精神" + vbCrLf)
        End If
        If ComboBox22.SelectedIndex = 29 Or ComboBox23.SelectedIndex = 21 Then
            TextBox63.AppendText("石化" + vbCrLf)
        End If
        If ComboBox23.SelectedIndex = 18 Or ComboBox27.SelectedIndex = 40 Or ComboBox28.SelectedIndex = 40 Or ComboBox29.SelectedIndex = 40 Or ComboBox30.SelectedIndex = 40 Then
            TextBox63.AppendText("音波" + vbCrLf)
        End If
        If ComboBox24.SelectedIndex = 14 Then
            TextBox63.AppendText("スタン" + vbCrLf)
        End If
        If ComboBox24.SelectedIndex = 16 Or ComboBox27.SelectedIndex = 36 Or ComboBox28.SelectedIndex = 36 Or ComboBox29.SelectedIndex = 36 Or ComboBox30.SelectedIndex = 36 Then
            TextBox63.AppendText("スネア" + vbCrLf)
        End If
        If ComboBox27.SelectedIndex = 25 Or ComboBox28.SelectedIndex = 25 Or ComboBox29.SelectedIndex = 25 Or ComboBox30.SelectedIndex = 25 Then
            TextBox63.AppendText("ショック" + vbCrLf)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds Def1 from ComboBox16 alone. Zeroing all ten entries first keeps bonuses from an
    ''' earlier selection from lingering, and index 0 or any unlisted index leaves all zeros. Values
    ''' are stored doubled because Defence halves them. Index 11 sets entries 1 to 3 to 20, adding
    ''' 10 each to ZanDef, DaDef and ShaDef. Index 6 sets entry 9 to -100, taking 50 off SpecDef.
    ''' </summary>
    Private Sub ComboBox16_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox16.SelectedIndexChanged
        Dim i As Integer
        For i = 0 To 9
            Def1(i) = 0
        Next
        Select Case ComboBox16.SelectedIndex
            Case 1, 3
                Def1(9) = 20
            Case 2
                For i = 5 To 7
                    Def1(i) = 10
                Next
            Case 4
                Def1(6) = 20
            Case 5
                Def1(5) = 20
            Case 6
                Def1(9) = -100
            Case 7
                Def1(9) = 30
            Case 8
                For i = 5 To 8
                    Def1(i) = 10
                Next
            Case 9
                Def1(7) = 50
            Case 10
                Def1(5) = 50
            Case 11
                For i = 1 To 3
                    Def1(i) = 20
                Next
        End Select

        ' Recomputes all totals; this handler touches only Def1, so the other slots keep their
        ' last values.
        Defence()
    End Sub

    ''' <summary>
    ''' Same table as the ComboBox16 handler, applied to Def2.
    ''' </summary>
    Private Sub ComboBox17_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox17.SelectedIndexChanged
        Dim i As Integer
        For i = 0 To 9
            Def2(i) = 0
        Next
        Select Case ComboBox17.SelectedIndex
            Case 1, 3
                Def2(9) = 20
            Case 2
                For i = 5 To 7
                    Def2(i) = 10
                Next
            Case 4
                Def2(6) = 20
            Case 5
                Def2(5) = 20
            Case 6
                Def2(9) = -100
            Case 7
                Def2(9) = 30
            Case 8
                For i = 5 To 8
                    Def2(i) = 10
                Next
            Case 9
                Def2(7) = 50
            Case 10
                Def2(5) = 50
            Case 11
                For i = 1 To 3
                    Def2(i) = 20
                Next
        End Select

        Defence()
    End Sub

    ''' <summary>
    ''' Same table, applied to Def3.
    ''' </summary>
    Private Sub ComboBox18_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox18.SelectedIndexChanged
        Dim i As Integer
        For i = 0 To 9
            Def3(i) = 0
        Next
        Select Case ComboBox18.SelectedIndex
            Case 1, 3
                Def3(9) = 20
            Case 2
                For i = 5 To 7
                    Def3(i) = 10
                Next
            Case 4
                Def3(6) = 20
            Case 5
                Def3(5) = 20
            Case 6
                Def3(9) = -100
            Case 7
                Def3(9) = 30
            Case 8
                For i = 5 To 8
                    Def3(i) = 10
                Next
            Case 9
                Def3(7) = 50
            Case 10
                Def3(5) = 50
            Case 11
                For i = 1 To 3
                    Def3(i) = 20
                Next
        End Select

        Defence()
    End Sub

    ''' <summary>
    ''' Same table, applied to Def4.
    ''' </summary>
    Private Sub ComboBox19_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox19.SelectedIndexChanged
        Dim i As Integer
        For i = 0 To 9
            Def4(i) = 0
        Next
        Select Case ComboBox19.SelectedIndex
            Case 1, 3
                Def4(9) = 20
            Case 2
                For i = 5 To 7
                    Def4(i) = 10
                Next
            Case 4
                Def4(6) = 20
            Case 5
                Def4(5) = 20
            Case 6
                Def4(9) = -100
            Case 7
                Def4(9) = 30
            Case 8
                For i = 5 To 8
                    Def4(i) = 10
                Next
            Case 9
                Def4(7) = 50
            Case 10
                Def4(5) = 50
            Case 11
                For i = 1 To 3
                    Def4(i) = 20
                Next
        End Select

        Defence()
    End Sub

    ''' <summary>
    ''' Only index 2 sets anything: 10 in entries 5 to 7, adding 5 each to FireDef, IceDef and
    ''' ElecDef. Every other index leaves Def5 at zero, though ComboBox20 index 1 still adds a label
    ''' in Defence.
    ''' </summary>
    Private Sub ComboBox20_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox20.SelectedIndexChanged
        Dim i As Integer
        For i = 0 To 9
            Def5(i) = 0
        Next
        Select Case ComboBox20.SelectedIndex
            Case 2
                For i = 5 To 7
                    Def5(i) = 10
                Next
        End Select


        Defence()
    End Sub

    ''' <summary>
    ''' Sets the Def6 slot. Unlike Def1 to Def5, this slot has a base value in entry 0 and the
    ''' modifier pairs CustomDef(0)/DMdef(0) and CustomDef(1)/DMdef(1).
    ''' </summary>
    Private Sub ComboBox21_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox21.SelectedIndexChanged
        Dim i As Integer
        For i = 0 To 9
            Def6(i) = 0
        Next
        ' ComboBox27 is forced back to 0 and disabled on every change, then re-enabled only for
        ' indices 5, 6, 7, 9 and 13. A ComboBox27 choice thus never survives a new ComboBox21
        ' selection, and with it at 0 Defence uses the mod-2 rounding unless ComboBox21 is 8 or
        ' 10.
        ComboBox27.SelectedIndex = 0
        ComboBox27.Enabled = False
        ' Modifiers are cleared before the Select, so only indices 8 and 10 carry any.
        CustomDef(0) = 0
        CustomDef(1) = 0
        DMdef(0) = 0
        DMdef(1) = 0
        Select Case ComboBox21.SelectedIndex
            Case 1, 17, 18, 19, 20
                Def6(0) = 1
            Case 2, 3, 16
                Def6(0) = 2
            Case 4
                Def6(0) = 4
            Case 5
                Def6(0) = 3
                ComboBox27.Enabled = True
            Case 6
                Def6(0) = 5
                ComboBox27.Enabled = True
            Case 7
                Def6(0) = 9
                ComboBox27.Enabled = True
            Case 8
                Def6(0) = 9
                CustomDef(0) = 10
                CustomDef(1) = 20
                ' Index 8 shifts defence from physical to magic. With Def6(0)=9, the physical base
                ' is 9*80/100 giving 7, 7*70/100 giving 4, half 2, plus 1, so 3. The magic base is
                ' 9*150/100 giving 13, 13*130/100 giving 16, half 8. With no modifiers and
                ' ComboBox27 at 0 these would be 5 and 4.
                DMdef(0) = -30
                DMdef(1) = 30
            Case 9
                Def6(0) = 14
                ComboBox27.Enabled = True
            Case 10
                Def6(0) = 14
                CustomDef(0) = 30
                CustomDef(1) = 10
                DMdef(0) = 20
                DMdef(1) = -20
            Case 11
                Def6(0) = 13
                ' Index 11 also sets entries 5 to 9 to -12, so each magic-based total gets -6 from
                ' this slot against a magic base of Int(13/2)=6, netting 0.
                For i = 5 To 9
                    Def6(i) = -12
                Next
            Case 12
                Def6(0) = 5
            Case 13
                Def6(0) = 7
                ComboBox27.Enabled = True
            Case 14
                Def6(0) = 3
                ' Index 14 puts 100 in entry 5, so FireDef gets 50 from it on top of the magic
                ' base Int(3/2)=1.
                Def6(5) = 100
            Case 15
                Def6(0) = 3
            Case 21, 22
                Def6(0) = 8
        End Select
        ' Copied after the Select so the magic base starts equal to the physical base for this
        ' slot. Defence reads Def6(4) for KihonHan(1), and only the percentage modifiers make the
        ' two bases differ.
        Def6(4) = Def6(0)

        ' Recomputes with the new Def6 and modifiers; the other slot arrays keep their last
        ' values.
        Defence()
    End Sub
End Class
