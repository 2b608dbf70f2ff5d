' Two spin boxes each write mirrored offsets into a pair of DMdef entries and then call Defence.
' The button puts eleven combo boxes back on their first item, zeroes ten defence totals, shows
' them in text boxes and blanks one more text box.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub NumericUpDown12_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown12.ValueChanged
        ' Each level moves the pair 10 apart in opposite directions, so 2 gives DMdef(4)=20 and
        ' DMdef(5)=-20; a value outside -2..2 matches no case and leaves the pair unchanged.
        Select Case NumericUpDown12.Value
            Case 0
                DMdef(4) = 0
                DMdef(5) = 0
            Case 1
                DMdef(4) = 10
                DMdef(5) = -10
            Case 2
                DMdef(4) = 20
                DMdef(5) = -20
            Case -1
                DMdef(4) = -10
                DMdef(5) = 10
            Case -2
                DMdef(4) = -20
                DMdef(5) = 20
        End Select
        ' Defence runs even when no case matched.
        Defence()
    End Sub
    Private Sub NumericUpDown13_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown13.ValueChanged
        ' This is the same mirrored scheme, applied to DMdef(6) and DMdef(7).
        Select Case NumericUpDown13.Value
            Case 0
                DMdef(6) = 0
                DMdef(7) = 0
            Case 1
                DMdef(6) = 10
                DMdef(7) = -10
            Case 2
                DMdef(6) = 20
                DMdef(7) = -20
            Case -1
                DMdef(6) = -10
                DMdef(7) = 10
            Case -2
                DMdef(6) = -20
                DMdef(7) = 20
        End Select
        Defence()
    End Sub
    Private Sub Button42_Click(sender As System.Object, e As System.EventArgs) Handles Button42.Click
        ComboBox16.SelectedIndex = 0
        ComboBox17.SelectedIndex = 0
        ComboBox18.SelectedIndex = 0
        ComboBox19.SelectedIndex = 0
        ComboBox20.SelectedIndex = 0
        ComboBox21.SelectedIndex = 0
        ComboBox22.SelectedIndex = 0
        ComboBox23.SelectedIndex = 0
        ComboBox24.SelectedIndex = 0
        ComboBox25.SelectedIndex = 0
        ComboBox26.SelectedIndex = 0
        ' The totals are zeroed directly, so DMdef keeps the spin-box offsets and Defence is not
        ' called.
        Def = 0
        ZanDef = 0
        DaDef = 0
        ShaDef = 0
        MDef = 0
        FireDef = 0
        IceDef = 0
        ElecDef = 0
        EnerDef = 0
        SpecDef = 0
        ' Each numeric total is converted implicitly to text for display.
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
        TextBox63.Text = ""
    End Sub
End Class
