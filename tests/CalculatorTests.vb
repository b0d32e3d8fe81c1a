''' <summary>
''' One test a job of the calculator keypad, through a shown frmMain, then the rules it rests on.
''' </summary>
Public Class CalculatorTests

    <Fact>
    Public Sub DigitsBuildTheNumberAndOnePointAtMost()
        Using form = ShownForm()
            Press(form, "1", "2", "3")
            Assert.Equal("123", LabelText(form))
            ' "C\CA" is the clear key's caption. A single press here is expected to clear the
            ' result, so the point after 12 starts a fresh fraction and gives 12.3.
            Press(form, "C\CA", "1", "2", ".", "3")
            Assert.Equal("12.3", LabelText(form))
            ' A second point in the same number is expected to be ignored, so the 4 joins the
            ' fraction: 12.3 becomes 12.34.
            Press(form, ".", "4")
            Assert.Equal("12.34", LabelText(form))
            ' A result ends the number and its decimal entry: the next digits start a whole number.
            Press(form, "=", "5", "6")
            Assert.Equal("56", LabelText(form))
            ' A point after an operator starts its operand, and a zero after the point stays.
            Press(form, "+", ".", "0", "5", "=")
            Assert.Equal("56.05", LabelText(form))
            ' The typed value 0.000012 is expected in exponent form, 1.2E-05, not as a plain
            ' decimal.
            Press(form, "C\CA", ".", "0", "0", "0", "0", "1", "2")
            Assert.Equal("1.2E-05", LabelText(form))
            ' Where the culture writes a comma, the point key still enters the fraction.
            Dim culture = Threading.Thread.CurrentThread.CurrentCulture
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
            Try
                ' Two clears wipe the earlier result and any pending state before 1.5 is typed.
                Press(form, "C\CA", "C\CA", "1", ".", "5")
                Assert.Equal("1,5", LabelText(form))
            Finally
                Threading.Thread.CurrentThread.CurrentCulture = culture
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DigitsStopOnceTheNumberReachesTenToTheThirteenth()
        Using form = ShownForm()
            Press(form, "1")
            ' Fourteen zeros would make 10^14. The expected text is a 1 and thirteen zeros, so the
            ' last press must be refused.
            For i = 1 To 14
                Press(form, "0")
            Next
            Assert.Equal("10000000000000", LabelText(form))
        End Using
    End Sub

    <Fact>
    Public Sub BackspaceDropsTheLastCharacterOfTheTypedNumberOnly()
        Using form = ShownForm()
            Press(form, "1", "2", "3", "<--")
            Assert.Equal("12", LabelText(form))
            ' Backspace on 12.5 is expected to show 12, and the 3 that follows then gives 123
            ' rather than 12.3. Removing the fraction's last digit also ends the decimal entry.
            Press(form, "C\CA", "1", "2", ".", "5", "<--")
            Assert.Equal("12", LabelText(form))
            Press(form, "3")
            Assert.Equal("123", LabelText(form))
            Press(form, "C\CA", "7", "<--")
            Assert.Equal("0", LabelText(form))
            ' After = the display holds a result, not a typed number, so backspace leaves 45
            ' alone.
            Press(form, "4", "5", "=", "<--")
            Assert.Equal("45", LabelText(form))
            Press(form, "C\CA", "5", "+/-", "<--")
            Assert.Equal("0", LabelText(form))
            ' The expected 1.27 means the backspace takes the 5 and not the trailing typed 0; the
            ' 7 then joins the fraction.
            Press(form, "1", ".", "2", "5", "0", "<--", "7")
            Assert.Equal("1.27", LabelText(form))
        End Using
    End Sub

    <Fact>
    Public Sub SignTurnsFiveIntoMinusFive()
        Using form = ShownForm()
            Press(form, "5", "+/-")
            Assert.Equal("-5", LabelText(form))
        End Using
    End Sub

    <Fact>
    Public Sub OperatorsChainWithOnePendingAndNoPrecedence()
        Using form = ShownForm()
            ' Pressing * applies the pending +: 2 + 3 = 5 is shown, and * becomes the one pending
            ' operator.
            Press(form, "2", "+", "3", "*")
            Assert.Equal("5", LabelText(form))
            ' 5 * 4 = 20. Operators are evaluated left to right as they arrive, with no
            ' precedence.
            Press(form, "4", "=")
            Assert.Equal("20", LabelText(form))
            Press(form, "9", "-", "4", "=")
            Assert.Equal("5", LabelText(form))
            ' / acts on the shown result 5, so 5 / 2 = 2.5.
            Press(form, "/", "2", "=")
            Assert.Equal("2.5", LabelText(form))
            ' A second operator in a row replaces the first; a number from a key such as Pi counts.
            Press(form, "2", "+", "-", "3", "=")
            Assert.Equal("-1", LabelText(form))
            ' Pi shows 3.1415926535, and + then applies the pending *: 2 * 3.1415926535 =
            ' 6.283185307, with the trailing zero dropped.
            Press(form, "2", "*", "Pi", "+")
            Assert.Equal("6.283185307", LabelText(form))
        End Using
    End Sub

    <Fact>
    Public Sub DivisionByZeroShowsErrorAndStartsOver()
        Using form = ShownForm()
            ' After the Error text, Work_Register is expected back at 0.0, so 3 + 1 starts a fresh
            ' calculation.
            Press(form, "8", "/", "0", "=")
            Assert.Equal("Error", LabelText(form))
            Assert.Equal(0.0, form.Work_Register)
            Press(form, "3", "+", "1", "=")
            Assert.Equal("4", LabelText(form))
        End Using
    End Sub

    <Fact>
    Public Sub PowerAndDistApplyTheirOperands()
        Using form = ShownForm()
            ' 2^10 = 1024.
            Press(form, "2", "x^y", "1", "0", "=")
            Assert.Equal("1024", LabelText(form))
            ' dist gives the hypotenuse: sqrt(3² + 4²) = 5.
            Press(form, "3", "dist", "4", "=")
            Assert.Equal("5", LabelText(form))
        End Using
    End Sub

    <Fact>
    Public Sub SqrtReciprocalAndPi()
        Using form = ShownForm()
            Press(form, "9", "sqrt")
            Assert.Equal("3", LabelText(form))
            Press(form, "C\CA", "4", "1/x")
            Assert.Equal("0.25", LabelText(form))
            ' In Double arithmetic 1/0 is positive infinity. It is expected as text on the label,
            ' not as the Error that division gives.
            Press(form, "C\CA", "C\CA", "0", "1/x")
            Assert.Equal("Infinity", LabelText(form))
            Press(form, "Pi")
            Assert.Equal("3.1415926535", LabelText(form))
            ' A digit after Pi starts a new number instead of being appended to 3.1415926535.
            Press(form, "7")
            Assert.Equal("7", LabelText(form))
        End Using
    End Sub

    <Fact>
    Public Sub PercentTakesItsShareOfTheRunningResult()
        Using form = ShownForm()
            ' % takes 15 percent of the running 200 and shows 30. = then completes 200 + 30 = 230.
            Press(form, "2", "0", "0", "+", "1", "5", "%")
            Assert.Equal("30", LabelText(form))
            Press(form, "=")
            Assert.Equal("230", LabelText(form))
        End Using
    End Sub

    <Fact>
    Public Sub CircleStepsThroughCircumferenceAreaAndVolume()
        Using form = ShownForm()
            Press(form, "1")
            Dim shown As New List(Of String)
            ' With radius 1 and Pi as 3.1415926535, the presses give 2πr = 6.283185307, then πr² =
            ' 3.1415926535, then 4/3·πr³ = 4.18879020466667. A fourth press keeps showing the
            ' volume.
            For i = 1 To 4
                Press(form, "circle")
                shown.Add(LabelText(form))
            Next
            Assert.Equal({"6.283185307", "3.1415926535", "4.18879020466667", "4.18879020466667"}, shown)
            ' An operator applied from here ends the sequence: 1 + 1 = gives radius 2.
            Press(form, "+", "1", "=", "circle")
            Assert.Equal("12.566370614", LabelText(form))
            ' A typed number starts the sequence again.
            Press(form, "circle", "circle", "3", "circle")
            Assert.Equal("18.849555921", LabelText(form))
        End Using
    End Sub

    <Fact>
    Public Sub RandGivesAWholeNumberFromOneToTheShownValue()
        Using form = ShownForm()
            For i = 1 To 200
                ' Each pass types a fresh 6, then checks that the draw parses as a whole number
                ' between 1 and 6 inclusive.
                Press(form, "6", "rand")
                Dim drawn = CDbl(LabelText(form))
                Assert.InRange(drawn, 1.0, 6.0)
                Assert.Equal(Math.Floor(drawn), drawn)
            Next
            ' With 0 shown, the draw is still expected to be 1, the lower bound.
            Press(form, "0", "rand")
            Assert.Equal("1", LabelText(form))
        End Using
    End Sub

    <Fact>
    Public Sub ClearKeepsThePendingOperatorThenClearsAll()
        Using form = ShownForm()
            ' One clear drops only the typed 3 and keeps 5 +, so 2 = gives 7.
            Press(form, "5", "+", "3", "C\CA", "2", "=")
            Assert.Equal("7", LabelText(form))
            ' The second clear also drops the pending +, so 6 = shows just 6.
            Press(form, "+", "4", "C\CA", "C\CA", "6", "=")
            Assert.Equal("6", LabelText(form))
            ' The clear also ends the decimal entry, so the 5 after it is whole.
            Press(form, ".", "C\CA", "5")
            Assert.Equal("5", LabelText(form))
        End Using
    End Sub

    <Fact>
    Public Sub ResetClearsRegistersAndAllMemories()
        Using form = ShownForm()
            Press(form, "7")
            ' Button56 is the Memory 5 store key, used the same way in UseMemory.
            ClickNamed(form, "Button56")
            Press(form, "+", "2", "Reset")
            Assert.Equal("0", LabelText(form))
            Assert.Equal(0.0, form.Work_Register)
            Assert.Equal("0", form.Mem_Value5)
            For slot = 1 To 5
                ' Label2 to Label6 show memories 1 to 5. A zeroed slot has no space after the
                ' colon, unlike a stored value such as "Memory 5: 7".
                Assert.Equal("Memory " & slot & ":0", LabelText(form, "Label" & (slot + 1)))
            Next
            ' Reset drops the pending operator and the decimal entry too.
            Press(form, "5", "*", ".", "2", "Reset", "3", "+", "4", "=")
            Assert.Equal("7", LabelText(form))
        End Using
    End Sub

    <Fact>
    Public Sub ClearMemZeroesTheMemoriesAndKeepsEachLabelItsSlot()
        Using form = ShownForm()
            Press(form, "7")
            ClickNamed(form, "Button56", "Button20")
            Assert.Equal("0", form.Mem_Value5)
            For slot = 1 To 5
                Assert.Equal("Memory " & slot & ":0", LabelText(form, "Label" & (slot + 1)))
            Next
            ' A new store is expected to write Label6 again, which shows the clear left each label
            ' with its own slot.
            ClickNamed(form, "Button56")
            Assert.Equal("Memory 5: 7", LabelText(form, "Label6"))
        End Using
    End Sub

End Class
