<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Code_Breaker_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs InitializeComponent as the constructor's only step, so any setup that touches the
    ''' WithEvents fields declared below belongs after that call. Field initializers such as the
    ''' colour values run before this body, so they are already set when InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this method by default. The disposing flag
    ''' separates an explicit Dispose call (True) from finalization (False); only the True path
    ''' touches the managed components container.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the container throws, so the
        ' form's own handle and resources are still released.
        Try
            ' components stays Nothing when the form has no container-owned components. The
            ' AndAlso short-circuit avoids a NullReferenceException in that case and skips the
            ' call entirely on the finalizer path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The same disposing flag is passed on so the base Form applies the same managed or
            ' unmanaged choice.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Holds non-visual components created for the form. It is released only through the Dispose
    ''' override above.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents fields let handler methods in other parts of this partial class attach
    ''' with Handles clauses. Reassigning one of these fields moves those handlers to the new
    ''' object.
    ''' </summary>
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Indicator41 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator42 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator44 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator43 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess43 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess44 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess42 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess41 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess31 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess32 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess34 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess33 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator33 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator34 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator32 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator31 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator11 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator12 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator14 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator13 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess13 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess14 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess12 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess11 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess21 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess22 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess24 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess23 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator23 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator24 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator22 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Indicator21 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents RectangleShape8 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape9 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape10 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape11 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Code3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Code4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Code2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Code1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents RectangleShape13 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RectangleShape14 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Guess1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Guess3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents SelectedColour As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Colour9 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Colour8 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Colour7 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Colour6 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Colour5 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Colour4 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Colour3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Colour2 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Colour1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents RectangleShape15 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Message As System.Windows.Forms.Label
    Friend WithEvents Instructions As System.Windows.Forms.Button
    Friend WithEvents RectangleShape16 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape17 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape18 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape19 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape29 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape20 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape21 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape22 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape23 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape24 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape25 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape26 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape27 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape28 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape30 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Start As System.Windows.Forms.Button
    ''' <summary>
    ''' This field named Timer has the fully qualified type System.Windows.Forms.Timer, whose Tick
    ''' events are raised on the UI thread, so its handlers may touch these controls directly.
    ''' </summary>
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents PlayModeBox As System.Windows.Forms.GroupBox
    Friend WithEvents Fiendish As System.Windows.Forms.RadioButton
    Friend WithEvents Difficult As System.Windows.Forms.RadioButton
    Friend WithEvents Easy As System.Windows.Forms.RadioButton
    Friend WithEvents ModeMessage As System.Windows.Forms.Label
    Friend WithEvents SPB As SmoothProgressBar.SmoothProgressBar
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    'Declares the colours used
    Public PINK As System.Drawing.Color = Color.HotPink
    ''' <summary>
    ''' These are ordinary Public fields, not constants, so any code holding the form can reassign
    ''' them. Several names differ from the colour they hold: PALE_BLUE is CadetBlue, GREY is
    ''' DarkGray, SAGE is Teal and PINK is HotPink, so go by the value, not the name.
    ''' </summary>
    Public RED As System.Drawing.Color = Color.Red
    Public GREEN As System.Drawing.Color = Color.Green
    Public YELLOW As System.Drawing.Color = Color.Yellow
    Public DARK_BLUE As System.Drawing.Color = Color.DarkBlue
    Public PURPLE As System.Drawing.Color = Color.Purple
    Public PALE_BLUE As System.Drawing.Color = Color.CadetBlue
    Public WHITE As System.Drawing.Color = Color.White
    Public ORANGE As System.Drawing.Color = Color.Orange
    Public LIGHT_GREY As System.Drawing.Color = Color.LightGray
    Public GREY As System.Drawing.Color = Color.DarkGray
    Public SAGE As System.Drawing.Color = Color.Teal

    'Declares the variables to be used in program
    Public Current_Colour As Integer
    ''' <summary>
    ''' Integer fields start at 0 until assigned, so Current_Colour, Current_Try, Play_Mode and
    ''' New_Width all read 0 before any code sets them.
    ''' </summary>
    Public Current_Try As Integer
    Public Play_Mode As Integer
    Public New_Width As Integer
    ''' <summary>
    ''' In VB the number in parentheses is the upper bound, not the length. Codes(4) and Tries(4)
    ''' each hold five elements, indexes 0 to 4, all starting at 0. Code that uses only 1 to 4
    ''' leaves index 0 unused, and an index of 5 throws IndexOutOfRangeException.
    ''' </summary>
    Public Codes(4) As Integer
    Public Tries(4) As Integer
    ''' <summary>
    ''' Colours(9) has ten slots, indexes 0 through 9, and every slot starts as Color.Empty. Nothing
    ''' here fills it from the named colour fields above, so any slot that is read before it is
    ''' assigned gives Color.Empty, not a real colour.
    ''' </summary>
    Public Colours(9) As System.Drawing.Color
    ''' <summary>
    ''' Declared As Object, so Bar can hold a value of any type. Callers must cast it or rely on
    ''' late binding, and a wrong type surfaces only at run time.
    ''' </summary>
    Public Bar As Object

End Class
