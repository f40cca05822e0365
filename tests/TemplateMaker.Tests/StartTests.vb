''' <summary>
''' Checks program start-up and the main form's status-bar link. The first test deletes the data
''' folder and runs the program's Application.Run. A timer inside Run's message loop records the
''' first open form and whether the folder exists, then closes that form so Run returns.
''' </summary>
Public Class StartTests
    <Fact>
    Sub TheProgramOpensTheMainFormWhichCreatesTheDataFolder()
        OnUiThread(Sub()
                       If IO.Directory.Exists(DataPath) Then IO.Directory.Delete(DataPath)
                       Dim opened As Form = Nothing
                       Dim folderMade = False
                       ' Run returns only when its main form closes.
                       AnswerWhen(Function() Application.OpenForms.Count > 0,
                                  Sub()
                                      opened = Application.OpenForms(0)
                                      folderMade = IO.Directory.Exists(DataPath)
                                      opened.Close()
                                  End Sub)
                       ' An empty argument array starts the program with no command-line
                       ' arguments.
                       Program.Application.Run(New String() {})
                       Assert.IsType(Of F_メイン)(opened)
                       Assert.True(folderMade)
                   End Sub)
    End Sub

    <Fact>
    Sub TheStatusBarLinkOpensTheDeveloperNotes()
        OnUiThread(
            Sub()
                Program.Forms.F_メイン.Show()
                ' Mono cannot open an address (see the README): Process.Start throws.
                Dim failure = Record.Exception(Sub() Program.Forms.F_メイン.TSSLab_リンク.PerformClick())
                Assert.IsType(Of ComponentModel.Win32Exception)(failure)
                ' The stack trace shows that the click handler itself reached Process.Start.
                Assert.Contains("System.Diagnostics.Process.Start", failure.StackTrace)
                Assert.Contains("TSSLab_リンク_Click", failure.StackTrace)
            End Sub)
    End Sub
End Class
