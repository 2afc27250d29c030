'Forms under Mono want one thread at a time
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'One test a job of the game, as a player plays it, then the rules that the jobs rest on
Public Class GameTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new GameTests for each test, so every test gets a fresh window, and Dispose
    ''' frees it afterwards.
    ''' </summary>
    Private ReadOnly Game As New Code_Breaker_Form()
    ''' <summary>
    ''' Grey is the colour of an empty peg or indicator, and Not_Started is the message for a
    ''' palette or guess click before Start.
    ''' </summary>
    Private ReadOnly Grey As Color = Color.DarkGray
    Private ReadOnly Not_Started As String = "Tsk, game not started - Press the start button"

    Public Sub New()
        ' Showing the form runs its Load handling and its scaling to the font before any test
        ' touches the board.
        Game.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Game.Dispose()
    End Sub

    ''' <summary>
    ''' Mode and Start are clicked first, and only then is Codes overwritten, so the code set here
    ''' replaces whatever code the form holds. Codes is indexed 1 to 4, with index 0 unused, as the
    ''' Skip(1) checks below also assume.
    ''' </summary>
    Private Sub StartGame(ByVal Mode As RadioButton, ByVal ParamArray Code() As Integer)
        Mode.PerformClick()
        Game.Start.PerformClick()
        For Col As Integer = 1 To 4
            Game.Codes(Col) = Code(Col - 1)
        Next
    End Sub

    Private Sub AssertBoardLocked()
        'A click on the locked palette selects nothing
        Dim Colour_Before As Integer = Game.Current_Colour
        ' Mod 9 + 1 moves to a different palette peg, with 3 going to 4 and 9 back to 1. An
        ' unchanged Current_Colour therefore proves the click was refused.
        ClickPeg(Game, "Colour" & (Colour_Before Mod 9 + 1))
        Assert.Equal(Colour_Before, Game.Current_Colour)
        Assert.False(Game.Guess1.Enabled)
        Assert.True(Game.Restart.Visible)
        Assert.False(Game.TryIt.Visible)
        Assert.False(Game.GiveUp.Visible)
        Assert.False(Game.Timer.Enabled)
    End Sub

    <Fact>
    Public Sub Start_Program_Resets_The_Board()
        ' The palette numbers 1 to 9 map to these colours, so in the tests that follow 1 is
        ' HotPink, 5 Green and 9 White.
        Assert.Equal({Color.HotPink, Color.Red, Color.Orange, Color.Yellow, Color.Green, Color.CadetBlue, Color.DarkBlue, Color.Purple, Color.White},
                     Enumerable.Range(1, 9).Select(Function(N) Peg(Game, "Colour" & N).FillColor))
        For Try_No As Integer = 1 To 12
            Assert.Equal({Grey, Grey, Grey, Grey}, Row(Game, "Guess" & Try_No))
            Assert.Equal({Grey, Grey, Grey, Grey}, Row(Game, "Indicator" & Try_No))
        Next
        ' The row named Guess holds the four input pegs Guess1 to Guess4, while Guess1 to Guess12
        ' name the board rows, such as Guess11 to Guess14.
        Assert.Equal({Grey, Grey, Grey, Grey}, Row(Game, "Guess"))
        Assert.Equal({Color.LightGray, Color.LightGray, Color.LightGray, Color.LightGray}, Row(Game, "Code"))
        Assert.All(Game.Codes.Skip(1), Sub(Code) Assert.InRange(Code, 1, 9))
        Assert.True(Game.Instructions.Visible AndAlso Game.Finish.Visible AndAlso Game.Start.Visible AndAlso Game.PlayModeBox.Visible)
        Assert.False(Game.TryIt.Visible OrElse Game.GiveUp.Visible OrElse Game.Restart.Visible)
        'The start screen's controls lie whole within the window once it is scaled to its font
        Assert.All(New Control() {Game.Instructions, Game.Finish, Game.Start, Game.PlayModeBox},
                   Sub(Shown) Assert.True(Game.ClientRectangle.Contains(Shown.Bounds), Shown.Name))
    End Sub

    <Fact>
    Public Sub Choose_Difficulty_Sets_Play_Mode()
        Game.Difficult.PerformClick()
        ' Easy, Difficult and Fiendish set Play_Mode to 0, 1 and 2.
        Assert.Equal(1, Game.Play_Mode)
        Game.Fiendish.PerformClick()
        Assert.Equal(2, Game.Play_Mode)
        Game.Easy.PerformClick()
        Assert.Equal(0, Game.Play_Mode)
    End Sub

    <Theory>
    <InlineData("Easy", False, 0)>
    <InlineData("Difficult", True, 100)>
    <InlineData("Fiendish", True, 50)>
    Public Sub Start_Shows_The_Game_Controls_And_Runs_The_Countdown(ByVal Mode As String, ByVal Countdown As Boolean, ByVal Interval As Integer)
        CType(Game.PlayModeBox.Controls(Mode), RadioButton).PerformClick()
        Game.Start.PerformClick()
        Assert.False(Game.Start.Visible OrElse Game.Instructions.Visible OrElse Game.PlayModeBox.Visible)
        Assert.True(Game.TryIt.Visible AndAlso Game.GiveUp.Visible AndAlso Game.ModeMessage.Visible)
        Assert.StartsWith(Mode, Game.ModeMessage.Text.Trim())
        Assert.Equal(Countdown, Game.SPB.Visible)
        Assert.Equal(Countdown, Game.Timer.Enabled)
        If Countdown Then
            ' The countdown starts full at 100. Fiendish ticks twice as often as Difficult, every
            ' 50 ms against 100 ms.
            Assert.Equal(100, Game.SPB.Value)
            Assert.Equal(Interval, Game.Timer.Interval)
        End If
    End Sub

    <Fact>
    Public Sub Pick_Colour_Selects_It_Once_Started()
        ClickPeg(Game, "Colour3")
        Assert.Equal(Not_Started, Game.Message.Text)
        ' Before Start the selection stays at palette colour 1, HotPink.
        Assert.Equal(Color.HotPink, Game.SelectedColour.FillColor)

        Game.Start.PerformClick()
        ClickPeg(Game, "Colour3")
        Assert.Equal(Color.Orange, Game.SelectedColour.FillColor)
        Assert.Equal(3, Game.Current_Colour)
    End Sub

    <Fact>
    Public Sub Place_Colour_Fills_The_Guess_Peg_Once_Started()
        ClickPeg(Game, "Guess2")
        Assert.Equal(Not_Started, Game.Message.Text)
        Assert.Equal(Grey, Game.Guess2.FillColor)

        Game.Start.PerformClick()
        ClickPeg(Game, "Colour5")
        ClickPeg(Game, "Guess2")
        Assert.Equal({Grey, Color.Green, Grey, Grey}, Row(Game, "Guess"))
        ' Tries holds the palette number placed in each input column.
        Assert.Equal(5, Game.Tries(2))
    End Sub

    <Fact>
    Public Sub Test_Guess_Marks_Reds_Before_Whites()
        StartGame(Game.Easy, 2, 1, 3, 4)
        'The exact match takes its code peg first, so the other 1 finds no colour left
        Guess(Game, 1, 1, 5, 6)
        ' Code 2,1,3,4 against guess 1,1,5,6: column 2 matches exactly and uses up the code's only
        ' 1. The 1 in column 1 then finds no 1 left, giving one red and no white.
        Assert.Equal({Color.HotPink, Color.HotPink, Color.Green, Color.CadetBlue}, Row(Game, "Guess1"))
        Assert.Equal({Color.Red, Grey, Grey, Grey}, Row(Game, "Indicator1"))
        ' A marked indicator drops its Central gradient, which a reset restores, as Play_Again
        ' checks.
        Assert.Equal(Microsoft.VisualBasic.PowerPacks.FillGradientStyle.None, Game.Indicator11.FillGradientStyle)
        Assert.Equal("1 right colour right place, 0 right colour wrong place", Game.Message.Text)
        Assert.Equal(2, Game.Current_Try)
    End Sub

    <Fact>
    Public Sub Win_Reveals_The_Code_And_Locks_The_Board()
        StartGame(Game.Easy, 7, 7, 8, 9)
        Guess(Game, 7, 7, 8, 9)
        Assert.Equal("Well Done! - You cracked it first time", Game.Message.Text)
        Assert.Equal({Color.DarkBlue, Color.DarkBlue, Color.Purple, Color.White}, Row(Game, "Code"))
        Assert.Equal({Color.Red, Color.Red, Color.Red, Color.Red}, Row(Game, "Indicator1"))
        AssertBoardLocked()
    End Sub

    <Fact>
    Public Sub Lose_After_Twelve_Misses()
        StartGame(Game.Easy, 1, 2, 3, 4)
        For Try_No As Integer = 1 To 12
            ' Twelve guesses of all Green against code 1,2,3,4 score nothing, so the game is lost
            ' after the twelfth.
            Guess(Game, 5, 5, 5, 5)
        Next
        Assert.Equal("Too bad! You didn't crack it this time. Play again?", Game.Message.Text)
        'Rows 10 to 12 take three-digit names
        Assert.Equal({Color.Green, Color.Green, Color.Green, Color.Green}, Row(Game, "Guess12"))
        Assert.Equal({Color.HotPink, Color.Red, Color.Orange, Color.Yellow}, Row(Game, "Code"))
        AssertBoardLocked()
    End Sub

    <Fact>
    Public Sub Countdown_Changes_Colour_And_Tests_The_Guess_At_Zero()
        StartGame(Game.Difficult, 1, 2, 3, 4)
        ' Each tick takes one off the bar, so 50 ticks take it from 100 to 50 and turn the bottom
        ' colour orange. At 25 it turns red.
        Tick(Game, 50)
        Assert.Equal(50, Game.SPB.Value)
        Assert.Equal(Color.FromArgb(192, 64, 0), Game.SPB.ProgressBarBottomColor)
        Tick(Game, 25)
        Assert.Equal(Color.FromArgb(192, 0, 0), Game.SPB.ProgressBarBottomColor)
        Tick(Game, 25)
        'The guess is tested as it stands, its empty pegs taking the selected colour
        Assert.Equal({Color.HotPink, Color.HotPink, Color.HotPink, Color.HotPink}, Row(Game, "Guess1"))
        Assert.Equal(Color.Red, Game.Indicator11.FillColor)
        Assert.Equal(2, Game.Current_Try)
        ' The next try gets a full bar again in its starting colours.
        Assert.Equal(100, Game.SPB.Value)
        Assert.Equal(Color.Lime, Game.SPB.ProgressBarTopColor)
    End Sub

    <Fact>
    Public Sub Give_Up_Reveals_The_Code()
        StartGame(Game.Fiendish, 9, 8, 7, 6)
        Game.GiveUp.PerformClick()
        Assert.Equal("Sorry you gave up - better luck next time", Game.Message.Text)
        Assert.Equal({Color.White, Color.Purple, Color.DarkBlue, Color.CadetBlue}, Row(Game, "Code"))
        Assert.True(Game.Instructions.Visible)
        AssertBoardLocked()
    End Sub

    <Fact>
    Public Sub Play_Again_Resets_The_Board()
        StartGame(Game.Easy, 1, 2, 3, 4)
        ' The miss comes first, so Restart must clear more than one row and the attempt count.
        Guess(Game, 1, 3, 2, 5)
        Guess(Game, 1, 2, 3, 4)
        Game.Restart.PerformClick()
        Assert.Equal({Grey, Grey, Grey, Grey}, Row(Game, "Guess1"))
        Assert.Equal({Grey, Grey, Grey, Grey}, Row(Game, "Indicator1"))
        ' An indicator is back to its Central gradient, as on a fresh board.
        Assert.Equal(Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central, Game.Indicator11.FillGradientStyle)
        Assert.Equal({Color.LightGray, Color.LightGray, Color.LightGray, Color.LightGray}, Row(Game, "Code"))
        Assert.Equal(1, Game.Current_Try)
        Assert.Equal({0, 0, 0, 0}, Game.Tries.Skip(1))
        Assert.True(Game.Start.Visible AndAlso Game.Instructions.Visible AndAlso Game.PlayModeBox.Visible)
        Assert.True(Game.Colour1.Enabled AndAlso Game.Guess1.Enabled)
        Assert.False(Game.Restart.Visible)
    End Sub

    <Fact>
    Public Sub Instructions_Hide_The_Game_And_Bring_The_Same_Game_Back()
        ' Back on Instructions_Form shows the project's default Code_Breaker_Form instance, not
        ' this test's Game, so that instance is driven here and disposed at the end.
        Dim Main_Window As Code_Breaker_Form = Global.Code_Breaker.My.MyProject.Forms.Code_Breaker_Form
        Main_Window.Show()
        Main_Window.Fiendish.PerformClick()
        ' The code is copied before Instructions is clicked, so the check after Back shows the
        ' same game returned rather than a new code.
        Dim Code() As Integer = CType(Main_Window.Codes.Clone(), Integer())

        Main_Window.Instructions.PerformClick()
        Dim Rules As Instructions_Form = Global.Code_Breaker.My.MyProject.Forms.Instructions_Form
        Assert.True(Rules.Visible)
        Assert.False(Main_Window.Visible)

        Rules.Back.PerformClick()
        Assert.True(Main_Window.Visible)
        Assert.Same(Main_Window, Global.Code_Breaker.My.MyProject.Forms.Code_Breaker_Form)
        Assert.Equal(2, Main_Window.Play_Mode)
        Assert.Equal(Code, Main_Window.Codes)
        Main_Window.Dispose()
    End Sub

    <Fact>
    Public Sub Easy_Refuses_An_Incomplete_Guess()
        StartGame(Game.Easy, 1, 2, 3, 4)
        ' Zeros leave input columns 2 and 4 unset, so Try It refuses the guess. Board row 1 stays
        ' empty and the try count does not move.
        Guess(Game, 1, 0, 3, 0)
        Assert.Equal("Please select all 4 colours", Game.Message.Text)
        Assert.Equal({Grey, Grey, Grey, Grey}, Row(Game, "Guess1"))
        Assert.Equal(1, Game.Current_Try)
    End Sub

    <Theory>
    <InlineData(1, 1, 1, 1, 2, 0)>
    <InlineData(2, 2, 1, 1, 0, 3)>
    <InlineData(1, 3, 5, 2, 1, 2)>
    Public Sub Each_Code_Peg_Scores_Once(ByVal G1 As Integer, ByVal G2 As Integer, ByVal G3 As Integer, ByVal G4 As Integer, ByVal Reds As Integer, ByVal Whites As Integer)
        ' Code 1,1,2,3 holds a repeated colour. Guess 1,1,1,1 gives 2 reds, and its other 1s find
        ' none left. Guess 2,2,1,1 gives no reds and 3 whites, since the code's single 2 is
        ' matched only once. Guess 1,3,5,2 gives 1 red and whites for 3 and 2.
        StartGame(Game.Easy, 1, 1, 2, 3)
        Guess(Game, G1, G2, G3, G4)
        ' Indicators list reds first, then whites, then empty pegs, so for 1 red and 2 whites the
        ' expected row is Red, White, White, Grey.
        Dim Expected() As Color = Enumerable.Repeat(Color.Red, Reds).Concat(Enumerable.Repeat(Color.White, Whites)).Concat(Enumerable.Repeat(Grey, 4 - Reds - Whites)).ToArray()
        Assert.Equal(Expected, Row(Game, "Indicator1"))
        Assert.Equal(Reds & " right colour right place, " & Whites & " right colour wrong place", Game.Message.Text)
    End Sub

    <Fact>
    Public Sub Win_After_A_Miss_Counts_The_Attempts()
        StartGame(Game.Easy, 4, 4, 4, 4)
        Guess(Game, 1, 1, 1, 1)
        ' The second try wins, so the message counts 2 attempts and indicator row 2 is all red.
        Guess(Game, 4, 4, 4, 4)
        Assert.Equal("Well Done! - You cracked it in 2 attempts", Game.Message.Text)
        Assert.Equal({Color.Red, Color.Red, Color.Red, Color.Red}, Row(Game, "Indicator2"))
    End Sub

End Class
