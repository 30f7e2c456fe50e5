Partial Public Class Diagnóstico


    ''' <summary>
    ''' Maps the excess in LbPlenE, the pulse in LbPulsoE and the organ in LbMOE1 to three
    ''' suggestion lines. LbSugE1 holds the general treatment, LbSugE2 the organ treatment and
    ''' LbSugE3 the point pair for the pulse. Every test is an exact text match, so spacing and
    ''' accents in the labels must be exactly as written here. Branches are tried in order and the
    ''' first match wins. An organ that matches nothing leaves LbSugE1 and LbSugE2 as they were, and
    ''' a fullness of "-" or "?" with neither pulse nor organ leaves all three; only the final Else
    ''' clears them.
    ''' </summary>
    Private Sub ButSugestãoE_Click(sender As System.Object, e As System.EventArgs) Handles ButSugestãoE.Click

        ' Both inputs being empty is caught first, so every later branch sees a pulse, an organ or
        ' both. For example, the YANG branch with an empty pulse further down is only reached with
        ' an organ chosen.
        If LbPulsoE.Text = "" And LbMOE1.Text = "" Then
            ' Only the YIN and RIM tests also accept the text padded with three spaces on each
            ' side. YANG is matched only in its plain form, here and in every later branch.
            If LbPlenE.Text = "YANG" Then
                ' With no organ the general line joins its two steps with " e ", while every
                ' branch that has an organ uses " / ". Tests compare these texts exactly, so the
                ' two forms are not interchangeable.
                LbSugE1.Text = "Sedar IG e Ton Pul"
                LbSugE2.Text = ""
                ' LbSugE2 and LbSugE3 are blanked so text from an earlier click does not stay
                ' beside the new general line.
                LbSugE3.Text = ""
            ElseIf LbPlenE.Text = "YIN" Or LbPlenE.Text = "   YIN   " Then
                LbSugE1.Text = "Sedar Baço e Ton Rim"
                LbSugE2.Text = ""
                LbSugE3.Text = ""
            ElseIf LbPlenE.Text = "RIM" Or LbPlenE.Text = "   RIM   " Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = ""
                LbSugE3.Text = ""
            End If
        ElseIf LbPlenE.Text = "YANG" And LbMOE1.Text = "" Then
            ' This branch is reached with fullness YANG, no organ and a non-empty pulse. LbSugE1
            ' matches the no-pulse text, and only the point pair in LbSugE3 depends on the pulse.
            ' A pulse other than YANG or YIN changes nothing here.
            If LbPulsoE.Text = "YANG" Then
                LbSugE1.Text = "Sedar IG e Ton Pul"
                LbSugE2.Text = ""
                ' Example: fullness YANG, pulse YANG and no organ give "Sedar IG e Ton Pul", an
                ' empty second line and "Ton (H2) e Sed (I38)".
                LbSugE3.Text = "Ton (H2) e Sed (I38)"
            ElseIf LbPulsoE.Text = "YIN" Then
                LbSugE1.Text = "Sedar IG e Ton Pul"
                LbSugE2.Text = ""
                LbSugE3.Text = "Ton (F4) e Sed (K9)"
            End If
        ElseIf LbPlenE.Text = "YIN" And LbMOE1.Text = "" Or LbPlenE.Text = "   YIN   " And LbMOE1.Text = "" Then
            ' The condition above reads as (YIN and no organ) or (padded YIN and no organ),
            ' because And binds tighter than Or in Visual Basic. The same grouping holds for every
            ' two-part test below.
            If LbPulsoE.Text = "YANG" Then
                LbSugE1.Text = "Sedar Baço e Ton Rim"
                LbSugE2.Text = ""
                ' The tests expect boxes 1 and 5 with a YANG pulse and no organ to end here,
                ' giving "Sedar Baço e Ton Rim", an empty second line and "Ton (L4) e Sed (M31)".
                LbSugE3.Text = "Ton (L4) e Sed (M31)"
            ElseIf LbPulsoE.Text = "YIN" Then
                LbSugE1.Text = "Sedar Baço e Ton Rim"
                LbSugE2.Text = ""
                LbSugE3.Text = "Ton (C8) e Sed (J2)"
            End If
        ElseIf LbPlenE.Text = "RIM" And LbMOE1.Text = "" Or LbPlenE.Text = "   RIM   " And LbMOE1.Text = "" Then
            ' RIM has the same shape: the general line is fixed and the pulse picks a double pair,
            ' each half holding two codes split by "/".
            If LbPulsoE.Text = "YANG" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = ""
                LbSugE3.Text = "Ton (I38/M31) e Sed (H2/L4)"
            ElseIf LbPulsoE.Text = "YIN" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = ""
                LbSugE3.Text = "Ton (K9/J2) e Sed (F4/C8)"
            End If

        ElseIf LbPlenE.Text = "YANG" And LbPulsoE.Text = "YIN" Then

            ' The pair is written before the organ is looked up, so it is set even for an organ
            ' text that matches none of the twelve names. In that case the other two lines keep
            ' their older text.
            LbSugE3.Text = "Ton (F4) e Sed (K9)"

            ' With a YIN pulse, Fígado, Coração, Pericárdio, Baço, Pulmão and Rim get a second
            ' line. The other six organs get the general line and an empty second line.
            If LbMOE1.Text = "Fígado" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = "Sedar Fígado"
            ElseIf LbMOE1.Text = "Coração" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = "Sedar Coração"
            ElseIf LbMOE1.Text = "Pericárdio" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = "Sedar Pericárdio"
            ElseIf LbMOE1.Text = "Baço" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = "Tonificar Baço"
            ElseIf LbMOE1.Text = "Pulmão" Then
                ' Pulmão is the one organ here whose general line leaves out "Ton Pul"; its second
                ' line carries "Tonificar Pulmão" instead.
                LbSugE1.Text = "Sedar IG"
                LbSugE2.Text = "Tonificar Pulmão"
            ElseIf LbMOE1.Text = "Rim" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = "Tonificar Rim"
            ElseIf LbMOE1.Text = "Vesícula Biliar" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Int. Delgado" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Triplo Aquecedor" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Estômago" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Int. Grosso" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Bexiga" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = ""
            End If

        ElseIf LbPlenE.Text = "YANG" And LbPulsoE.Text = "YANG" Then

            ' This is the same pair as the YANG-fullness, YANG-pulse case without an organ, so
            ' adding an organ only changes the first two lines.
            LbSugE3.Text = "Ton (H2) e Sed (I38)"

            ' With a YANG pulse the lists swap. Only Vesícula Biliar, Int. Delgado, Triplo
            ' Aquecedor, Estômago, Int. Grosso and Bexiga get a line-2 treatment.
            If LbMOE1.Text = "Vesícula Biliar" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = "Tonificar Ves. Biliar"
            ElseIf LbMOE1.Text = "Int. Delgado" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = "Tonificar Int. Delgado"
            ElseIf LbMOE1.Text = "Triplo Aquecedor" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = "Tonificar Trip. Aquecedor"
            ElseIf LbMOE1.Text = "Estômago" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = "Sedar Estômago"
            ElseIf LbMOE1.Text = "Int. Grosso" Then
                ' Int. Grosso is the one organ here whose general line keeps only "Ton Pul"; its
                ' second line carries "Sedar Int. Grosso" instead.
                LbSugE1.Text = "Ton Pul"
                LbSugE2.Text = "Sedar Int. Grosso"
            ElseIf LbMOE1.Text = "Bexiga" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = "Sedar Bexiga"
            ElseIf LbMOE1.Text = "Fígado" Then
                ' The six organs that get a second line under a YIN pulse get an empty one here.
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Coração" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Pericárdio" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Baço" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Pulmão" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Rim" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = ""
            End If

        ElseIf LbPlenE.Text = "YANG" And LbPulsoE.Text = "" Then
            ' With no pulse the point-pair line is cleared and the organ list joins the two lists
            ' above. Each organ gets both lines it has under whichever pulse gives it a second
            ' line, so all twelve names produce a non-empty second line.
            LbSugE3.Text = ""
            If LbMOE1.Text = "Fígado" Then
                ' The tests expect boxes 2 and 4 with no pulse and Fígado to land here, giving
                ' "Sedar IG / Ton Pul", "Sedar Fígado" and an empty third line.
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = "Sedar Fígado"
            ElseIf LbMOE1.Text = "Coração" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = "Sedar Coração"
            ElseIf LbMOE1.Text = "Pericárdio" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = "Sedar Pericárdio"
            ElseIf LbMOE1.Text = "Baço" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = "Tonificar Baço"
            ElseIf LbMOE1.Text = "Pulmão" Then
                LbSugE1.Text = "Sedar IG"
                LbSugE2.Text = "Tonificar Pulmão"
            ElseIf LbMOE1.Text = "Rim" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = "Tonificar Rim"
            ElseIf LbMOE1.Text = "Vesícula Biliar" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = "Tonificar Ves. Biliar"
            ElseIf LbMOE1.Text = "Int. Delgado" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = "Tonificar Int. Delgado"
            ElseIf LbMOE1.Text = "Triplo Aquecedor" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = "Tonificar Trip. Aquecedor"
            ElseIf LbMOE1.Text = "Estômago" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = "Sedar Estômago"
            ElseIf LbMOE1.Text = "Int. Grosso" Then
                LbSugE1.Text = "Ton Pul"
                LbSugE2.Text = "Sedar Int. Grosso"
            ElseIf LbMOE1.Text = "Bexiga" Then
                LbSugE1.Text = "Sedar IG / Ton Pul"
                LbSugE2.Text = "Sedar Bexiga"
            End If

        ElseIf LbPlenE.Text = "YIN" And LbPulsoE.Text = "YIN" Or LbPlenE.Text = "   YIN   " And LbPulsoE.Text = "YIN" Then

            ' Example from the tests: no box checked gives the padded "   YIN   ", so with a YIN
            ' pulse the padded half of the condition above matches. With Rim this gives "Sedar
            ' Baço", "Tonificar Rim" and this pair.
            LbSugE3.Text = "Ton (C8) e Sed (J2)"

            If LbMOE1.Text = "Fígado" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = "Tonificar Fígado"
            ElseIf LbMOE1.Text = "Coração" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = "Sedar Coração"
            ElseIf LbMOE1.Text = "Pericárdio" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = "Sedar Pericárdio"
            ElseIf LbMOE1.Text = "Baço" Then
                ' For Baço and Rim the general line drops the step the second line already covers:
                ' Baço keeps only "Tonificar Rim" and Rim keeps only "Sedar Baço".
                LbSugE1.Text = "Tonificar Rim"
                LbSugE2.Text = "Sedar Baço"
            ElseIf LbMOE1.Text = "Pulmão" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = "Sedar Pulmão"
            ElseIf LbMOE1.Text = "Rim" Then
                LbSugE1.Text = "Sedar Baço"
                LbSugE2.Text = "Tonificar Rim"
            ElseIf LbMOE1.Text = "Vesícula Biliar" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Int. Delgado" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Triplo Aquecedor" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Estômago" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Int. Grosso" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Bexiga" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = ""
            End If


        ElseIf LbPlenE.Text = "YIN" And LbPulsoE.Text = "YANG" Or LbPlenE.Text = "   YIN   " And LbPulsoE.Text = "YANG" Then
            ' With a YANG pulse the six organs from Vesícula Biliar to Bexiga get a second line.
            ' The other six keep the general line with an empty second line.
            LbSugE3.Text = "Ton (L4) e Sed (M31)"

            If LbMOE1.Text = "Vesícula Biliar" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = "Sedar Ves. Biliar"
            ElseIf LbMOE1.Text = "Int. Delgado" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = "Tonificar Int. Delgado"
            ElseIf LbMOE1.Text = "Triplo Aquecedor" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = "Tonificar Trip. Aquecedor"
            ElseIf LbMOE1.Text = "Estômago" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = "Tonificar Estômago"
            ElseIf LbMOE1.Text = "Int. Grosso" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = "Tonificar Int. Grosso"
            ElseIf LbMOE1.Text = "Bexiga" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = "Sedar Bexiga"
            ElseIf LbMOE1.Text = "Fígado" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Coração" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Pericárdio" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Baço" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Pulmão" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Rim" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = ""
            End If
        ElseIf LbPlenE.Text = "YIN" And LbPulsoE.Text = "" Or LbPlenE.Text = "   YIN   " And LbPulsoE.Text = "" Then
            ' With no pulse the point-pair line is cleared and, as in the YANG case, the list
            ' joins the YIN-pulse entries for Fígado to Rim with the YANG-pulse entries for
            ' Vesícula Biliar to Bexiga.
            LbSugE3.Text = ""

            If LbMOE1.Text = "Fígado" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = "Tonificar Fígado"
            ElseIf LbMOE1.Text = "Coração" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = "Sedar Coração"
            ElseIf LbMOE1.Text = "Pericárdio" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = "Sedar Pericárdio"
            ElseIf LbMOE1.Text = "Baço" Then
                LbSugE1.Text = "Tonificar Rim"
                LbSugE2.Text = "Sedar Baço"
            ElseIf LbMOE1.Text = "Pulmão" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = "Sedar Pulmão"
            ElseIf LbMOE1.Text = "Rim" Then
                LbSugE1.Text = "Sedar Baço"
                LbSugE2.Text = "Tonificar Rim"
            ElseIf LbMOE1.Text = "Vesícula Biliar" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = "Sedar Ves. Biliar"
            ElseIf LbMOE1.Text = "Int. Delgado" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = "Tonificar Int. Delgado"
            ElseIf LbMOE1.Text = "Triplo Aquecedor" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = "Tonificar Trip. Aquecedor"
            ElseIf LbMOE1.Text = "Estômago" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = "Tonificar Estômago"
            ElseIf LbMOE1.Text = "Int. Grosso" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = "Tonificar Int. Grosso"
            ElseIf LbMOE1.Text = "Bexiga" Then
                LbSugE1.Text = "Sedar Baço / Ton Rim"
                LbSugE2.Text = "Sedar Bexiga"
            End If

        ElseIf LbPlenE.Text = "RIM" And LbPulsoE.Text = "YIN" Or LbPlenE.Text = "   RIM   " And LbPulsoE.Text = "YIN" Then

            ' Under RIM with a YIN pulse, Coração and Pericárdio each drop their own short name
            ' from the tonifying half of the general line, and Rim's second line names Bexiga, not
            ' Rim. The last six organs get an empty second line.
            LbSugE3.Text = "Ton (K9/J2) e Sed (F4/C8)"

            If LbMOE1.Text = "Fígado" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = "Sedar Fígado"
            ElseIf LbMOE1.Text = "Coração" Then
                LbSugE1.Text = "Sed ID e TA / Ton PC"
                LbSugE2.Text = "Tonificar Coração"
            ElseIf LbMOE1.Text = "Pericárdio" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor"
                LbSugE2.Text = "Tonificar Pericárdio"
            ElseIf LbMOE1.Text = "Baço" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = "Tonificar Baço"
            ElseIf LbMOE1.Text = "Pulmão" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = "Sedar Pulmão"
            ElseIf LbMOE1.Text = "Rim" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = "Tonificar Bexiga"
            ElseIf LbMOE1.Text = "Vesícula Biliar" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Int. Delgado" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Triplo Aquecedor" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Estômago" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Int. Grosso" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Bexiga" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = ""
            End If

        ElseIf LbPlenE.Text = "RIM" And LbPulsoE.Text = "YANG" Or LbPlenE.Text = "   RIM   " And LbPulsoE.Text = "YANG" Then
            ' Example from the tests: boxes 1 and 3 give the left side a RIM fullness, plain or
            ' padded. With a YANG pulse and Int. Delgado, every earlier test fails on organ,
            ' fullness or pulse, and this branch gives "Sed TA / Ton Cor e PC", "Sedar Int.
            ' Delgado" and this pair.
            LbSugE3.Text = "Ton (I38/M31) e Sed (H2/L4)"

            If LbMOE1.Text = "Vesícula Biliar" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = "Tonificar Ves. Biliar"
            ElseIf LbMOE1.Text = "Int. Delgado" Then
                ' Int. Delgado and Triplo Aquecedor each drop their own short name from the
                ' sedating half of the general line, mirroring Coração and Pericárdio under a YIN
                ' pulse.
                LbSugE1.Text = "Sed TA / Ton Cor e PC"
                LbSugE2.Text = "Sedar Int. Delgado"
            ElseIf LbMOE1.Text = "Triplo Aquecedor" Then
                LbSugE1.Text = "Sed ID / Ton Cor e PC"
                LbSugE2.Text = "Sedar Trip. Aquecedor"
            ElseIf LbMOE1.Text = "Estômago" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = "Sedar Estômago"
            ElseIf LbMOE1.Text = "Int. Grosso" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = "Tonificar Int. Grosso"
            ElseIf LbMOE1.Text = "Bexiga" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = "Tonificar Bexiga"
            ElseIf LbMOE1.Text = "Fígado" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Coração" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Pericárdio" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Baço" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Pulmão" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = ""
            ElseIf LbMOE1.Text = "Rim" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = ""
            End If
        ElseIf LbPlenE.Text = "RIM" And LbPulsoE.Text = "" Or LbPlenE.Text = "   RIM   " And LbPulsoE.Text = "" Then
            ' With no pulse the pair line is cleared and the YIN-pulse entries for Fígado to Rim
            ' are joined with the YANG-pulse entries for Vesícula Biliar to Bexiga, so Rim's
            ' second line again reads "Tonificar Bexiga".
            LbSugE3.Text = ""
            If LbMOE1.Text = "Fígado" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = "Sedar Fígado"
            ElseIf LbMOE1.Text = "Coração" Then
                LbSugE1.Text = "Sed ID e TA / Ton PC"
                LbSugE2.Text = "Tonificar Coração"
            ElseIf LbMOE1.Text = "Pericárdio" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor"
                LbSugE2.Text = "Tonificar Pericárdio"
            ElseIf LbMOE1.Text = "Baço" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = "Tonificar Baço"
            ElseIf LbMOE1.Text = "Pulmão" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = "Sedar Pulmão"
            ElseIf LbMOE1.Text = "Rim" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = "Tonificar Bexiga"
            ElseIf LbMOE1.Text = "Vesícula Biliar" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = "Tonificar Ves. Biliar"
            ElseIf LbMOE1.Text = "Int. Delgado" Then
                LbSugE1.Text = "Sed TA / Ton Cor e PC"
                LbSugE2.Text = "Sedar Int. Delgado"
            ElseIf LbMOE1.Text = "Triplo Aquecedor" Then
                LbSugE1.Text = "Sed ID / Ton Cor e PC"
                LbSugE2.Text = "Sedar Trip. Aquecedor"
            ElseIf LbMOE1.Text = "Estômago" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = "Sedar Estômago"
            ElseIf LbMOE1.Text = "Int. Grosso" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = "Tonificar Int. Grosso"
            ElseIf LbMOE1.Text = "Bexiga" Then
                LbSugE1.Text = "Sed ID e TA / Ton Cor e PC"
                LbSugE2.Text = "Tonificar Bexiga"
            End If
        Else
            ' This is reached when the fullness is none of the five accepted texts while a pulse
            ' or organ is set. For example, a "?" fullness with a YANG pulse is expected by the
            ' tests to blank lines that held "old".
            LbSugE1.Text = ""
            LbSugE2.Text = ""
            LbSugE3.Text = ""

        End If

    End Sub


End Class
