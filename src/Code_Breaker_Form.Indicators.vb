Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class Code_Breaker_Form
    Inherits Form

    'Sets the appearence of the indicators
    Private Sub Fill_Indicator(ByVal Indicator, ByVal Colour)
        ' Both parameters are untyped, so they arrive as Object and the name is compared as a
        ' string against each literal. A name that matches no Case, such as peg 5 or row 13, falls
        ' through this block and the next one and leaves every peg as it was.
        Select Case Indicator
            ' Each name is "Indicator", then the row number, then the peg position 1 to 4 within
            ' that row. For example, Indicator32 is row 3, peg 2.
            Case "Indicator11"
                ' TryIt_Click passes RED for each peg of right colour in right place and WHITE for
                ' right colour in wrong place, and Colour is converted to the shape's Color type
                ' on assignment.
                Indicator11.FillColor = Colour
            Case "Indicator12"
                ' For example, on try 1 with Precise 2 and Colour 1, TryIt_Click fills Indicator11
                ' and Indicator12 red, then Indicator13 white; Indicator14 is never named and
                ' keeps the grey set by Reset_Form.
                Indicator12.FillColor = Colour
            Case "Indicator13"
                Indicator13.FillColor = Colour
            Case "Indicator14"
                Indicator14.FillColor = Colour
            Case "Indicator21"
                ' Each row is written only after its try is scored; on a miss TryIt_Click then
                ' raises Current_Try, so the next scoring moves on to row 3.
                Indicator21.FillColor = Colour
            Case "Indicator22"
                Indicator22.FillColor = Colour
            Case "Indicator23"
                Indicator23.FillColor = Colour
            Case "Indicator24"
                Indicator24.FillColor = Colour
            Case "Indicator31"
                Indicator31.FillColor = Colour
            Case "Indicator32"
                Indicator32.FillColor = Colour
            Case "Indicator33"
                Indicator33.FillColor = Colour
            Case "Indicator34"
                Indicator34.FillColor = Colour
            Case "Indicator41"
                ' Only peg positions 1 to 4 exist in a row, which fits TryIt_Click never asking
                ' for more than Precise + Colour pegs, at most 4.
                Indicator41.FillColor = Colour
            Case "Indicator42"
                Indicator42.FillColor = Colour
            Case "Indicator43"
                Indicator43.FillColor = Colour
            Case "Indicator44"
                Indicator44.FillColor = Colour
            Case "Indicator51"
                ' With Precise 0 and Colour 0, TryIt_Click makes no call at all for that row, so
                ' all four of its pegs stay grey and shaded.
                Indicator51.FillColor = Colour
            Case "Indicator52"
                Indicator52.FillColor = Colour
            Case "Indicator53"
                Indicator53.FillColor = Colour
            Case "Indicator54"
                Indicator54.FillColor = Colour
            Case "Indicator61"
                Indicator61.FillColor = Colour
            Case "Indicator62"
                Indicator62.FillColor = Colour
            Case "Indicator63"
                Indicator63.FillColor = Colour
            Case "Indicator64"
                Indicator64.FillColor = Colour
            Case "Indicator71"
                ' Indicator names follow the same row-then-column scheme as the Guess names, so
                ' row 7 here lines up with Guess71 to Guess74, which Fill_Guess colours for the
                ' same try.
                Indicator71.FillColor = Colour
            Case "Indicator72"
                Indicator72.FillColor = Colour
            Case "Indicator73"
                Indicator73.FillColor = Colour
            Case "Indicator74"
                Indicator74.FillColor = Colour
            Case "Indicator81"
                Indicator81.FillColor = Colour
            Case "Indicator82"
                Indicator82.FillColor = Colour
            Case "Indicator83"
                Indicator83.FillColor = Colour
            Case "Indicator84"
                Indicator84.FillColor = Colour
            Case "Indicator91"
                Indicator91.FillColor = Colour
            Case "Indicator92"
                Indicator92.FillColor = Colour
            Case "Indicator93"
                Indicator93.FillColor = Colour
            Case "Indicator94"
                Indicator94.FillColor = Colour
            ' From row 10 on, the row number takes two digits, so these names carry three.
            ' Indicator103 is row 10, peg 3, not row 1. Code that builds or reads these names must
            ' treat every digit but the last as the row.
            Case "Indicator101"
                ' String.Format("Indicator{0}{1}", 10, 1) gives "Indicator101". Names stay unique
                ' because the peg part is always a single digit: "Indicator111" can only be row
                ' 11, peg 1, since no row has a peg 11.
                Indicator101.FillColor = Colour
            Case "Indicator102"
                Indicator102.FillColor = Colour
            Case "Indicator103"
                Indicator103.FillColor = Colour
            Case "Indicator104"
                Indicator104.FillColor = Colour
            Case "Indicator111"
                Indicator111.FillColor = Colour
            Case "Indicator112"
                Indicator112.FillColor = Colour
            Case "Indicator113"
                Indicator113.FillColor = Colour
            Case "Indicator114"
                Indicator114.FillColor = Colour
            Case "Indicator121"
                ' Row 12 is the last one, because TryIt_Click ends the game once Current_Try
                ' passes 12, so no higher row name is ever built.
                Indicator121.FillColor = Colour
            Case "Indicator122"
                Indicator122.FillColor = Colour
            Case "Indicator123"
                Indicator123.FillColor = Colour
            Case "Indicator124"
                Indicator124.FillColor = Colour
        End Select

        ' Setting FillColor alone is not enough when a peg has a gradient style, because the shape
        ' then blends FillColor with its gradient colour. Clearing the style makes the peg show
        ' Colour as a solid fill. This list must name the same 48 pegs as the one above.
        Select Case Indicator
            ' This second block matches the same name again, so it acts on the peg the first block
            ' has just coloured only while both lists are kept in step. A peg added to one list
            ' and not the other ends up coloured with its gradient still on, or plain but still
            ' grey.
            Case "Indicator11"
                ' Reset_Form puts every indicator back to GREY with FillGradientStyle.Central, so
                ' the plain fill set here lasts only until the next game starts. Pegs that are
                ' never scored keep the shaded grey look, which tells them apart from scored ones.
                Indicator11.FillGradientStyle = FillGradientStyle.None
            Case "Indicator12"
                Indicator12.FillGradientStyle = FillGradientStyle.None
            Case "Indicator13"
                Indicator13.FillGradientStyle = FillGradientStyle.None
            Case "Indicator14"
                Indicator14.FillGradientStyle = FillGradientStyle.None
            Case "Indicator21"
                Indicator21.FillGradientStyle = FillGradientStyle.None
            Case "Indicator22"
                Indicator22.FillGradientStyle = FillGradientStyle.None
            Case "Indicator23"
                Indicator23.FillGradientStyle = FillGradientStyle.None
            Case "Indicator24"
                Indicator24.FillGradientStyle = FillGradientStyle.None
            Case "Indicator31"
                Indicator31.FillGradientStyle = FillGradientStyle.None
            Case "Indicator32"
                Indicator32.FillGradientStyle = FillGradientStyle.None
            Case "Indicator33"
                Indicator33.FillGradientStyle = FillGradientStyle.None
            Case "Indicator34"
                Indicator34.FillGradientStyle = FillGradientStyle.None
            Case "Indicator41"
                Indicator41.FillGradientStyle = FillGradientStyle.None
            Case "Indicator42"
                Indicator42.FillGradientStyle = FillGradientStyle.None
            Case "Indicator43"
                Indicator43.FillGradientStyle = FillGradientStyle.None
            Case "Indicator44"
                Indicator44.FillGradientStyle = FillGradientStyle.None
            Case "Indicator51"
                Indicator51.FillGradientStyle = FillGradientStyle.None
            Case "Indicator52"
                Indicator52.FillGradientStyle = FillGradientStyle.None
            Case "Indicator53"
                Indicator53.FillGradientStyle = FillGradientStyle.None
            Case "Indicator54"
                Indicator54.FillGradientStyle = FillGradientStyle.None
            Case "Indicator61"
                Indicator61.FillGradientStyle = FillGradientStyle.None
            Case "Indicator62"
                Indicator62.FillGradientStyle = FillGradientStyle.None
            Case "Indicator63"
                Indicator63.FillGradientStyle = FillGradientStyle.None
            Case "Indicator64"
                Indicator64.FillGradientStyle = FillGradientStyle.None
            Case "Indicator71"
                Indicator71.FillGradientStyle = FillGradientStyle.None
            Case "Indicator72"
                Indicator72.FillGradientStyle = FillGradientStyle.None
            Case "Indicator73"
                Indicator73.FillGradientStyle = FillGradientStyle.None
            Case "Indicator74"
                Indicator74.FillGradientStyle = FillGradientStyle.None
            Case "Indicator81"
                Indicator81.FillGradientStyle = FillGradientStyle.None
            Case "Indicator82"
                Indicator82.FillGradientStyle = FillGradientStyle.None
            Case "Indicator83"
                Indicator83.FillGradientStyle = FillGradientStyle.None
            Case "Indicator84"
                Indicator84.FillGradientStyle = FillGradientStyle.None
            Case "Indicator91"
                Indicator91.FillGradientStyle = FillGradientStyle.None
            Case "Indicator92"
                Indicator92.FillGradientStyle = FillGradientStyle.None
            Case "Indicator93"
                Indicator93.FillGradientStyle = FillGradientStyle.None
            Case "Indicator94"
                Indicator94.FillGradientStyle = FillGradientStyle.None
            Case "Indicator101"
                ' The three-digit names for rows 10 to 12 must be spelt here exactly as in the
                ' first block, since a mistyped name in either block skips that step without any
                ' error.
                Indicator101.FillGradientStyle = FillGradientStyle.None
            Case "Indicator102"
                Indicator102.FillGradientStyle = FillGradientStyle.None
            Case "Indicator103"
                Indicator103.FillGradientStyle = FillGradientStyle.None
            Case "Indicator104"
                Indicator104.FillGradientStyle = FillGradientStyle.None
            Case "Indicator111"
                Indicator111.FillGradientStyle = FillGradientStyle.None
            Case "Indicator112"
                Indicator112.FillGradientStyle = FillGradientStyle.None
            Case "Indicator113"
                Indicator113.FillGradientStyle = FillGradientStyle.None
            Case "Indicator114"
                Indicator114.FillGradientStyle = FillGradientStyle.None
            Case "Indicator121"
                Indicator121.FillGradientStyle = FillGradientStyle.None
            Case "Indicator122"
                Indicator122.FillGradientStyle = FillGradientStyle.None
            Case "Indicator123"
                Indicator123.FillGradientStyle = FillGradientStyle.None
            Case "Indicator124"
                Indicator124.FillGradientStyle = FillGradientStyle.None
        End Select
    End Sub
End Class
