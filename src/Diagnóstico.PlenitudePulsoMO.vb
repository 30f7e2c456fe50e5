' Turns the form's inputs into result labels for two sides, named with the suffixes D and E, and
' uses no state beyond the controls themselves. A button handler reads the combined pattern of
' five checkboxes and writes LbPlenD and LbPlenE. Radio-button handlers write LbPulsoD or
' LbPulsoE, and two combo boxes look up a name and an element in identical fixed tables. Each
' handler blanks the LbSug labels of the side it touches, so changing any input leaves those
' suggestion labels empty until something fills them again.
Partial Public Class Diagnóstico

    ''' <summary>
    ''' Each branch tests all five boxes against an exact Checked or Unchecked state, so the listed
    ''' patterns can't overlap and their order doesn't matter. Boxes 1 and 2 decide D (YIN or YANG)
    ''' and boxes 4 and 5 decide E (YANG or YIN). Box 3 puts RIM on whichever side has no box of its
    ''' own. Without box 3, a side with no box shows "-".
    ''' </summary>
    Private Sub ButPlenitude_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButPlenitude.Click
        ' All six suggestion labels are blanked before the new classification, so no text from
        ' earlier input remains beside the new result.
        LbSugD1.Text = ""
        LbSugD2.Text = ""
        LbSugD3.Text = ""
        LbSugE1.Text = ""
        LbSugE2.Text = ""
        LbSugE3.Text = ""

        If CheckBox1.CheckState = CheckState.Checked And CheckBox2.CheckState = CheckState.Unchecked And CheckBox3.CheckState = CheckState.Unchecked And CheckBox4.CheckState = CheckState.Unchecked And CheckBox5.CheckState = CheckState.Unchecked Then
            LbPlenD.Text = "YIN"
            LbPlenE.Text = "-"

        ElseIf CheckBox1.CheckState = CheckState.Unchecked And CheckBox2.CheckState = CheckState.Checked And CheckBox3.CheckState = CheckState.Unchecked And CheckBox4.CheckState = CheckState.Unchecked And CheckBox5.CheckState = CheckState.Unchecked Then
            LbPlenD.Text = "YANG"
            LbPlenE.Text = "-"

        ElseIf CheckBox1.CheckState = CheckState.Unchecked And CheckBox2.CheckState = CheckState.Unchecked And CheckBox3.CheckState = CheckState.Unchecked And CheckBox4.CheckState = CheckState.Checked And CheckBox5.CheckState = CheckState.Unchecked Then
            LbPlenD.Text = "-"
            LbPlenE.Text = "YANG"

        ElseIf CheckBox1.CheckState = CheckState.Unchecked And CheckBox2.CheckState = CheckState.Unchecked And CheckBox3.CheckState = CheckState.Unchecked And CheckBox4.CheckState = CheckState.Unchecked And CheckBox5.CheckState = CheckState.Checked Then
            LbPlenD.Text = "-"
            LbPlenE.Text = "YIN"

        ElseIf CheckBox1.CheckState = CheckState.Checked And CheckBox2.CheckState = CheckState.Unchecked And CheckBox3.CheckState = CheckState.Unchecked And CheckBox4.CheckState = CheckState.Checked And CheckBox5.CheckState = CheckState.Unchecked Then
            LbPlenD.Text = "YIN"
            LbPlenE.Text = "YANG"

        ElseIf CheckBox1.CheckState = CheckState.Checked And CheckBox2.CheckState = CheckState.Unchecked And CheckBox3.CheckState = CheckState.Unchecked And CheckBox4.CheckState = CheckState.Unchecked And CheckBox5.CheckState = CheckState.Checked Then
            LbPlenD.Text = "YIN"
            LbPlenE.Text = "YIN"

        ElseIf CheckBox1.CheckState = CheckState.Unchecked And CheckBox2.CheckState = CheckState.Checked And CheckBox3.CheckState = CheckState.Unchecked And CheckBox4.CheckState = CheckState.Checked And CheckBox5.CheckState = CheckState.Unchecked Then
            LbPlenD.Text = "YANG"
            LbPlenE.Text = "YANG"

        ElseIf CheckBox1.CheckState = CheckState.Unchecked And CheckBox2.CheckState = CheckState.Checked And CheckBox3.CheckState = CheckState.Unchecked And CheckBox4.CheckState = CheckState.Unchecked And CheckBox5.CheckState = CheckState.Checked Then
            LbPlenD.Text = "YANG"
            LbPlenE.Text = "YIN"

        ElseIf CheckBox1.CheckState = CheckState.Checked And CheckBox2.CheckState = CheckState.Unchecked And CheckBox3.CheckState = CheckState.Checked And CheckBox4.CheckState = CheckState.Unchecked And CheckBox5.CheckState = CheckState.Unchecked Then
            LbPlenD.Text = "YIN"
            LbPlenE.Text = "RIM"

        ElseIf CheckBox1.CheckState = CheckState.Unchecked And CheckBox2.CheckState = CheckState.Checked And CheckBox3.CheckState = CheckState.Checked And CheckBox4.CheckState = CheckState.Unchecked And CheckBox5.CheckState = CheckState.Unchecked Then
            LbPlenD.Text = "YANG"
            LbPlenE.Text = "RIM"

        ElseIf CheckBox1.CheckState = CheckState.Unchecked And CheckBox2.CheckState = CheckState.Unchecked And CheckBox3.CheckState = CheckState.Checked And CheckBox4.CheckState = CheckState.Checked And CheckBox5.CheckState = CheckState.Unchecked Then
            LbPlenD.Text = "RIM"
            LbPlenE.Text = "YANG"

        ElseIf CheckBox1.CheckState = CheckState.Unchecked And CheckBox2.CheckState = CheckState.Unchecked And CheckBox3.CheckState = CheckState.Checked And CheckBox4.CheckState = CheckState.Unchecked And CheckBox5.CheckState = CheckState.Checked Then
            LbPlenD.Text = "RIM"
            LbPlenE.Text = "YIN"

        ElseIf CheckBox1.CheckState = CheckState.Unchecked And CheckBox2.CheckState = CheckState.Unchecked And CheckBox3.CheckState = CheckState.Checked And CheckBox4.CheckState = CheckState.Unchecked And CheckBox5.CheckState = CheckState.Unchecked Then
            LbPlenD.Text = "RIM"
            LbPlenE.Text = "RIM"

        ElseIf CheckBox1.CheckState = CheckState.Checked And CheckBox2.CheckState = CheckState.Checked And CheckBox3.CheckState = CheckState.Checked And CheckBox4.CheckState = CheckState.Checked And CheckBox5.CheckState = CheckState.Checked Then
            LbPlenD.Text = "   RIM   "
            LbPlenE.Text = "   RIM   "

        ElseIf CheckBox1.CheckState = CheckState.Unchecked And CheckBox2.CheckState = CheckState.Unchecked And CheckBox3.CheckState = CheckState.Unchecked And CheckBox4.CheckState = CheckState.Unchecked And CheckBox5.CheckState = CheckState.Unchecked Then
            LbPlenD.Text = "   YIN   "
            LbPlenE.Text = "   YIN   "
        Else
            LbPlenD.Text = "?"
            LbPlenE.Text = "?"
        End If
    End Sub

    ''' <summary>
    ''' The handler doesn't read RadButPulCarD.Checked, so it runs and writes YANG both when the
    ''' button becomes checked and when it becomes unchecked. The final LbPulsoD text depends on
    ''' which handler in the group runs last.
    ''' </summary>
    Private Sub RadButPulCarD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButPulCarD.CheckedChanged
        LbPulsoD.Text = "YANG"
        LbSugD1.Text = ""
        LbSugD2.Text = ""
        LbSugD3.Text = ""
    End Sub

    ''' <summary>
    ''' This is the same pattern as the handler above, writing YIN and clearing only the three D
    ''' suggestion labels, so the E side is untouched.
    ''' </summary>
    Private Sub RadButPulRadD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButPulRadD.CheckedChanged
        LbPulsoD.Text = "YIN"
        LbSugD1.Text = ""
        LbSugD2.Text = ""
        LbSugD3.Text = ""
    End Sub

    ''' <summary>
    ''' This handler blanks LbPulsoD rather than writing a value, so this choice shows no pulse text
    ''' at all.
    ''' </summary>
    Private Sub RadButPulIgualD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButPulIgualD.CheckedChanged
        LbPulsoD.Text = ""
        LbSugD1.Text = ""
        LbSugD2.Text = ""
        LbSugD3.Text = ""
    End Sub

    ''' <summary>
    ''' The E-side counterpart writes LbPulsoE and clears only LbSugE1 to LbSugE3. As with the D
    ''' handlers, it ignores Checked and also runs on uncheck.
    ''' </summary>
    Private Sub RadButPulCarE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButPulCarE.CheckedChanged
        LbPulsoE.Text = "YANG"
        LbSugE1.Text = ""
        LbSugE2.Text = ""
        LbSugE3.Text = ""
    End Sub

    Private Sub RadButPulRadE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButPulRadE.CheckedChanged
        LbPulsoE.Text = "YIN"
        LbSugE1.Text = ""
        LbSugE2.Text = ""
        LbSugE3.Text = ""
    End Sub

    Private Sub RadButPulIgualE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButPulIgualE.CheckedChanged
        LbPulsoE.Text = ""
        LbSugE1.Text = ""
        LbSugE2.Text = ""
        LbSugE3.Text = ""
    End Sub

    ''' <summary>
    ''' The D suggestion labels are cleared before the lookup. The Select Case maps the index to an
    ''' organ name in LbMOD1 and an element in LbMOD2; for example, index 7 gives "Pulmão" and
    ''' "METAL". Index 0 blanks both labels.
    ''' </summary>
    Private Sub ComboBoxMOD_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxMOD.SelectedIndexChanged
        LbSugD1.Text = ""
        LbSugD2.Text = ""
        LbSugD3.Text = ""

        ' An index with no case, such as -1 when nothing is selected or anything above 12, leaves
        ' LbMOD1 and LbMOD2 showing their previous text. The suggestion labels are still cleared.
        Select Case ComboBoxMOD.SelectedIndex
            Case 0
                LbMOD1.Text = ""
                LbMOD2.Text = ""
            Case 1
                LbMOD1.Text = "Bexiga"
                LbMOD2.Text = "ÁGUA"
            Case 2
                LbMOD1.Text = "Int. Delgado"
                LbMOD2.Text = "FOGO"
            Case 3
                LbMOD1.Text = "Triplo Aquecedor"
                LbMOD2.Text = "FOGO"
            Case 4
                LbMOD1.Text = "Estômago"
                LbMOD2.Text = "TERRA"
            Case 5
                LbMOD1.Text = "Coração"
                LbMOD2.Text = "FOGO"
            Case 6
                LbMOD1.Text = "Pericárdio"
                LbMOD2.Text = "FOGO"
            Case 7
                LbMOD1.Text = "Pulmão"
                LbMOD2.Text = "METAL"
            Case 8
                LbMOD1.Text = "Int. Grosso"
                LbMOD2.Text = "METAL"
            Case 9
                LbMOD1.Text = "Baço"
                LbMOD2.Text = "TERRA"
            Case 10
                LbMOD1.Text = "Rim"
                LbMOD2.Text = "ÁGUA"
            Case 11
                LbMOD1.Text = "Vesícula Biliar"
                LbMOD2.Text = "MADEIRA"
            Case 12
                LbMOD1.Text = "Fígado"
                LbMOD2.Text = "MADEIRA"
        End Select
    End Sub

    ''' <summary>
    ''' This is the same index table as ComboBoxMOD, writing LbMOE1 and LbMOE2 and clearing only the
    ''' E suggestion labels. Any change to an entry has to be made in both tables, or the two sides
    ''' will show different names for the same index.
    ''' </summary>
    Private Sub ComboBoxMOE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxMOE.SelectedIndexChanged
        LbSugE1.Text = ""
        LbSugE2.Text = ""
        LbSugE3.Text = ""
        ' Unmatched indexes, including -1, leave LbMOE1 and LbMOE2 unchanged, just as on the D
        ' side.
        Select Case ComboBoxMOE.SelectedIndex
            Case 0
                LbMOE1.Text = ""
                LbMOE2.Text = ""
            Case 1
                LbMOE1.Text = "Bexiga"
                LbMOE2.Text = "ÁGUA"
            Case 2
                LbMOE1.Text = "Int. Delgado"
                LbMOE2.Text = "FOGO"
            Case 3
                LbMOE1.Text = "Triplo Aquecedor"
                LbMOE2.Text = "FOGO"
            Case 4
                LbMOE1.Text = "Estômago"
                LbMOE2.Text = "TERRA"
            Case 5
                LbMOE1.Text = "Coração"
                LbMOE2.Text = "FOGO"
            Case 6
                LbMOE1.Text = "Pericárdio"
                LbMOE2.Text = "FOGO"
            Case 7
                LbMOE1.Text = "Pulmão"
                LbMOE2.Text = "METAL"
            Case 8
                LbMOE1.Text = "Int. Grosso"
                LbMOE2.Text = "METAL"
            Case 9
                LbMOE1.Text = "Baço"
                LbMOE2.Text = "TERRA"
            Case 10
                LbMOE1.Text = "Rim"
                LbMOE2.Text = "ÁGUA"
            Case 11
                LbMOE1.Text = "Vesícula Biliar"
                LbMOE2.Text = "MADEIRA"
            Case 12
                LbMOE1.Text = "Fígado"
                LbMOE2.Text = "MADEIRA"
        End Select
    End Sub
End Class
