''' <summary>
''' Drives a shown frmMain as a user would: buttons by caption or by name, message boxes
''' dismissed by a timer that records their text.
''' </summary>
Public Module FormDriver

    Public Function ShownForm() As frmMain
        Dim form As New frmMain()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Clicks the calculator keys by caption, such as "7", "+", "=".</summary>
    Public Sub Press(form As frmMain, ParamArray captions() As String)
        For Each caption In captions
            Dim key = form.Controls.OfType(Of Button)().Single(Function(b) b.Text = caption)
            key.PerformClick()
        Next
    End Sub

    Public Sub ClickNamed(form As frmMain, ParamArray names() As String)
        For Each name In names
            CType(form.Controls(name), Button).PerformClick()
        Next
    End Sub

    Public Function LabelText(form As frmMain, Optional name As String = "Label1") As String
        Return form.Controls(name).Text
    End Function

    ''' <summary>Runs the action while a timer closes every message box it opens; returns their texts.</summary>
    Public Function MessagesDuring(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick, Sub() CloseMessageBox(texts)
            closer.Start()
            action()
        End Using
        Return texts
    End Function

    ''' <summary>Closes the open message box, if any, and records its text; returns whether it did.</summary>
    Public Function CloseMessageBox(texts As List(Of String)) As Boolean
        Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
        If box Is Nothing Then Return False
        ' Mono's message box keeps its text in this field.
        texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
        box.Close()
        Return True
    End Function

    ''' <summary>
    ''' Runs the form as the program does, in Application.Run, and types each step's keys into it
    ''' with xdotool; once they are handled, reads the step's label. Message boxes are closed.
    ''' </summary>
    Public Function LabelsAfterKeys(form As frmMain, steps As (Keys As String, Label As String)(), messages As List(Of String)) As List(Of String)
        Dim seen As New List(Of String)
        Dim done = 0
        Using stepper As New Timer With {.Interval = 150}
            AddHandler stepper.Tick,
                Sub()
                    If CloseMessageBox(messages) Then Return
                    If done > 0 Then seen.Add(LabelText(form, steps(done - 1).Label))
                    If done = steps.Length Then
                        stepper.Stop()
                        form.Close()
                        Return
                    End If
                    ' The wait starts again once xdotool is done, so that its keys are handled before the next tick.
                    stepper.Stop()
                    Using xdotool = Diagnostics.Process.Start("xdotool", "windowfocus --sync " & form.Handle.ToString() & " key " & steps(done).Keys)
                        xdotool.WaitForExit()
                    End Using
                    done += 1
                    stepper.Start()
                End Sub
            stepper.Start()
            Application.Run(form)
        End Using
        Return seen
    End Function

End Module
