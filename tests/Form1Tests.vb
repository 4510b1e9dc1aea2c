Imports System.Reflection
Imports Rich_Calculator.CsWinFormsBlackApp

' Works the real Form1 as a user does: its buttons are clicked and its keys released, and the
' display, Label1, is read back.
Public Class Form1Tests

    Private Shared Sub Raise(target As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ' Clicks the buttons with these captions in turn on a new Form1 and returns its display.
    Private Shared Function Clicked(ParamArray captions() As String) As String
        Using form As New Form1()
            form.Show()
            For Each caption In captions
                Raise(form.Controls.OfType(Of Button)().Single(Function(b) b.Text = caption), "OnClick", EventArgs.Empty)
            Next
            Return form.Controls("Label1").Text
        End Using
    End Function

    ' Releases these keys in turn on a new Form1 and returns its display.
    Private Shared Function Typed(ParamArray keys() As Keys) As String
        Using form As New Form1()
            form.Show()
            For Each key In keys
                Raise(form, "OnKeyUp", New KeyEventArgs(key))
            Next
            Return form.Controls("Label1").Text
        End Using
    End Function

    <Fact>
    Public Sub StartOpensTheWindowShowingZero()
        Dim title As String = Nothing, display As String = Nothing
        Dim closeIt As EventHandler =
            Sub()
                Dim form = Application.OpenForms(0)
                title = form.Text
                display = form.Controls("Label1").Text
                form.Close()
            End Sub
        AddHandler Application.Idle, closeIt
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        RemoveHandler Application.Idle, closeIt
        Assert.Equal("Rich Calculator", title)
        Assert.Equal("0", display)
    End Sub

    <Fact>
    Public Sub NumbersAreEntered()
        Assert.Equal("123", Clicked("1", "2", "3"))
        Assert.Equal("5.25", Clicked("5", ".", "2", ".", "5"))
        Assert.Equal("5", Clicked("0", "5"))
        Assert.Equal("2", Clicked(".", "+", "2", "="))
        ' The point is the one the current culture reads.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Assert.Equal("2,5", Clicked("1", ".", "5", "+", "1", "="))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub OperatorsWorkLeftToRightWithEquals()
        Assert.Equal("1024", Clicked("2", "x^", "1", "0", "="))
        Assert.Equal("20", Clicked("2", "+", "3", "*", "4", "="))
        Assert.Equal("2.5", Clicked("9", "-", "4", "/", "2", "="))
        Assert.Equal("0", Clicked("5", "*", "0", "="))
        Assert.Equal("0", Clicked("3", "-", "3", "*", "2", "="))
    End Sub

    <Fact>
    Public Sub OneOperandFunctions()
        Assert.Equal("3", Clicked("9", "√"))
        Assert.Equal("NaN", Clicked("9", "+/-", "√"))
        Assert.Equal("0.25", Clicked("4", "1/x"))
        Assert.Equal("-5", Clicked("5", "+/-"))
    End Sub

    <Fact>
    Public Sub EditingTheEntry()
        Assert.Equal("12", Clicked("1", "2", "3", "Backspace"))
        Assert.Equal("10", Clicked("9", "+", "4", "CE", "1", "="))
        Assert.Equal("2", Clicked("9", "+", "4", "C", "2", "="))
    End Sub

    <Fact>
    Public Sub KeyboardWorksTheCalculator()
        Assert.Equal("12", Typed(Keys.D9, Keys.Add, Keys.NumPad3, Keys.Enter))
        Assert.Equal("12", Typed(Keys.D3, Keys.D8 Or Keys.Shift, Keys.D4, Keys.Enter))
        Assert.Equal("3", Typed(Keys.D9, Keys.Subtract, Keys.D3, Keys.Multiply, Keys.D2, Keys.Divide, Keys.D4, Keys.Enter))
        Assert.Equal("1", Typed(Keys.D1, Keys.D2, Keys.Back))
        For Each clearKey In {Keys.Delete, Keys.C, Keys.Escape}
            Assert.Equal("", Typed(Keys.D5, clearKey))
        Next
    End Sub

    ' Holds down (keydown) or lets go of (keyup) these modifier keys through the X display, as a
    ' user does, and waits until the form has seen it.
    Private Shared Sub Press(form As Form, action As String, modifiers As String)
        Process.Start("xdotool", action & " --window " & form.Handle.ToString() & " " & modifiers).WaitForExit()
        Dim waited = Stopwatch.StartNew()
        While (Control.ModifierKeys = Keys.None) = (action = "keydown") AndAlso waited.ElapsedMilliseconds < 5000
            Application.DoEvents()
        End While
    End Sub

    <Fact>
    Public Sub KeysWithCtrlOrCtrlAltAreIgnored()
        For Each held In {"ctrl", "ctrl alt"}
            Using form As New Form1()
                form.Show()
                Press(form, "keydown", held)
                Assert.NotEqual(Keys.None, Control.ModifierKeys)
                Raise(form, "OnKeyUp", New KeyEventArgs(Keys.D5))
                Press(form, "keyup", held)
                Assert.Equal("0", form.Controls("Label1").Text)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub EmptyOrZeroStatesAreLeftAlone()
        ' = does nothing while no operation is pending.
        Assert.Equal("3", Clicked("3", "="))
        ' Operators and functions do nothing on the empty display an operator leaves.
        Assert.Equal("8", Clicked("5", "+", "√", "1/x", "+/-", "*", "3", "="))
        ' After =, the next digit starts a new number.
        Assert.Equal("4", Clicked("2", "+", "3", "=", "4"))
        Assert.Equal("0.5", Clicked("2", "+", "3", "=", ".", "5"))
    End Sub

End Class
