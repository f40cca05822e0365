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
                       TemplateMaker.My.MyProject.Application.Run(New String() {})
                       Assert.IsType(Of F_メイン)(opened)
                       Assert.True(folderMade)
                   End Sub)
    End Sub
End Class
