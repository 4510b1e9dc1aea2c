' A calculator form that builds a number digit by digit in the txtInput display and folds each
' entry into a running total. Digit buttons and their keys call the same Sub, which either appends
' to the display or replaces it, depending on inputStatus. Operator Subs either store the first
' operand in valHolder1 or, when an operation is already pending in calcFunc, call CalculateTotals
' to apply that operation first. Operations run strictly left to right with no precedence, so 2 +
' 3 × 4 = gives 20. Mouse releases return focus to the form, whose KeyUp handler maps keys onto
' the same Subs.
Imports DevExpress.XtraEditors

Public Class Form1
    ''' <summary>
    ''' Left operand and running total; each CalculateTotals overwrites it with the result, and
    ''' ClearAll sets it to zero.
    ''' </summary>
    Private valHolder1 As Double
    ''' <summary>
    ''' Right operand of the most recent CalculateTotals, read from the display at that moment.
    ''' </summary>
    Private valHolder2 As Double
    ''' <summary>
    ''' Reset to False whenever a new number starts or a point is backspaced away; DecimalSub
    ''' decides from the display text, not from this flag.
    ''' </summary>
    Private hasDecimal As Boolean
    ''' <summary>
    ''' True means a digit appends to the display; False means the next digit replaces it, which is
    ''' the state after a result, a square root, an inverse or a lone zero.
    ''' </summary>
    Private inputStatus As Boolean 'used to check if it is the first number entered.
    Private clearText As Boolean 'used to check if first number is entered.
    ''' <summary>
    ''' Holds "Add", "Subtract", "Multiply", "Divide" or "PowerOf" while an operation waits for its
    ''' right operand; it starts as Nothing, which VB string comparison treats as equal to
    ''' String.Empty, so the first operator press takes the store branch.
    ''' </summary>
    Private calcFunc As String ' used to check what operation you will perform.

    Private Sub cmd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd1.Click
        OneSub()
    End Sub
    ''' <summary>
    ''' Called by both the button click and the 1 key, and the other digit Subs follow the same
    ''' pattern using their button's caption. Example: "12" with inputStatus True becomes "123",
    ''' while after a result "15" (inputStatus False) pressing 3 gives "3".
    ''' </summary>
    Public Sub OneSub()
        If inputStatus = True Then
            txtInput.Text &= Me.cmd1.Text
        Else
            Me.txtInput.Text = Me.cmd1.Text
            inputStatus = True
        End If

    End Sub

    Private Sub cmd2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2.Click
        TwoSub()
    End Sub
    Public Sub TwoSub()
        If inputStatus = True Then
            txtInput.Text &= Me.cmd2.Text
        Else
            Me.txtInput.Text = Me.cmd2.Text
            inputStatus = True
        End If

    End Sub

    Private Sub cmd3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd3.Click
        ThreeSub()
    End Sub

    Public Sub ThreeSub()
        If inputStatus = True Then
            txtInput.Text &= Me.cmd3.Text
        Else
            Me.txtInput.Text = Me.cmd3.Text
            inputStatus = True
        End If

    End Sub

    Private Sub cmd4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd4.Click
        FourSub()
    End Sub
    Public Sub FourSub()
        If inputStatus = True Then
            txtInput.Text &= Me.cmd4.Text
        Else
            Me.txtInput.Text = Me.cmd4.Text
            inputStatus = True
        End If

    End Sub

    Private Sub cmd5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd5.Click
        FiveSub()
    End Sub
    Public Sub FiveSub()
        If inputStatus = True Then
            txtInput.Text &= Me.cmd5.Text
        Else
            Me.txtInput.Text = Me.cmd5.Text
            inputStatus = True
        End If

    End Sub

    Private Sub cmd6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd6.Click
        SixSub()
    End Sub
    Public Sub SixSub()
        If inputStatus = True Then
            txtInput.Text &= Me.cmd6.Text
        Else
            Me.txtInput.Text = Me.cmd6.Text
            inputStatus = True
        End If

    End Sub

    Private Sub cmd7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd7.Click
        SevenSub()
    End Sub
    Public Sub SevenSub()
        If inputStatus = True Then
            txtInput.Text &= Me.cmd7.Text
        Else
            Me.txtInput.Text = Me.cmd7.Text
            inputStatus = True
        End If

    End Sub



    Private Sub cmd8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd8.Click
        EightSub()
    End Sub
    Public Sub EightSub()
        If inputStatus = True Then
            txtInput.Text &= Me.cmd8.Text
        Else
            Me.txtInput.Text = Me.cmd8.Text
            inputStatus = True
        End If

    End Sub

    Private Sub cmd9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd9.Click
        NineSub()
    End Sub
    Public Sub NineSub()
        If inputStatus = True Then
            txtInput.Text &= Me.cmd9.Text
        Else
            Me.txtInput.Text = Me.cmd9.Text
            inputStatus = True
        End If

    End Sub

    Private Sub cmd0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd0.Click
        ZeroSub()
    End Sub
    ''' <summary>
    ''' Zero is appended only to a number being entered; otherwise it is shown alone and left
    ''' for the next digit to replace, so a number never starts with a leading zero.
    ''' </summary>
    Public Sub ZeroSub()
        ' Right after an operator the display is empty, so zero takes the else branch and stays
        ' replaceable.
        If inputStatus = True AndAlso txtInput.Text.Length >= 1 Then
            txtInput.Text &= Me.cmd0.Text
        Else
            Me.txtInput.Text = Me.cmd0.Text
            inputStatus = False
        End If
    End Sub

    Private Sub cmdDecimal_Click() Handles cmdDecimal.Click
        DecimalSub()
    End Sub
    Public Sub DecimalSub() ' Decimal button to add decimal to your number input
        ' A shown result or an empty display starts a new number at "0", so the display never
        ' holds a lone point. The point is the one CDbl reads in the current culture.
        Dim strPoint As String = Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator
        If inputStatus = False OrElse txtInput.Text.Length = 0 Then
            txtInput.Text = "0"
            inputStatus = True
        End If
        ' InStr is 1-based and returns 0 when the separator is absent, so "12" becomes "12." while
        ' "12.5" is left unchanged.
        If InStr(txtInput.Text, strPoint) > 0 Then ' you can use only 1 decimal in your input.. so if there is 1 ignore this button...
        Else
            txtInput.Text &= strPoint ' but if there is no 1 yet @ your input.. add . in your input
        End If
    End Sub
    Private Sub cmdDecimalold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If inputStatus = True Then
            If hasDecimal = False Then
                If txtInput.Text.Length > 0 Then
                    If txtInput.Text <> "0" Then
                        txtInput.Text &= Me.cmdDecimal.Text
                        hasDecimal = True
                    End If
                Else
                    txtInput.Text = "0."
                End If
            End If
        End If

    End Sub
    Private Sub cmdDecimalnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If inputStatus = True Then
            If hasDecimal = False Then
                txtInput.Text &= Me.cmdDecimal.Text
                hasDecimal = True
                If txtInput.Text = "0" Then
                    txtInput.Text = "0" & cmdDecimal.Text
                End If
            End If
        End If

    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Addsub()
    End Sub
    ''' <summary>
    ''' An empty display, as after a second operator press in a row, does nothing. With no pending
    ''' operation the display becomes valHolder1 and is cleared for the right operand; otherwise the
    ''' pending operation is applied first, so 2 + 3 + shows 5. CDbl throws InvalidCastException if
    ''' the display is not a number in the current culture.
    ''' </summary>
    Public Sub Addsub()
        If txtInput.Text.Length <> 0 Then
            If calcFunc = String.Empty Then
                valHolder1 = CDbl(txtInput.Text)
                txtInput.Text = String.Empty
            Else
                CalculateTotals()
            End If
            ' Set only after CalculateTotals, which still needs the previous operation name to
            ' compute.
            calcFunc = "Add"
            hasDecimal = False

        End If
    End Sub

    Private Sub cmdsubtract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubtract.Click

        SubtractSub()

    End Sub

    ''' <summary>
    ''' Same flow as Addsub; the pending operation runs first, so 10 + 4 − shows 14 before Subtract
    ''' becomes pending.
    ''' </summary>
    Public Sub SubtractSub()
        If txtInput.Text.Length <> 0 Then
            If calcFunc = String.Empty Then
                valHolder1 = CDbl(txtInput.Text)
                txtInput.Text = String.Empty
            Else
                CalculateTotals()
            End If
            calcFunc = "Subtract"
            hasDecimal = False

        End If
    End Sub
    Private Sub cmdMultiply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMultiply.Click
        MultiplySub()
    End Sub
    ''' <summary>
    ''' Same flow as Addsub; because the earlier operation runs first, 2 + 3 × 4 = gives 20, not 14.
    ''' </summary>
    Public Sub MultiplySub()
        If txtInput.Text.Length <> 0 Then
            If calcFunc = String.Empty Then
                valHolder1 = CDbl(txtInput.Text)
                txtInput.Text = String.Empty
            Else
                CalculateTotals()
            End If
            calcFunc = "Multiply"
            hasDecimal = False
        End If

    End Sub
    Private Sub cmdDivide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDivide.Click
        DivideSub()
    End Sub
    ''' <summary>
    ''' Same flow as Addsub. Division is on Double, so a zero divisor yields Infinity or NaN in
    ''' CalculateTotals rather than an exception.
    ''' </summary>
    Public Sub DivideSub()
        If txtInput.Text.Length <> 0 Then
            If calcFunc = String.Empty Then
                valHolder1 = CDbl(txtInput.Text)
                txtInput.Text = String.Empty
            Else
                CalculateTotals()
            End If
            calcFunc = "Divide"
            hasDecimal = False
        End If
    End Sub

    Private Sub cmdInverse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInverse.Click
        ' Replaces the display with 1/x without touching valHolder1 or calcFunc, so 10 + 4 1/x =
        ' gives 10.25. A zero display gives Infinity, since Double division does not throw.
        If txtInput.Text.Length <> 0 Then
            txtInput.Text = 1 / CDbl(txtInput.Text)
            inputStatus = False
        End If
    End Sub

    Private Sub cmdEqual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEqual.Click
        EqualsSub()
    End Sub
    Public Sub EqualsSub()
        ' Equals does nothing while no operation is pending.
        If txtInput.Text.Length <> 0 AndAlso calcFunc <> String.Empty Then
            CalculateTotals()
            ' With the operation cleared, the next operator press stores the shown result as a
            ' fresh left operand instead of computing again.
            calcFunc = String.Empty
            hasDecimal = False
        End If

    End Sub

    Private Sub cmdPlusMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPlusMinus.Click
        ' Negates in place and leaves inputStatus as is, so while typing, "5" becomes "-5" and a
        ' further 3 gives "-53".
        If txtInput.Text.Length <> 0 Then
            txtInput.Text = CDbl(txtInput.Text) * -1
        End If
    End Sub

    Private Sub cmdPowerOf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPowerOf.Click
        ' Same flow as Addsub using Double exponentiation: 2, PowerOf, 10, = gives 1024.
        If txtInput.Text.Length <> 0 Then
            If calcFunc = String.Empty Then
                valHolder1 = CDbl(txtInput.Text)
                txtInput.Text = String.Empty
            Else
                CalculateTotals()
            End If
            calcFunc = "PowerOf"
            hasDecimal = False
        End If

    End Sub

    Private Sub cmdSqrRoot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSqrRoot.Click
        ' Applies immediately to the display, like inverse, and leaves any pending operation in
        ' place; Math.Sqrt returns NaN for a negative value, so -9 shows NaN.
        If txtInput.Text.Length <> 0 Then
            txtInput.Text = Math.Sqrt(CDbl(txtInput.Text))
            hasDecimal = False
            inputStatus = False
        End If
    End Sub

    Private Sub cmdBackspace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBackspace.Click
        BackspaceSub()
    End Sub
    ''' <summary>
    ''' Removes the last character. On a result inputStatus stays False, so after "15" becomes "1"
    ''' the next digit replaces it.
    ''' </summary>
    Public Sub BackspaceSub()
        Dim strTmp As String
        If txtInput.Text.Length > 0 Then
            strTmp = txtInput.Text(txtInput.Text.Length - 1) 'Capture last value to test if it's a decimal point.
            If strTmp = "." Then
                hasDecimal = False
            End If
            txtInput.Text = txtInput.Text.Remove(txtInput.Text.Length - 1, 1)
        End If


    End Sub
    Private Sub cmdClearEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearEntry.Click
        ClearEntrySub()
    End Sub
    ''' <summary>
    ''' Clears only the display; valHolder1 and calcFunc survive, so 5 + 7, clear entry, 3 = gives
    ''' 8.
    ''' </summary>
    Public Sub ClearEntrySub()
        txtInput.Text = String.Empty
        hasDecimal = False

    End Sub
    Private Sub cmdClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdClearAll.Click
        ClearAll()
    End Sub

    ''' <summary>
    ''' Resets the totals and the pending operation but not inputStatus; with an empty display, the
    ''' next digit ends up alone either way.
    ''' </summary>
    Public Sub ClearAll()
        txtInput.Text = String.Empty
        valHolder1 = 0
        valHolder2 = 0
        calcFunc = String.Empty
        hasDecimal = False

    End Sub
    ''' <summary>
    ''' Reads the right operand from the display, applies calcFunc to valHolder1 in place and shows
    ''' the result. Example: valHolder1 = 2, calcFunc "Multiply" and display "4" give 8. An
    ''' unmatched calcFunc leaves valHolder1 as is and simply shows it.
    ''' </summary>
    Private Sub CalculateTotals()
        valHolder2 = CDbl(txtInput.Text) ' Second Entry of number
        Select Case calcFunc 'Calculate...Total of the values
            Case "Add"
                valHolder1 += valHolder2
            Case "Subtract"
                valHolder1 -= valHolder2
            Case "Divide"
                valHolder1 /= valHolder2
            Case "Multiply"
                valHolder1 *= valHolder2
            Case "PowerOf"
                valHolder1 ^= valHolder2
        End Select
        ' The implicit Double-to-String conversion formats with the current culture, matching what
        ' CDbl reads back on the next operation.
        txtInput.Text = valHolder1 ' Assign your Answer/Total to Your Text Box Display
        ' Makes the next digit start a new number instead of appending to the result.
        inputStatus = False
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        hasDecimal = False 'at first has no decimal ( 1= yes and 0 = No)
        ' With inputStatus True, the first digit appends to whatever the display holds.
        inputStatus = True 'input like 999 or 888 w/o decimal
        txtInput.Focus()
    End Sub
    ''' <summary>
    ''' Handles key releases from both the form and the display, routing each key to the same Sub as
    ''' its button.
    ''' </summary>
    Private Async Sub Form1_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyUp, txtInput.KeyUp
        Const CTRL As Keys = Keys.Control
        Const CTRLALT As Keys = Keys.Control Or Keys.Alt

        ' These are exact comparisons, so only plain Ctrl or Ctrl+Alt combinations are skipped;
        ' Shift alone still passes through.
        If (Control.ModifierKeys = CTRL) Then Exit Sub '<--CTRL pressed with some other key
        If (Control.ModifierKeys = CTRLALT) Then Exit Sub '<--CTRL+ALT pressed with some other key

        ' Select Case runs only the first Case that matches, so Shift+8 is kept out of the digit
        ' case to reach Multiply.
        Select Case e.KeyCode 'Select your numbers and symbol(operator)
            Case Keys.D1, Keys.NumPad1
                OneSub()
            Case Keys.D2, Keys.NumPad2
                TwoSub()
            Case Keys.D3, Keys.NumPad3
                ThreeSub()
            Case Keys.D4, Keys.NumPad4
                FourSub()
            Case Keys.D5, Keys.NumPad5
                FiveSub()
            Case Keys.D6, Keys.NumPad6
                SixSub()
            Case Keys.D7, Keys.NumPad7
                SevenSub()
            ' With Shift held, this case value becomes Keys.None, which the D8 code never equals,
            ' so control falls past it to the Multiply case.
            Case If(e.Shift, Keys.None, Keys.D8), Keys.NumPad8
                EightSub()
            Case Keys.D9, Keys.NumPad9
                NineSub()
            Case Keys.D0, Keys.NumPad0
                ZeroSub()
            Case Keys.Decimal, Keys.OemPeriod
                DecimalSub()
            ' Oemplus and OemMinus are matched whether or not Shift is held.
            Case Keys.Add, Keys.Oemplus
                Addsub()
            Case Keys.Subtract, Keys.OemMinus
                SubtractSub()
            Case Keys.Multiply, Keys.D8
                MultiplySub()
            Case Keys.Divide, Keys.OemQuestion
                DivideSub()
            Case Keys.Back
                ' Exit Select leaves the Select Case without running BackspaceSub, so the
                ' character is not removed a second time.
                If (sender Is txtInput) Then Exit Select '<--Ignore Backspace if you are currently typing in the Textbox. The Textbox will handle that.
                BackspaceSub()
            Case Keys.Enter
                EqualsSub()
            ' C, Delete and Escape all clear only the current entry; no key in this Select calls
            ' ClearAll.
            Case Keys.Delete, Keys.C, Keys.Escape
                ClearEntrySub()
        End Select
    End Sub

    ''' <summary>
    ''' Returns focus to the form after each mouse release on a button or the display; the form is
    ''' one of the sources Form1_KeyUp listens to.
    ''' </summary>
    Public Sub Buttons_MouseUp() Handles cmd1.MouseUp, cmd2.MouseUp, cmd3.MouseUp, cmd4.MouseUp, cmd5.MouseUp, _
    cmd6.MouseUp, cmd7.MouseUp, cmd8.MouseUp, cmd9.MouseUp, cmd0.MouseUp, cmdPlusMinus.MouseUp, cmdDecimal.MouseUp, _
    cmdAdd.MouseUp, cmdSubtract.MouseUp, cmdMultiply.MouseUp, cmdDivide.MouseUp, cmdPowerOf.MouseUp, cmdSqrRoot.MouseUp, _
    cmdInverse.MouseUp, cmdEqual.MouseUp, cmdBackspace.MouseUp, cmdClearEntry.MouseUp, CmdClearAll.MouseUp, _
    txtInput.Properties.MouseUp, txtInput.MouseUp
        Me.Focus()
        MyBase.Focus()
    End Sub

    Private Sub txtInput_EditValueChanged(sender As Object, e As EventArgs) Handles txtInput.EditValueChanged
        ' Mirrors every display change, including results and clears, into Label1.
        Label1.Text = txtInput.Text
    End Sub
End Class
