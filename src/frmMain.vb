' Runs a calculator form whose keys and keyboard shortcuts share one set of click handlers. Digit
' keys build the typed number in Register through Append_Digit. Operator keys store the running
' result in Work_Register and a pending operator code in Old_Op. DoOp applies that code when the
' next operator or = arrives, so a chain is evaluated left to right without precedence. The Finish
' flag makes the next digit or point start a new number, and Display_Value mirrors Label1 and
' feeds the memory, reciprocal, circle and random keys. Memories 4 and 5 are kept as text and
' shown in Label5 and Label6.
Imports System
Imports System.ComponentModel
Imports System.Windows.Forms


Public Class frmMain
    Inherits System.Windows.Forms.Form
    Public testitall As Integer = 5
    ''' <summary>
    ''' Names shown before each memory value, Mem_String1 in Label2 through Mem_String5 in Label6;
    ''' both clear-all keys restore these defaults.
    ''' </summary>
    Public Mem_String1 As String = "Memory 1"
    Public Mem_String2 As String = "Memory 2"
    Public Mem_String3 As String = "Memory 3"
    Public Mem_String4 As String = "Memory 4"
    Public Mem_String5 As String = "Memory 5"
    ''' <summary>
    ''' Memory contents are kept as text, and the memory keys read them with CDbl or numeric + and
    ''' -, so each must hold a number's string form.
    ''' </summary>
    Public Mem_Value1 As String = "0"
    Public Mem_Value2 As String = "0"
    Public Mem_Value3 As String = "0"
    Public Mem_Value4 As String = "0"
    Public Mem_Value5 As String = "0"
    ''' <summary>
    ''' The number being typed, or the right operand of the pending operator; after an operator it
    ''' keeps its value until the next digit or point replaces it.
    ''' </summary>
    Public Register As Double = 0
    ''' <summary>
    ''' From 1, the next digit goes after the decimal point. Each 1 above that counts a zero typed
    ''' after the point, which the Double in Register drops.
    ''' </summary>
    Public Decimal_Point As Integer = 0
    ''' <summary>
    ''' Set to 1 by operators, =, pi, random and a division error; the next digit or point then
    ''' resets Register and Decimal_Point before using them.
    ''' </summary>
    Public Finish As Integer = 0
    ''' <summary>
    ''' 1 from an operator press until a number is entered, so that a second operator in a row only
    ''' replaces the pending one.
    ''' </summary>
    Public New_Op As Integer = 0
    ''' <summary>
    ''' Pending operator code as DoOp reads it: 0 none, 1 add, 2 subtract, 3 multiply, 4 divide, 5
    ''' distance, 9 power.
    ''' </summary>
    Public Old_Op As Integer = 0
    ''' <summary>
    ''' Running result, the left operand that DoOp updates in place.
    ''' </summary>
    Public Work_Register As Double
    ''' <summary>
    ''' The value Label1 shows; = copies it into both registers, so a value shown only here becomes
    ''' the next operand.
    ''' </summary>
    Public Display_Value As Double
    Public Temp_Register As Double
    ''' <summary>
    ''' Counts circle key presses in a row; a digit, an applied operation or a clear key sets it
    ''' back to 0.
    ''' </summary>
    Public Doing_Circle As Double
    ''' <summary>
    ''' Scratch value that keeps the radius between the second and third circle press; the memory
    ''' swap keys also write it.
    ''' </summary>
    Public Temp_1 As Double
    Public Temp_2 As Double



    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()


    End Sub

    ''' <summary>
    ''' Maps keys to the on-screen buttons with PerformClick, so keyboard and mouse follow one code
    ''' path. Shift is tested first, so Shift+6 means power and Shift+5 percent rather than the
    ''' digits. Any key pressed with Shift or Control is marked handled even when no branch maps it.
    ''' </summary>
    Private Sub frmMain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Focus stays on Button22, the = key, so Enter, which no branch maps, clicks it.
        Button22.Focus()
        If ((Control.ModifierKeys And Keys.Shift) = Keys.Shift) Then
            e.Handled = True
            If (e.KeyCode = Keys.D6) Then
                Button13.PerformClick()
            ElseIf (e.KeyCode = Keys.D5) Then
                Button7.PerformClick()
            ElseIf (e.KeyCode = Keys.F5) Then
                Button57.PerformClick()
            ElseIf (e.KeyCode = Keys.F4) Then
                Button51.PerformClick()
            End If
        ElseIf ((Control.ModifierKeys And Keys.Control) = Keys.Control) Then
            e.Handled = True
            If (e.KeyCode = Keys.F5) Then
                Button54.PerformClick()
            ElseIf (e.KeyCode = Keys.F4) Then
                Button48.PerformClick()
            End If
        Else
            ' Without modifiers, F5 and F4 add the shown value to memories 5 and 4; Shift
            ' subtracts it and Control swaps it, as in the branches above.
            If (e.KeyCode = Keys.F5) Then
                e.Handled = True
                Button58.PerformClick()
            ElseIf (e.KeyCode = Keys.F4) Then
                e.Handled = True
                Button52.PerformClick()
            ElseIf (e.KeyCode = Keys.Escape) Then
                e.Handled = True
                Button8.PerformClick()
            ElseIf (e.KeyCode = Keys.D1) Or e.KeyCode = Keys.NumPad1 Then
                e.Handled = True
                Button18.PerformClick()
            ElseIf (e.KeyCode = Keys.D2) Or e.KeyCode = Keys.NumPad2 Then
                e.Handled = True
                Button17.PerformClick()
            ElseIf (e.KeyCode = Keys.D3) Or e.KeyCode = Keys.NumPad3 Then
                e.Handled = True
                Button16.PerformClick()
            ElseIf (e.KeyCode = Keys.D4) Or e.KeyCode = Keys.NumPad4 Then
                e.Handled = True
                Button12.PerformClick()
            ElseIf (e.KeyCode = Keys.D0) Or e.KeyCode = Keys.NumPad0 Then
                e.Handled = True
                Button24.PerformClick()
            ElseIf (e.KeyCode = Keys.D5) Or e.KeyCode = Keys.NumPad5 Then
                e.Handled = True
                Button11.PerformClick()
            ElseIf (e.KeyCode = Keys.D6) Or e.KeyCode = Keys.NumPad6 Then
                e.Handled = True
                Button10.PerformClick()
            ElseIf (e.KeyCode = Keys.D7) Or e.KeyCode = Keys.NumPad7 Then
                e.Handled = True
                Button1.PerformClick()
            ElseIf (e.KeyCode = Keys.D8) Or e.KeyCode = Keys.NumPad8 Then
                e.Handled = True
                Button2.PerformClick()
            ElseIf (e.KeyCode = Keys.D9) Or e.KeyCode = Keys.NumPad9 Then
                e.Handled = True
                Button3.PerformClick()
            ElseIf (e.KeyCode = Keys.Decimal) Then
                e.Handled = True
                Button23.PerformClick()
            ElseIf (e.KeyCode = Keys.Add) Then
                e.Handled = True
                Button4.PerformClick()
            ElseIf (e.KeyCode = Keys.X) Then
                e.Handled = True
                Button25.PerformClick()
            ElseIf (e.KeyCode = Keys.Z) Then
                e.Handled = True
                Button27.PerformClick()
            ElseIf (e.KeyCode = Keys.Subtract) Then
                e.Handled = True
                Button9.PerformClick()
            ElseIf (e.KeyCode = Keys.Multiply) Then
                e.Handled = True
                Button15.PerformClick()
            ElseIf (e.KeyCode = Keys.Divide) Then
                e.Handled = True
                Button21.PerformClick()
            ElseIf (e.KeyCode = Keys.C) Then
                e.Handled = True
                Button30.PerformClick()
            ElseIf (e.KeyCode = Keys.D) Then
                e.Handled = True
                Button29.PerformClick()
            ElseIf (e.KeyCode = Keys.R) Then
                e.Handled = True
                Button28.PerformClick()
            ElseIf (e.KeyCode = Keys.Back) Then
                e.Handled = True
                Button5.PerformClick()
            ElseIf (e.KeyCode = Keys.S) Then
                e.Handled = True
                Button13.PerformClick()
            ElseIf (e.KeyCode = Keys.P) Then
                e.Handled = True
                Button26.PerformClick()
            ElseIf (e.KeyCode = Keys.W) Then
                e.Handled = True
                Button14.PerformClick()
            ElseIf (e.KeyCode = Keys.M) Then
                e.Handled = True
                Button14.PerformClick()
            End If

        End If
    End Sub
    ''' <summary>
    ''' Digit keys share this pattern: Append_Digit returns the new number as text, the Double field
    ''' takes it back, and Display_Value follows so memory and function keys see the typed number.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Register = Append_Digit(7, Register)
        Label1.Text = CStr(Register)
        Display_Value = Register
    End Sub
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Register = Append_Digit(8, Register)
        Label1.Text = CStr(Register)
        Display_Value = Register
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Register = Append_Digit(9, Register)
        Label1.Text = CStr(Register)
        Display_Value = Register
    End Sub

    ''' <summary>
    ''' Operator pattern shared by -, *, /, dist and x^y: with nothing pending the typed number
    ''' becomes the running result, otherwise the pending operator is applied first, unless no number
    ''' was entered since it. Finish then makes the next digit start the second operand.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        Button22.Focus()
        ' 2 + 3 + shows 5: the second press finds Old_Op 1 and New_Op 0, adds 3 to Work_Register 2
        ' and leaves 1 pending again. 2 + + skips DoOp because New_Op is still 1.
        If (Old_Op = 0) Then Work_Register = Register Else If (New_Op = 0) Then DoOp(Register, Work_Register, Old_Op, 1)

        Finish = 1
        Old_Op = 1
        New_Op = 1


    End Sub
    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub


    ''' <summary>
    ''' Appends one digit to the typed number and returns it as a string, which callers convert back
    ''' to Double. It changes the Finish, Decimal_Point, Doing_Circle and New_Op fields.
    ''' </summary>
    Function Append_Digit(ByVal New_Digit, ByVal Register) As String
        Button22.Focus()

        Dim Temp_string As String
        ' The culture's decimal separator, which CStr writes and CDbl reads.
        Dim Decimal_Separator As String = Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator

        ' A digit starts the circle sequence again and gives a waiting operator its operand.
        Doing_Circle = 0
        New_Op = 0
        ' After an operator or result the digit replaces the number instead of extending it: after
        ' 5 + the key 3 gives 3, not 53. Inside this function Register is the argument, and the
        ' caller stores the returned value.
        If Finish = 1 Then
            Register = 0
            Decimal_Point = 0
            Finish = 0
        End If
        ' For whole-number entry the current value's text is used directly.
        Temp_string = Register

        ' From 10000000000000 up the digit is dropped and the value is returned unchanged, so a
        ' typed integer part has at most 14 digits.
        If Register < 10000000000000 Then
            If Decimal_Point >= 1 Then
                ' As a Decimal the text keeps out of E notation, so 0.00001 takes a further digit.
                Temp_string = CDec(Register)
                If InStr(1, Temp_string, Decimal_Separator) = 0 Then
                    Temp_string = Temp_string & Decimal_Separator
                End If
                ' The zeros counted in Decimal_Point go back in: 1.0 then 5 gives "1.05".
                Temp_string = Temp_string & StrDup(Decimal_Point - 1, "0"c)
                If New_Digit = 0 Then Decimal_Point = Decimal_Point + 1 Else Decimal_Point = 1
            End If
            ' Digits are joined as text, so 12 then 3 gives CDbl("123") = 123, and -12 then 3
            ' gives -123.
            Register = CDbl(Temp_string & CStr(New_Digit))
        Else
            Register = CDbl(Temp_string)
        End If
        ' The result is returned as text; the callers' Double assignment converts it back.
        Append_Digit = CStr(Register)
    End Function
    ''' <summary>
    ''' Applies an operator code to the Work_Register field with the passed value as the right
    ''' operand, and writes the result to Label1 and Display_Value. Inside, Register and Old_Op are
    ''' the arguments, not the fields. Callers do not read the Integer return value.
    ''' </summary>
    Function DoOp(ByVal Register, ByVal WorkRegister, ByVal Old_Op, ByVal New_Op) As Integer
        Button22.Focus()

        ' Any applied operation ends a circle sequence, so the next circle press counts as the
        ' first again.
        Doing_Circle = 0

        If (Old_Op = 1) Then
            Work_Register = Work_Register + Register
            Label1.Text = CStr(Work_Register)
            Display_Value = Work_Register
        End If
        If (Old_Op = 2) Then
            Work_Register = Work_Register - Register
            Label1.Text = CStr(Work_Register)
            Display_Value = Work_Register
        End If
        If (Old_Op = 3) Then
            Work_Register = Work_Register * Register
            Label1.Text = CStr(Work_Register)
            Display_Value = Work_Register
        End If
        If (Old_Op = 4) Then
            ' A zero divisor shows Error instead of a result, zeroes the running result and sets
            ' Finish so the next digit starts fresh; the caller still sets the next pending
            ' operator.
            If (Register <> 0) Then
                Work_Register = Work_Register / Register
                Label1.Text = CStr(Work_Register)
                Display_Value = Work_Register
            Else
                Work_Register = 0
                Register = 0
                Label1.Text = "Error"
                Display_Value = 0
                Finish = 1

            End If

        End If
        If (Old_Op = 5) Then
            ' Distance of the two operands: 3 dist 4 gives (9 + 16) ^ 0.5 = 5.
            Work_Register = (Work_Register ^ 2 + Register ^ 2) ^ 0.5
            Label1.Text = CStr(Work_Register)
            Display_Value = Work_Register
        End If
        If (Old_Op = 6) Then
            Temp_2 = 0

            For Temp_1 = 0 To CInt(Work_Register)
            Next

            Work_Register = Temp_2
            Label1.Text = CStr(Work_Register)
            Display_Value = Work_Register

        End If
        If (Old_Op = 9) Then
            ' 2 x^y 3 gives 8, and a negative base with a fractional exponent gives NaN.
            Work_Register = Work_Register ^ Register
            Label1.Text = CStr(Work_Register)
            Display_Value = Work_Register
        End If
    End Function
    Private Sub Button24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button24.Click
        Register = Append_Digit(0, Register)
        Label1.Text = CStr(Register)
        Display_Value = Register
    End Sub
    Private Sub Button23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button23.Click
        Button22.Focus()
        ' After a result, the point starts a new number: 2 + . 5 gives 2.5.
        If Finish = 1 Then
            Register = 0
            Decimal_Point = 0
            Finish = 0
        End If
        ' A second point keeps the zeros counted after the first.
        If Decimal_Point = 0 Then Decimal_Point = 1
    End Sub
    ''' <summary>
    ''' = applies the pending operator, or with none pending takes Register as the result, and then
    ''' leaves no operator pending, so pressing = again changes nothing.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button22.Click
        Button22.Focus()
        ' New_Op is not checked here, and Register still holds the first operand after an
        ' operator, so 2 + = gives 4.
        If (Old_Op = 0) Then Work_Register = Register Else DoOp(Register, Work_Register, Old_Op, 0)
        Finish = 1
        Old_Op = 0
        ' Both registers take the shown value, so 2 + 3 = * 4 = goes on from 5 to 20. A value that
        ' only the circle key put on display becomes the operand here.
        Register = Display_Value
        Work_Register = Display_Value
    End Sub

    Private Sub Button18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button18.Click
        Register = Append_Digit(1, Register)
        Label1.Text = CStr(Register)
        Display_Value = Register

    End Sub

    Private Sub Button17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button17.Click
        Register = Append_Digit(2, Register)
        Label1.Text = CStr(Register)
        Display_Value = Register
    End Sub

    Private Sub Button16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button16.Click
        Register = Append_Digit(3, Register)
        Label1.Text = CStr(Register)
        Display_Value = Register
    End Sub

    Private Sub Button12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button12.Click
        Register = Append_Digit(4, Register)
        Label1.Text = CStr(Register)
        Display_Value = Register
    End Sub

    Private Sub Button11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button11.Click
        Register = Append_Digit(5, Register)
        Label1.Text = CStr(Register)
        Display_Value = Register
    End Sub

    Private Sub Button10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button10.Click
        Register = Append_Digit(6, Register)
        Label1.Text = CStr(Register)
        Display_Value = Register
    End Sub
    ''' <summary>
    ''' Backspace edits the typed text and only while Finish is 0, so a result shown after an
    ''' operator or = is left as it is.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        Button22.Focus()
        If Finish = 0 Then

            If Register > 9 Then
                ' The last character is dropped: 123 becomes "12", which the Double assignment
                ' reads back as 12.
                Register = Strings.Left(CStr(Register), Len(CStr(Register)) - 1)
            Else
                ' A single digit, such as 7 or -7, becomes 0 rather than empty text or a lone minus.
                If Len(CStr(Math.Abs(Register))) = 1 Then
                    Register = 0
                Else
                    Register = Strings.Left(CStr(Register), Len(CStr(Register)) - 1)
                End If
            End If
            Label1.Text = CStr(Register)
            Display_Value = Register
            ' Decimal entry is switched off once no point remains, so 12.5 backspaced to 12 takes
            ' the next digit as 123. While one remains, no zero counted after it is left.
            If InStr(1, CStr(Register), Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator) = 0 Then
                Decimal_Point = 0
            Else
                Decimal_Point = 1
            End If

        End If
    End Sub
    ''' <summary>
    ''' Sign change acts on Register, which after an operator still holds the previous operand.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button27.Click
        Button22.Focus()
        Register = Register * -1
        Label1.Text = CStr(Register)
        Display_Value = Register
        ' Clearing New_Op counts the changed value as an entered operand, so the next operator
        ' applies the pending one with it; pi, reciprocal, root, percent, recall, swap and random
        ' do the same.
        New_Op = 0

    End Sub
    Private Sub Button26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button26.Click
        Button22.Focus()
        Register = 3.1415926535
        Label1.Text = CStr(Register)
        Display_Value = Register
        New_Op = 0
        Decimal_Point = 1
        ' Finish makes the next digit replace pi instead of extending its digits.
        Finish = 1

    End Sub
    Private Sub Button25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button25.Click
        Button22.Focus()
        ' Uses Display_Value, so it also acts on a shown result: 4 + 1 + shows 5, X then gives 0.2
        ' as the operand, and = gives 5.2. A zero gives an infinite Double.
        Register = 1 / Display_Value
        Label1.Text = CStr(Register)
        Display_Value = Register
        New_Op = 0
    End Sub
    ''' <summary>
    ''' Minus, times and divide follow the operator pattern of Button4 with codes 2, 3 and 4, so 2 +
    ''' 3 * 4 = gives 20, not 14.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.Click
        Button22.Focus()
        If (Old_Op = 0) Then Work_Register = Register Else If (New_Op = 0) Then DoOp(Register, Work_Register, Old_Op, 2)
        Finish = 1
        Old_Op = 2
        New_Op = 1
    End Sub
    Private Sub Button15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button15.Click
        Button22.Focus()

        If (Old_Op = 0) Then Work_Register = Register Else If (New_Op = 0) Then DoOp(Register, Work_Register, Old_Op, 3)
        Finish = 1
        Old_Op = 3
        New_Op = 1
    End Sub
    Private Sub Button21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button21.Click
        Button22.Focus()

        ' A zero divisor is caught only when this operator is applied by the next operator or =.
        If (Old_Op = 0) Then Work_Register = Register Else If (New_Op = 0) Then DoOp(Register, Work_Register, Old_Op, 4)
        Finish = 1
        Old_Op = 4
        New_Op = 1
    End Sub
    Private Sub Button19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button19.Click
        Button22.Focus()
        ' Takes the square root of Register, not Display_Value: 9 gives 3, and a negative value
        ' gives NaN.
        Register = Register ^ 0.5
        Label1.Text = CStr(Register)
        Display_Value = Register
        New_Op = 0

    End Sub
    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        Button22.Focus()
        ' Percent of the running result: 200 + 10 % gives 20 here and 220 after =. With no
        ' operator pending, Work_Register holds whatever the last operator, = or clear left.
        Register = Work_Register * (Register / 100)
        Label1.Text = CStr(Register)
        Display_Value = Register
        New_Op = 0


    End Sub
    ''' <summary>
    ''' Each press reads Display_Value and replaces it, starting from the first value as a radius.
    ''' Press 1 gives the circumference, press 2 gets the radius back from it and gives the area,
    ''' and press 3 works from that radius. For radius 1 the presses show 6.283185307, 3.1415926535
    ''' and 4.188790204666667, and a fourth press leaves the value unchanged.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button30.Click
        Button22.Focus()

        Doing_Circle = Doing_Circle + 1


        If Doing_Circle = 1 Then
            Display_Value = 2 * Display_Value * 3.1415926535
        End If
        If Doing_Circle = 2 Then
            ' The second press divides by the same constant and by 2 because Display_Value now
            ' holds the circumference, so the sequence is only right when it begins at press 1.
            Temp_1 = (Display_Value / 3.1415926535) / 2
            Display_Value = 3.1415926535 * (Temp_1 ^ 2)
        End If
        If Doing_Circle = 3 Then
            Display_Value = 4.188790204666667 * (Temp_1 ^ 3)
        End If
        ' Only the display changes: = later moves this value into Register, while an operator
        ' pressed directly uses the unchanged Register.
        Label1.Text = CStr(Display_Value)

    End Sub

    Private Sub Button29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button29.Click
        Button22.Focus()
        ' Distance uses code 5 with the same operator pattern as Button4.
        If (Old_Op = 0) Then Work_Register = Register Else If (New_Op = 0) Then DoOp(Register, Work_Register, Old_Op, 5)
        Finish = 1
        Old_Op = 5
        New_Op = 1
    End Sub

    Private Sub Button28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button28.Click
        ' Randomize seeds Rnd from the system timer, so results differ between runs.
        Randomize()
        Button22.Focus()
        ' Rnd is in [0, 1), so Display_Value 6 gives Int of 0 to 5.99 plus 1, a whole number from
        ' 1 to 6; a value of 0 always gives 1.
        Register = Int(Rnd() * Display_Value) + 1
        Label1.Text = CStr(Register)
        Display_Value = Register
        New_Op = 0
        Finish = 1

    End Sub
    ''' <summary>
    ''' Clears the registers, the pending operator and all five memories and restores the default
    ''' memory names.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button14.Click
        Button22.Focus()
        Doing_Circle = 0
        Register = 0
        Work_Register = 0
        Display_Value = 0
        Old_Op = 0
        Decimal_Point = 0
        Mem_Value1 = "0"
        Mem_Value2 = "0"
        Mem_Value3 = "0"
        Mem_Value4 = "0"
        Mem_Value5 = "0"
        Mem_String1 = "Memory 1"
        Mem_String2 = "Memory 2"
        Mem_String3 = "Memory 3"
        Mem_String4 = "Memory 4"
        Mem_String5 = "Memory 5"
        Label1.Text = CStr(Register)
        Label2.Text = Mem_String1 & ":" & Mem_Value1
        Label3.Text = Mem_String2 & ":" & Mem_Value2
        Label4.Text = Mem_String3 & ":" & Mem_Value3
        Label5.Text = Mem_String4 & ":" & Mem_Value4
        Label6.Text = Mem_String5 & ":" & Mem_Value5


    End Sub
    ''' <summary>
    ''' Clears only the five memories and their names; the registers, the display value and the
    ''' pending operator are kept.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button20.Click
        Button22.Focus()
        Mem_Value1 = "0"
        Mem_Value2 = "0"
        Mem_Value3 = "0"
        Mem_Value4 = "0"
        Mem_Value5 = "0"
        ' Each memory gets its own name back, so each label shows its own slot number again.
        Mem_String1 = "Memory 1"
        Mem_String2 = "Memory 2"
        Mem_String3 = "Memory 3"
        Mem_String4 = "Memory 4"
        Mem_String5 = "Memory 5"
        Label1.Text = CStr(Register)
        Label2.Text = Mem_String1 & ":" & Mem_Value1
        Label3.Text = Mem_String2 & ":" & Mem_Value2
        Label4.Text = Mem_String3 & ":" & Mem_Value3
        Label5.Text = Mem_String4 & ":" & Mem_Value4
        Label6.Text = Mem_String5 & ":" & Mem_Value5
    End Sub
    Private Sub Button8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
        Button22.Focus()
        Doing_Circle = 0
        ' Clearing has two stages: 5 + 3 Esc 4 = gives 9, because the first Esc clears only the
        ' entry. A second Esc, when the entry is already 0, also drops the running result and the
        ' pending operator.
        If Register <> 0 Then
            Register = 0
            Label1.Text = CStr(Register)
            Decimal_Point = 0
            Display_Value = 0
        Else
            Register = 0
            Work_Register = 0
            Old_Op = 0
            Decimal_Point = 0
            Display_Value = 0
            Label1.Text = CStr(Register)
        End If


    End Sub

    Private Sub Button13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button13.Click
        Button22.Focus()

        ' Power uses code 9 with the same operator pattern as Button4, and is reached by S or
        ' Shift+6.
        If (Old_Op = 0) Then Work_Register = Register Else If (New_Op = 0) Then DoOp(Register, Work_Register, Old_Op, 9)
        Finish = 1
        Old_Op = 9
        New_Op = 1

    End Sub
    Private Sub Button59_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim String_Input As String
        Button22.Focus()

        String_Input = InputBox("Name")

    End Sub
    Private Sub Button31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button31.Click
        MsgBox("Only Memories 4 and 5 are active on the free version of Multi Calc Written by Jane Doe Northwind Labs 2006")
    End Sub
    Private Sub Button58_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button58.Click
        Button22.Focus()
        ' Mem_Value5 is text, so + reads it as a number, adds the shown value and stores the sum
        ' back as text: "2" plus 3 becomes "5".
        Mem_Value5 = Mem_Value5 + Display_Value
        Label6.Text = Mem_String5 & ": " & Mem_Value5
    End Sub
    Private Sub Button56_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button56.Click
        Button22.Focus()
        ' Stores the shown value rather than Register, so a result or a circle value can be
        ' stored.
        Mem_Value5 = Display_Value
        Label6.Text = Mem_String5 & ": " & Mem_Value5
    End Sub
    Private Sub Button55_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button55.Click
        Button22.Focus()
        ' CDbl reads the stored text back using the current culture.
        Register = CDbl(Mem_Value5)
        Label1.Text = CStr(Register)
        Display_Value = Register
        New_Op = 0
    End Sub
    Private Sub Button57_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button57.Click
        Button22.Focus()
        Mem_Value5 = Mem_Value5 - Display_Value
        Label6.Text = Mem_String5 & ": " & Mem_Value5
    End Sub
    Private Sub Button54_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button54.Click
        Button22.Focus()
        ' Swaps memory 5 with Register, not Display_Value: Register 3 and memory "7" become 7 and
        ' "3". Temp_1 holds the old memory value while this happens.
        Temp_1 = CDbl(Mem_Value5)
        Mem_Value5 = CStr(Register)
        Register = Temp_1
        Display_Value = Register
        New_Op = 0
        Label6.Text = Mem_String5 & ": " & Mem_Value5
        Label1.Text = CStr(Register)
    End Sub

    Private Sub Button6_Click_1(ByVal sender As Object, ByVal e As System.EventArgs)
        Button22.Focus()

        ' Int rounds down, so 2.7 gives 2 and -2.5 gives -3.
        Register = Int(Display_Value)
        Label1.Text = CStr(Register)
        Display_Value = Register

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox("Multi Calc Written by Jane Doe Northwind Labs 2006")
    End Sub

    Private Sub QuitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitToolStripMenuItem.Click
        ' Application.Exit closes every open form and ends the message loop.
        Application.Exit()
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        ' The relative path is resolved against the process's current directory, and the file
        ' opens in the program the shell links to its extension.
        System.Diagnostics.Process.Start("Doc.pdf")

    End Sub

    ''' <summary>
    ''' The memory 4 keys repeat the memory 5 logic with Label5, but each first shows a modal
    ''' message, and the memory step runs only after it is closed.
    ''' </summary>
    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        MsgBox("Multi Calc Written by Jane Doe Northwind Labs 2006")
        Button22.Focus()
        Mem_Value4 = Mem_Value4 + Display_Value
        Label5.Text = Mem_String4 & ": " & Mem_Value4
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        MsgBox("Multi Calc Written by Jane Doe Northwind Labs 2006")
        Button22.Focus()
        Mem_Value4 = Mem_Value4 - Display_Value
        Label5.Text = Mem_String4 & ": " & Mem_Value4
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        MsgBox("Multi Calc Written by Jane Doe Northwind Labs 2006")
        Button22.Focus()
        Temp_1 = CDbl(Mem_Value4)
        Mem_Value4 = CStr(Register)
        Register = Temp_1
        Display_Value = Register
        New_Op = 0
        Label5.Text = Mem_String4 & ": " & Mem_Value4
        Label1.Text = CStr(Register)
    End Sub

    Private Sub FileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileToolStripMenuItem.Click

    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        MsgBox("Multi Calc Written by Jane Doe Northwind Labs 2006")
        Button22.Focus()
        Mem_Value4 = Display_Value
        Label5.Text = Mem_String4 & ": " & Mem_Value4
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        MsgBox("Multi Calc Written by Jane Doe Northwind Labs 2006")
        Button22.Focus()
        Register = CDbl(Mem_Value4)
        Label1.Text = CStr(Register)
        Display_Value = Register
        New_Op = 0
    End Sub

    ''' <summary>
    ''' These keys only show a message and change no calculator state.
    ''' </summary>
    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        MsgBox("Only Memories 4 and 5 are active on the free version of Multi Calc Written by Jane Doe Northwind Labs 2006")
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        MsgBox("Only Memories 4 and 5 are active on the free version of Multi Calc Written by Jane Doe Northwind Labs 2006")
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        MsgBox("Only Memories 4 and 5 are active on the free version of Multi Calc Written by Jane Doe Northwind Labs 2006")
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        MsgBox("Only Memories 4 and 5 are active on the free version of Multi Calc Written by Jane Doe Northwind Labs 2006")
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        MsgBox("Only Memories 4 and 5 are active on the free version of Multi Calc Written by Jane Doe Northwind Labs 2006")
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        MsgBox("Only Memories 4 and 5 are active on the free version of Multi Calc Written by Jane Doe Northwind Labs 2006")
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        MsgBox("Only Memories 4 and 5 are active on the free version of Multi Calc Written by Jane Doe Northwind Labs 2006")
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        MsgBox("Only Memories 4 and 5 are active on the free version of Multi Calc Written by Jane Doe Northwind Labs 2006")
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        MsgBox("Only Memories 4 and 5 are active on the free version of Multi Calc Written by Jane Doe Northwind Labs 2006")
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        MsgBox("Only Memories 4 and 5 are active on the free version of Multi Calc Written by Jane Doe Northwind Labs 2006")
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        MsgBox("Only Memories 4 and 5 are active on the free version of Multi Calc Written by Jane Doe Northwind Labs 2006")
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        MsgBox("Only Memories 4 and 5 are active on the free version of Multi Calc Written by Jane Doe Northwind Labs 2006")
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        MsgBox("Only Memories 4 and 5 are active on the free version of Multi Calc Written by Jane Doe Northwind Labs 2006")
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        MsgBox("Only Memories 4 and 5 are active on the free version of Multi Calc Written by Jane Doe Northwind Labs 2006")
    End Sub
End Class
