Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Multi_Calc.frmMain
        End Sub

    End Class

End Namespace
