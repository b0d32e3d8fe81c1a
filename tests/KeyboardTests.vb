''' <summary>
''' frmMain_KeyDown: real key events, typed by xdotool into the form as the program runs it, click
''' the buttons they stand for; Enter clicks the focused = button.
''' </summary>
Public Class KeyboardTests

    ' The keypad's 1 to 9, 0 and . go by keycode once NumLock is on: by name, xdotool presses NumLock
    ' around each of them.
    <Fact>
    Public Sub KeysClickTheirButtons()
        Dim steps = {
            ("Escape Escape 1 2 3 4 5 6 7 8 9 0", "Label1"),
            ("Escape Escape Num_Lock 87 88 89 83 84 85 79 80 81 90 91 5", "Label1"),
            ("Escape Escape 8 KP_Add 2 Return", "Label1"),
            ("KP_Subtract 4 Return", "Label1"),
            ("KP_Multiply 3 Return", "Label1"),
            ("KP_Divide 9 Return", "Label1"),
            ("Escape Escape 4 x", "Label1"),
            ("z", "Label1"),
            ("Escape Escape 1 c", "Label1"),
            ("Escape Escape 3 d 4 Return", "Label1"),
            ("2 s 1 0 Return", "Label1"),
            ("2 shift+6 3 Return", "Label1"),
            ("p", "Label1"),
            ("Escape Escape 1 2 BackSpace", "Label1"),
            ("Escape Escape 2 0 0 KP_Add 1 5 shift+5", "Label1"),
            ("Escape Escape r", "Label1"),
            ("Escape Escape 7 F5", "Label6"),
            ("Escape 2 shift+F5", "Label6"),
            ("Escape 9 ctrl+F5", "Label6"),
            ("Escape Escape 3 F4", "Label5"),
            ("Escape 1 shift+F4", "Label5"),
            ("Escape 8 ctrl+F4", "Label5"),
            ("w", "Label5"),
            ("6 F5 m", "Label6")}
        Dim messages As New List(Of String)
        Dim seen = LabelsAfterKeys(New frmMain(), steps, messages)
        Assert.Equal({"1234567890", "1234567890.5", "10", "6", "18", "2", "0.25", "-0.25", "6.283185307", "5", "1024", "8",
                      "3.1415926535", "1", "30", "1", "Memory 5: 7", "Memory 5: 5", "Memory 5: 9", "Memory 4: 3", "Memory 4: 2",
                      "Memory 4: 8", "Memory 4:0", "Memory 5:0"}, seen)
        Assert.Equal(Enumerable.Repeat("Multi Calc Written by Jane Doe Northwind Labs 2006", 3), messages)
    End Sub

End Class
