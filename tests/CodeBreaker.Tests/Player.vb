'Drives the game window as a player does: buttons through PerformClick, pegs clicked at their
'place through the mouse handling of the board's ShapeContainer, the countdown through the
'ticks of the form's Timer.
Module Player

    Function Peg(ByVal Game As Code_Breaker_Form, ByVal Name As String) As Microsoft.VisualBasic.PowerPacks.OvalShape
        Return GetType(Code_Breaker_Form).GetProperty(Name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Game)
    End Function

    Sub ClickPeg(ByVal Game As Code_Breaker_Form, ByVal Name As String)
        Dim Shape As Microsoft.VisualBasic.PowerPacks.OvalShape = Peg(Game, Name)
        Dim Click As New MouseEventArgs(MouseButtons.Left, 1, Shape.Location.X + Shape.Size.Width \ 2, Shape.Location.Y + Shape.Size.Height \ 2, 0)
        GetType(Control).GetMethod("OnMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Game.ShapeContainer1, New Object() {Click})
    End Sub

    'Places the colours, palette numbers 1 to 9 with 0 for a peg left as it is, and tests them
    Sub Guess(ByVal Game As Code_Breaker_Form, ByVal ParamArray Colours() As Integer)
        For Col As Integer = 1 To 4
            If Colours(Col - 1) > 0 Then
                ClickPeg(Game, "Colour" & Colours(Col - 1))
                ClickPeg(Game, "Guess" & Col)
            End If
        Next
        Game.TryIt.PerformClick()
    End Sub

    Sub Tick(ByVal Game As Code_Breaker_Form, ByVal Times As Integer)
        Dim OnTick As MethodInfo = GetType(Timer).GetMethod("OnTick", BindingFlags.Instance Or BindingFlags.NonPublic)
        For i As Integer = 1 To Times
            OnTick.Invoke(Game.Timer, New Object() {EventArgs.Empty})
        Next
    End Sub

    'The colours of a row of pegs, such as Guess3 for Guess31 to Guess34
    Function Row(ByVal Game As Code_Breaker_Form, ByVal Name As String) As Color()
        Return Enumerable.Range(1, 4).Select(Function(Col) Peg(Game, Name & Col).FillColor).ToArray()
    End Function

End Module
