Imports System.IO

Public Class MainWindowTests

    <Fact>
    Public Sub StartWritesAMissingConfigAndKeepsAnExistingOne()
        ' With no file present, showing Formmain must create one that holds a configinfo element.
        File.Delete(ConfigFile)
        Using main As New Formmain
            main.Show()
        End Using
        Assert.Contains("<configinfo>", File.ReadAllText(ConfigFile))

        Dim kept As String = ConfigTests.Config("维生素C片", "B2026-12", "000123")
        ' An existing file must come back unchanged after a start, so starting does not overwrite
        ' it.
        File.WriteAllText(ConfigFile, kept)
        Using main As New Formmain
            main.Show()
        End Using
        Assert.Equal(kept, File.ReadAllText(ConfigFile))
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindow()
        Dim main As New Formmain
        main.Show()
        ' ButtonX6 must close the main window, which disposes it.
        Click(main, "ButtonX6")
        Assert.True(main.IsDisposed)
    End Sub
End Class
