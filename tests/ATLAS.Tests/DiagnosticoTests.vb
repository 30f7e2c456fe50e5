Imports ATLAS.My

''' <summary>
''' xUnit builds a new instance of this class for each test and disposes it afterwards, so every
''' test works on its own freshly shown Diagnóstico.
''' </summary>
Public Class DiagnosticoTests
    Implements IDisposable

    Private ReadOnly D As Diagnóstico

    Public Sub New()
        ' Disposing the default instance before reading it again makes MyProject.Forms create a
        ' new form, so labels, boxes and combos start from their designer values.
        MyProject.Forms.Diagnóstico.Dispose()
        D = MyProject.Forms.Diagnóstico
        D.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        D.Dispose()
    End Sub

    ''' <summary>Checks the numbered boxes (1 to 5, as BP15, E25, VC5, E25, BP15) and clicks Plenitude.</summary>
    Private Sub Plenitude(checkedBoxes As String)
        ' Box i is checked when the string contains the digit i. For example, "25" checks
        ' CheckBox2 and CheckBox5 and clears the other three, and "" clears all five.
        Dim boxes = {D.CheckBox1, D.CheckBox2, D.CheckBox3, D.CheckBox4, D.CheckBox5}
        For i = 0 To 4
            boxes(i).Checked = checkedBoxes.Contains(CStr(i + 1))
        Next
        D.ButPlenitude.PerformClick()
    End Sub

    Private Function SugD() As String()
        Return {D.LbSugD1.Text, D.LbSugD2.Text, D.LbSugD3.Text}
    End Function

    Private Function SugE() As String()
        Return {D.LbSugE1.Text, D.LbSugE2.Text, D.LbSugE3.Text}
    End Function

    ''' <summary>
    ''' Filling every suggestion line with "old" lets a test tell a line the handler cleared or
    ''' rewrote from one it left alone.
    ''' </summary>
    Private Sub SetSuggestions(text As String)
        For Each l In {D.LbSugD1, D.LbSugD2, D.LbSugD3, D.LbSugE1, D.LbSugE2, D.LbSugE3}
            l.Text = text
        Next
    End Sub

    <Theory>
    <InlineData("1", "YIN", "-")>
    <InlineData("25", "YANG", "YIN")>
    <InlineData("3", "RIM", "RIM")>
    <InlineData("12345", "   RIM   ", "   RIM   ")>
    <InlineData("", "   YIN   ", "   YIN   ")>
    <InlineData("12", "?", "?")>
    Public Sub Plenitude_GivesEachSidesFullnessAndClearsAllSuggestions(boxes As String, fullnessD As String, fullnessE As String)
        SetSuggestions("old")
        Plenitude(boxes)
        Assert.Equal(fullnessD, D.LbPlenD.Text)
        Assert.Equal(fullnessE, D.LbPlenE.Text)
        Assert.Equal({"", "", "", "", "", ""}, SugD().Concat(SugE()))
    End Sub

    <Fact>
    Public Sub Pulso_GivesEachSidesPulseAndClearsOnlyThatSidesSuggestions()
        SetSuggestions("old")
        ' Setting Checked raises the radio button's change handler, so no click is needed. Each
        ' side's change must clear only that side's suggestions.
        D.RadButPulCarD.Checked = True
        Assert.Equal("YANG", D.LbPulsoD.Text)
        Assert.Equal({"", "", ""}, SugD())
        Assert.Equal({"old", "old", "old"}, SugE())
        D.RadButPulRadD.Checked = True
        Assert.Equal("YIN", D.LbPulsoD.Text)
        D.RadButPulIgualD.Checked = True
        Assert.Equal("", D.LbPulsoD.Text)

        SetSuggestions("old")
        D.RadButPulRadE.Checked = True
        Assert.Equal("YIN", D.LbPulsoE.Text)
        Assert.Equal({"", "", ""}, SugE())
        Assert.Equal({"old", "old", "old"}, SugD())
        D.RadButPulCarE.Checked = True
        Assert.Equal("YANG", D.LbPulsoE.Text)
        D.RadButPulIgualE.Checked = True
        Assert.Equal("", D.LbPulsoE.Text)
    End Sub

    <Fact>
    Public Sub MO_GivesEachSidesOrganAndElementAndClearsOnlyThatSidesSuggestions()
        SetSuggestions("old")
        ' The index is the combo's item position, so these tests depend on the order of the items
        ' in both combo boxes.
        D.ComboBoxMOD.SelectedIndex = 12
        Assert.Equal({"Fígado", "MADEIRA"}, {D.LbMOD1.Text, D.LbMOD2.Text})
        Assert.Equal({"", "", ""}, SugD())
        Assert.Equal({"old", "old", "old"}, SugE())
        D.ComboBoxMOD.SelectedIndex = 0
        Assert.Equal({"", ""}, {D.LbMOD1.Text, D.LbMOD2.Text})

        SetSuggestions("old")
        D.ComboBoxMOE.SelectedIndex = 7
        Assert.Equal({"Pulmão", "METAL"}, {D.LbMOE1.Text, D.LbMOE2.Text})
        Assert.Equal({"", "", ""}, SugE())
        Assert.Equal({"old", "old", "old"}, SugD())
    End Sub

    <Fact>
    Public Sub SugestaoD_GivesThreeLinesFromTheRightSide()
        Plenitude("2")
        D.RadButPulRadD.Checked = True
        D.ComboBoxMOD.SelectedIndex = 7
        D.ButSugestão.PerformClick()
        Assert.Equal({"Sedar IG", "Tonificar Pulmão", "Ton (F4) e Sed (K9)"}, SugD())
        ' The left side stays empty because Plenitude already cleared it and only the right-side
        ' button is clicked.
        Assert.Equal({"", "", ""}, SugE())
    End Sub

    <Fact>
    Public Sub SugestaoE_GivesThreeLinesFromTheLeftSide()
        ' Boxes 1 and 3, a YANG left pulse and left organ index 2 must land in the RIM, YANG-pulse
        ' branch at Int. Delgado, the one entry there whose general line sedates only TA.
        Plenitude("13")
        D.RadButPulCarE.Checked = True
        D.ComboBoxMOE.SelectedIndex = 2
        D.ButSugestãoE.PerformClick()
        Assert.Equal({"Sed TA / Ton Cor e PC", "Sedar Int. Delgado", "Ton (I38/M31) e Sed (H2/L4)"}, SugE())
        Assert.Equal({"", "", ""}, SugD())
    End Sub

    ''' <summary>
    ''' The suggestion branches on both sides, each after an earlier click left "old" in every
    ''' line: fullness alone (plain and padded), fullness with a pulse and no organ, the padded
    ''' fullness with pulse and organ, each fullness with an organ and no pulse, and a "?" fullness
    ''' with a pulse, which clears every line.
    ''' </summary>
    <Theory>
    <InlineData("24", "", 0, "Sedar IG e Ton Pul", "", "")>
    <InlineData("", "", 0, "Sedar Baço e Ton Rim", "", "")>
    <InlineData("12345", "", 0, "Sed ID e TA / Ton Cor e PC", "", "")>
    <InlineData("15", "YANG", 0, "Sedar Baço e Ton Rim", "", "Ton (L4) e Sed (M31)")>
    <InlineData("", "YIN", 10, "Sedar Baço", "Tonificar Rim", "Ton (C8) e Sed (J2)")>
    <InlineData("24", "", 12, "Sedar IG / Ton Pul", "Sedar Fígado", "")>
    <InlineData("15", "", 12, "Sedar Baço / Ton Rim", "Tonificar Fígado", "")>
    <InlineData("3", "", 12, "Sed ID e TA / Ton Cor e PC", "Sedar Fígado", "")>
    <InlineData("12", "YANG", 0, "", "", "")>
    Public Sub Sugestao_FollowsFullnessPulseAndOrgan(boxes As String, pulse As String, organ As Integer, line1 As String, line2 As String, line3 As String)
        Plenitude(boxes)
        ' In a single-line If, every statement after Then joined by ":" belongs to the If, so both
        ' sides' buttons are set only for that pulse. An empty pulse sets neither radio button,
        ' and organ 0 leaves both combo boxes untouched.
        If pulse = "YANG" Then D.RadButPulCarD.Checked = True : D.RadButPulCarE.Checked = True
        If pulse = "YIN" Then D.RadButPulRadD.Checked = True : D.RadButPulRadE.Checked = True
        If organ > 0 Then D.ComboBoxMOD.SelectedIndex = organ : D.ComboBoxMOE.SelectedIndex = organ
        ' The lines are set to "old" after the inputs because each input clears its side's
        ' suggestions. A line still reading "old" would show that the click left it untouched, as
        ' in the "?" row where the final Else must blank all three.
        SetSuggestions("old")
        D.ButSugestão.PerformClick()
        D.ButSugestãoE.PerformClick()
        ' Both sides must give identical lines for identical inputs, so the right-side and
        ' left-side handlers are checked against one another.
        Assert.Equal({line1, line2, line3}, SugD())
        Assert.Equal({line1, line2, line3}, SugE())
    End Sub
End Class
