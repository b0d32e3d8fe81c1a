<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub ProgramStartOpensFrmMainAsMainForm()
        Dim opened As Form = Nothing
        Using watcher As New Timer With {.Interval = 100}
            ' The tick fires inside the message loop that the entry point starts. Closing the
            ' first open form ends that loop, so Invoke can return.
            AddHandler watcher.Tick, Sub()
                                         watcher.Stop()
                                         opened = Application.OpenForms(0)
                                         opened.Close()
                                     End Sub
            watcher.Start()
            GetType(frmMain).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        End Using
        Assert.IsType(Of frmMain)(opened)
    End Sub

    <Fact>
    Public Sub BuildPutsDocPdfBesideTheProgramForFileHelp()
        ' CodeBase is a file URI; LocalPath turns it into a file path so the program's own folder
        ' can be found.
        Dim doc = IO.Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(frmMain).Assembly.CodeBase).LocalPath), "Doc.pdf")
        ' A PDF file begins with the "%PDF" header, so this checks that a real PDF was copied.
        Assert.StartsWith("%PDF", IO.File.ReadAllText(doc))
    End Sub

    <Fact>
    Public Sub SevenPlusOneShowsEight()
        Using form = ShownForm()
            Press(form, "7", "+", "1", "=")
            Assert.Equal("8", LabelText(form))
        End Using
    End Sub

End Class
