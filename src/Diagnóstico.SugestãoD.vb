' Turns three diagnosis labels on the form into up to three suggestion texts when the suggestion
' button is clicked. It reads the fullness (LbPlenD), pulse (LbPulsoD) and organ (LbMOD1) label
' texts and writes LbSugD1, LbSugD2 and LbSugD3, keeping no state of its own. One If/ElseIf chain
' picks a branch from fullness and pulse, with the cases that have no organ tried first. A nested
' chain on the organ, or on the pulse when there is no organ, then picks the texts. The input
' labels must already hold their values when the button is clicked, and repeated clicks give the
' same output for the same inputs.
Partial Public Class Diagnóstico


    ''' <summary>
    ''' LbSugD3 depends only on fullness and pulse, LbSugD2 only on fullness, pulse and organ, and
    ''' LbSugD1 is a base text for the fullness that a few organs shorten. In the combined tests And
    ''' binds tighter than Or, so "A And B Or C And D" reads as (A And B) Or (C And D). And and Or
    ''' evaluate both sides, but every operand is a plain text comparison, so nothing runs twice or
    ''' out of order.
    ''' </summary>
    Private Sub ButSugestão_Click(sender As System.Object, e As System.EventArgs) Handles ButSugestão.Click
        ' Checked first so that an empty pulse with no organ shows only the fullness rule. Every
        ' later branch reached with no organ has a non-empty pulse. A padded fullness value takes
        ' the same case as its plain form.
        If LbPulsoD.Text = "" And LbMOD1.Text = "" Then
            ' This inner chain has no Else, so a fullness other than the five accepted texts
            ' leaves all three labels as they were. Compare the outer Else, which clears them.
            ' Example: pulse "", organ "", fullness "   RIM   " gives LbSugD1 "Sed ID e TA / Ton
            ' Cor e PC" and empties the other two.
            If LbPlenD.Text = "YANG" Then
                LbSugD1.Text = "Sedar IG e Ton Pul"
                LbSugD2.Text = ""
                LbSugD3.Text = ""
            ElseIf LbPlenD.Text = "YIN" Or LbPlenD.Text = "   YIN   " Then
                LbSugD1.Text = "Sedar Baço e Ton Rim"
                LbSugD2.Text = ""
                LbSugD3.Text = ""
            ElseIf LbPlenD.Text = "RIM" Or LbPlenD.Text = "   RIM   " Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = ""
                LbSugD3.Text = ""
            End If

        ElseIf LbPlenD.Text = "YANG" And LbMOD1.Text = "" Then
            ' The pulse here is never empty, because the first branch already took empty pulse
            ' with no organ. LbSugD1 repeats the no-organ text, LbSugD2 is cleared, and the pulse
            ' alone picks the point pair in LbSugD3. A pulse other than YANG or YIN leaves every
            ' label unchanged.
            If LbPulsoD.Text = "YANG" Then
                LbSugD1.Text = "Sedar IG e Ton Pul"
                LbSugD2.Text = ""
                LbSugD3.Text = "Ton (H2) e Sed (I38)"
            ElseIf LbPulsoD.Text = "YIN" Then
                LbSugD1.Text = "Sedar IG e Ton Pul"
                LbSugD2.Text = ""
                LbSugD3.Text = "Ton (F4) e Sed (K9)"
            End If
        ElseIf LbPlenD.Text = "YIN" And LbMOD1.Text = "" Or LbPlenD.Text = "   YIN   " And LbMOD1.Text = "" Then
            ' Accepts both the plain and the padded YIN, each paired with an empty organ. The
            ' pulse picks LbSugD3 the same way as in the YANG case, with different point pairs.
            If LbPulsoD.Text = "YANG" Then
                LbSugD1.Text = "Sedar Baço e Ton Rim"
                LbSugD2.Text = ""
                LbSugD3.Text = "Ton (L4) e Sed (M31)"
            ElseIf LbPulsoD.Text = "YIN" Then
                LbSugD1.Text = "Sedar Baço e Ton Rim"
                LbSugD2.Text = ""
                LbSugD3.Text = "Ton (C8) e Sed (J2)"
            End If
        ElseIf LbPlenD.Text = "RIM" And LbMOD1.Text = "" Or LbPlenD.Text = "   RIM   " And LbMOD1.Text = "" Then
            ' Same shape as the two branches above, but each LbSugD3 entry names two points on
            ' each side, separated by a slash.
            If LbPulsoD.Text = "YANG" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = ""
                LbSugD3.Text = "Ton (I38/M31) e Sed (H2/L4)"
            ElseIf LbPulsoD.Text = "YIN" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = ""
                LbSugD3.Text = "Ton (K9/J2) e Sed (F4/C8)"
            End If
        ElseIf LbPlenD.Text = "YANG" And LbPulsoD.Text = "YIN" Then
            ' From here on an organ is present. LbSugD3 is written before the organ chain, so an
            ' organ name outside the twelve listed still updates LbSugD3 while LbSugD1 and LbSugD2
            ' keep their old text. Once an organ is given, the base LbSugD1 text uses " / " in
            ' place of the " e " used in the no-organ branches.
            LbSugD3.Text = "Ton (F4) e Sed (K9)"
            ' With a YIN pulse, only Fígado, Coração, Pericárdio, Baço, Pulmão and Rim get an
            ' organ-specific LbSugD2. The other six organs get the base LbSugD1 and an empty
            ' LbSugD2.
            If LbMOD1.Text = "Fígado" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = "Sedar Fígado"
            ElseIf LbMOD1.Text = "Coração" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = "Sedar Coração"
            ElseIf LbMOD1.Text = "Pericárdio" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = "Sedar Pericárdio"
            ElseIf LbMOD1.Text = "Baço" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = "Tonificar Baço"
            ElseIf LbMOD1.Text = "Pulmão" Then
                ' LbSugD1 drops "Ton Pul" here because LbSugD2 already tonifies Pulmão, so the
                ' lung would not be named twice.
                LbSugD1.Text = "Sedar IG"
                LbSugD2.Text = "Tonificar Pulmão"
            ElseIf LbMOD1.Text = "Rim" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = "Tonificar Rim"
            ElseIf LbMOD1.Text = "Vesícula Biliar" Then
                ' From here down the organs belong to the group this pulse does not treat, so
                ' LbSugD2 is cleared.
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Int. Delgado" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Triplo Aquecedor" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Estômago" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Int. Grosso" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Bexiga" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = ""
            End If
        ElseIf LbPlenD.Text = "YANG" And LbPulsoD.Text = "YANG" Then
            ' Mirrors the YIN-pulse table. With a YANG pulse, Vesícula Biliar, Int. Delgado,
            ' Triplo Aquecedor, Estômago, Int. Grosso and Bexiga get an organ action, and the
            ' other six get an empty LbSugD2.
            LbSugD3.Text = "Ton (H2) e Sed (I38)"
            If LbMOD1.Text = "Vesícula Biliar" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = "Tonificar Ves. Biliar"
            ElseIf LbMOD1.Text = "Int. Delgado" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = "Tonificar Int. Delgado"
            ElseIf LbMOD1.Text = "Triplo Aquecedor" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = "Tonificar Trip. Aquecedor"
            ElseIf LbMOD1.Text = "Estômago" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = "Sedar Estômago"
            ElseIf LbMOD1.Text = "Int. Grosso" Then
                ' LbSugD1 drops "Sedar IG" because LbSugD2 sedates Int. Grosso itself.
                LbSugD1.Text = "Ton Pul"
                LbSugD2.Text = "Sedar Int. Grosso"
            ElseIf LbMOD1.Text = "Bexiga" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = "Sedar Bexiga"
            ElseIf LbMOD1.Text = "Fígado" Then
                ' The six organs below are the ones the YIN-pulse table treats, so with this pulse
                ' they only get the base LbSugD1.
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Coração" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Pericárdio" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Baço" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Pulmão" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Rim" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = ""
            End If
        ElseIf LbPlenD.Text = "YANG" And LbPulsoD.Text = "" Then
            ' With no pulse there is no point pair, so LbSugD3 is emptied. Every organ takes the
            ' non-empty LbSugD2 from whichever of the two pulse tables gives it one. Example:
            ' Fígado gets "Sedar Fígado" as with a YIN pulse, and Bexiga gets "Sedar Bexiga" as
            ' with a YANG pulse.
            LbSugD3.Text = ""
            If LbMOD1.Text = "Fígado" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = "Sedar Fígado"
            ElseIf LbMOD1.Text = "Coração" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = "Sedar Coração"
            ElseIf LbMOD1.Text = "Pericárdio" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = "Sedar Pericárdio"
            ElseIf LbMOD1.Text = "Baço" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = "Tonificar Baço"
            ElseIf LbMOD1.Text = "Pulmão" Then
                ' Same shortened LbSugD1 as the Pulmão case with a YIN pulse.
                LbSugD1.Text = "Sedar IG"
                LbSugD2.Text = "Tonificar Pulmão"
            ElseIf LbMOD1.Text = "Rim" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = "Tonificar Rim"
            ElseIf LbMOD1.Text = "Vesícula Biliar" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                ' From Vesícula Biliar on, the texts match the YANG-pulse table, including the
                ' shortened LbSugD1 for Int. Grosso.
                LbSugD2.Text = "Tonificar Ves. Biliar"
            ElseIf LbMOD1.Text = "Int. Delgado" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = "Tonificar Int. Delgado"
            ElseIf LbMOD1.Text = "Triplo Aquecedor" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = "Tonificar Trip. Aquecedor"
            ElseIf LbMOD1.Text = "Estômago" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = "Sedar Estômago"
            ElseIf LbMOD1.Text = "Int. Grosso" Then
                LbSugD1.Text = "Ton Pul"
                LbSugD2.Text = "Sedar Int. Grosso"
            ElseIf LbMOD1.Text = "Bexiga" Then
                LbSugD1.Text = "Sedar IG / Ton Pul"
                LbSugD2.Text = "Sedar Bexiga"
            End If
        ElseIf LbPlenD.Text = "YIN" And LbPulsoD.Text = "YIN" Or LbPlenD.Text = "   YIN   " And LbPulsoD.Text = "YIN" Then
            ' YIN fullness with a YIN pulse. As in the YANG-fullness tables, the YIN pulse gives
            ' organ actions to Fígado through Rim and clears LbSugD2 for the rest.
            LbSugD3.Text = "Ton (C8) e Sed (J2)"
            If LbMOD1.Text = "Fígado" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = "Tonificar Fígado"
            ElseIf LbMOD1.Text = "Coração" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = "Sedar Coração"
            ElseIf LbMOD1.Text = "Pericárdio" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = "Sedar Pericárdio"
            ElseIf LbMOD1.Text = "Baço" Then
                ' Baço is the organ that the base text sedates, so LbSugD1 keeps only "Tonificar
                ' Rim" and the sedation moves to LbSugD2.
                LbSugD1.Text = "Tonificar Rim"
                LbSugD2.Text = "Sedar Baço"
            ElseIf LbMOD1.Text = "Pulmão" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = "Sedar Pulmão"
            ElseIf LbMOD1.Text = "Rim" Then
                ' Likewise Rim is tonified in LbSugD2, so LbSugD1 keeps only "Sedar Baço".
                LbSugD1.Text = "Sedar Baço"
                LbSugD2.Text = "Tonificar Rim"
            ElseIf LbMOD1.Text = "Vesícula Biliar" Then
                ' The six organs from here on get no action with this pulse, and LbSugD1 stays at
                ' the base text.
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Int. Delgado" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Triplo Aquecedor" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Estômago" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Int. Grosso" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Bexiga" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = ""
            End If
        ElseIf LbPlenD.Text = "YIN" And LbPulsoD.Text = "YANG" Or LbPlenD.Text = "   YIN   " And LbPulsoD.Text = "YANG" Then
            ' YIN fullness with a YANG pulse: the six organs from Vesícula Biliar to Bexiga get
            ' actions, and LbSugD1 is the base text for all twelve.
            LbSugD3.Text = "Ton (L4) e Sed (M31)"
            If LbMOD1.Text = "Vesícula Biliar" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = "Sedar Ves. Biliar"
            ElseIf LbMOD1.Text = "Int. Delgado" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = "Tonificar Int. Delgado"
            ElseIf LbMOD1.Text = "Triplo Aquecedor" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = "Tonificar Trip. Aquecedor"
            ElseIf LbMOD1.Text = "Estômago" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = "Tonificar Estômago"
            ElseIf LbMOD1.Text = "Int. Grosso" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = "Tonificar Int. Grosso"
            ElseIf LbMOD1.Text = "Bexiga" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = "Sedar Bexiga"
            ElseIf LbMOD1.Text = "Fígado" Then
                ' These six organs get no action with a YANG pulse, so LbSugD2 is emptied.
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Coração" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Pericárdio" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Baço" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Pulmão" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Rim" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = ""
            End If
        ElseIf LbPlenD.Text = "YIN" And LbPulsoD.Text = "" Or LbPlenD.Text = "   YIN   " And LbPulsoD.Text = "" Then
            ' Merges the two YIN-fullness tables the same way the empty-pulse YANG branch does,
            ' with LbSugD3 cleared. Example: Baço gives "Tonificar Rim" and "Sedar Baço" as with a
            ' YIN pulse, and Estômago gives "Tonificar Estômago" as with a YANG pulse.
            LbSugD3.Text = ""
            If LbMOD1.Text = "Fígado" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = "Tonificar Fígado"
            ElseIf LbMOD1.Text = "Coração" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = "Sedar Coração"
            ElseIf LbMOD1.Text = "Pericárdio" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = "Sedar Pericárdio"
            ElseIf LbMOD1.Text = "Baço" Then
                LbSugD1.Text = "Tonificar Rim"
                LbSugD2.Text = "Sedar Baço"
            ElseIf LbMOD1.Text = "Pulmão" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = "Sedar Pulmão"
            ElseIf LbMOD1.Text = "Rim" Then
                LbSugD1.Text = "Sedar Baço"
                LbSugD2.Text = "Tonificar Rim"
            ElseIf LbMOD1.Text = "Vesícula Biliar" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = "Sedar Ves. Biliar"
            ElseIf LbMOD1.Text = "Int. Delgado" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = "Tonificar Int. Delgado"
            ElseIf LbMOD1.Text = "Triplo Aquecedor" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = "Tonificar Trip. Aquecedor"
            ElseIf LbMOD1.Text = "Estômago" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = "Tonificar Estômago"
            ElseIf LbMOD1.Text = "Int. Grosso" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = "Tonificar Int. Grosso"
            ElseIf LbMOD1.Text = "Bexiga" Then
                LbSugD1.Text = "Sedar Baço / Ton Rim"
                LbSugD2.Text = "Sedar Bexiga"
            End If
        ElseIf LbPlenD.Text = "RIM" And LbPulsoD.Text = "YIN" Or LbPlenD.Text = "   RIM   " And LbPulsoD.Text = "YIN" Then
            ' RIM fullness with a YIN pulse. LbSugD3 carries two points for each action, and
            ' Fígado through Rim get organ actions.
            LbSugD3.Text = "Ton (K9/J2) e Sed (F4/C8)"
            If LbMOD1.Text = "Fígado" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = "Sedar Fígado"
            ElseIf LbMOD1.Text = "Coração" Then
                ' The base text tonifies both Cor and PC. When LbSugD2 tonifies Coração, LbSugD1
                ' keeps only "Ton PC", and the Pericárdio case below keeps only "Ton Cor".
                LbSugD1.Text = "Sed ID e TA / Ton PC"
                LbSugD2.Text = "Tonificar Coração"
            ElseIf LbMOD1.Text = "Pericárdio" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor"
                LbSugD2.Text = "Tonificar Pericárdio"
            ElseIf LbMOD1.Text = "Baço" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = "Tonificar Baço"
            ElseIf LbMOD1.Text = "Pulmão" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = "Sedar Pulmão"
            ElseIf LbMOD1.Text = "Rim" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = "Tonificar Bexiga"
            ElseIf LbMOD1.Text = "Vesícula Biliar" Then
                ' The other six organs get the full base LbSugD1 and an empty LbSugD2.
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Int. Delgado" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Triplo Aquecedor" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Estômago" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Int. Grosso" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Bexiga" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = ""
            End If
        ElseIf LbPlenD.Text = "RIM" And LbPulsoD.Text = "YANG" Or LbPlenD.Text = "   RIM   " And LbPulsoD.Text = "YANG" Then
            ' RIM fullness with a YANG pulse: Vesícula Biliar through Bexiga get organ actions,
            ' and the rest get an empty LbSugD2.
            LbSugD3.Text = "Ton (I38/M31) e Sed (H2/L4)"
            If LbMOD1.Text = "Vesícula Biliar" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = "Tonificar Ves. Biliar"
            ElseIf LbMOD1.Text = "Int. Delgado" Then
                ' The base text sedates both ID and TA. When LbSugD2 sedates Int. Delgado, LbSugD1
                ' keeps only "Sed TA", and the Triplo Aquecedor case keeps only "Sed ID".
                LbSugD1.Text = "Sed TA / Ton Cor e PC"
                LbSugD2.Text = "Sedar Int. Delgado"
            ElseIf LbMOD1.Text = "Triplo Aquecedor" Then
                LbSugD1.Text = "Sed ID / Ton Cor e PC"
                LbSugD2.Text = "Sedar Trip. Aquecedor"
            ElseIf LbMOD1.Text = "Estômago" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = "Sedar Estômago"
            ElseIf LbMOD1.Text = "Int. Grosso" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = "Tonificar Int. Grosso"
            ElseIf LbMOD1.Text = "Bexiga" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = "Tonificar Bexiga"
            ElseIf LbMOD1.Text = "Fígado" Then
                ' These six organs get no action with a YANG pulse.
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Coração" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Pericárdio" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Baço" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Pulmão" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = ""
            ElseIf LbMOD1.Text = "Rim" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = ""
            End If
        ElseIf LbPlenD.Text = "RIM" And LbPulsoD.Text = "" Or LbPlenD.Text = "   RIM   " And LbPulsoD.Text = "" Then
            ' Empty pulse with RIM fullness: LbSugD3 is cleared, and each organ takes its entry
            ' from the RIM table where it has one. The first six follow the YIN-pulse table and
            ' the last six the YANG-pulse table, including the shortened LbSugD1 texts.
            LbSugD3.Text = ""
            If LbMOD1.Text = "Fígado" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = "Sedar Fígado"
            ElseIf LbMOD1.Text = "Coração" Then
                LbSugD1.Text = "Sed ID e TA / Ton PC"
                LbSugD2.Text = "Tonificar Coração"
            ElseIf LbMOD1.Text = "Pericárdio" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor"
                LbSugD2.Text = "Tonificar Pericárdio"
            ElseIf LbMOD1.Text = "Baço" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = "Tonificar Baço"
            ElseIf LbMOD1.Text = "Pulmão" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = "Sedar Pulmão"
            ElseIf LbMOD1.Text = "Rim" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = "Tonificar Bexiga"
            ElseIf LbMOD1.Text = "Vesícula Biliar" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = "Tonificar Ves. Biliar"
            ElseIf LbMOD1.Text = "Int. Delgado" Then
                LbSugD1.Text = "Sed TA / Ton Cor e PC"
                LbSugD2.Text = "Sedar Int. Delgado"
            ElseIf LbMOD1.Text = "Triplo Aquecedor" Then
                LbSugD1.Text = "Sed ID / Ton Cor e PC"
                LbSugD2.Text = "Sedar Trip. Aquecedor"
            ElseIf LbMOD1.Text = "Estômago" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = "Sedar Estômago"
            ElseIf LbMOD1.Text = "Int. Grosso" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = "Tonificar Int. Grosso"
            ElseIf LbMOD1.Text = "Bexiga" Then
                LbSugD1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugD2.Text = "Tonificar Bexiga"
            End If
        Else
            ' Reached when the fullness is none of the five accepted texts while a pulse or organ
            ' is set, or when an organ is set and the pulse is some text other than YANG, YIN or
            ' empty. Example: fullness "" with organ "Rim" clears all three labels.
            LbSugD1.Text = ""
            LbSugD2.Text = ""
            LbSugD3.Text = ""
        End If
    End Sub


End Class
