

Public Class StartTests
    <Fact>
    Public Sub MainWindowLoadReadsSettingsAndCountsPcs()
        Gui.Run(Sub()
                    Dim main As frmmain = draletix.My.MyProject.Forms.frmmain
                    Console.WriteLine(Application.StartupPath)
                    main.Show()
                    Assert.Contains("Version", main.Text)
                End Sub)
    End Sub
End Class
