Imports System.IO

Public Class ConfigTests

    ''' <summary>
    ''' Builds the exact CodeConfig.xml text, with name, batch and serial in productname, productNo
    ''' and streamy. Tests compare files against it character for character, so any difference in
    ''' the declaration, the comment or the spacing fails.
    ''' </summary>
    Public Shared Function Config(ByVal name As String, ByVal batch As String, ByVal serial As String) As String
        Return "<?xml version=""1.0"" standalone=""no""?><!--系统配置数据--><configinfo><productname>" & name &
            "</productname><productNo>" & batch & "</productNo><streamy>" & serial & "</streamy></configinfo>"
    End Function

    ''' <summary>
    ''' Opens 系统设置, types into its three boxes, then clicks 保存 or closes the window; returns what the boxes showed first.
    ''' </summary>
    Private Shared Function Settings(ByVal main As Formmain, ByVal typed As String(), ByVal save As Boolean) As String()
        ' Stays Nothing if no modal window opened, since only the OnModal callback fills it.
        Dim boxes As String() = Nothing
        ' Queued before the click because ButtonX4 opens the settings window modally, and Click
        ' does not return until that window closes; the timer acts inside the window's own loop.
        OnModal(Sub(f)
                    ' Read before anything is typed, so the result is what the window loaded from
                    ' the file.
                    boxes = {Find(f, "TextBox1").Text, Find(f, "TextBox2").Text, Find(f, "TextBox3").Text}
                    Find(f, "TextBox1").Text = typed(0)
                    Find(f, "TextBox2").Text = typed(1)
                    Find(f, "TextBox3").Text = typed(2)
                    ' Closing without Button1 skips Fun_write, so the file must stay as it was.
                    If save Then Click(f, "Button1") Else f.Close()
                End Sub)
        Click(main, "ButtonX4")
        Return boxes
    End Function

    <Fact>
    Public Sub SettingsShowTheFileAndSaveWhatIsTyped()
        Dim before As String = Config("维生素C片", "B2026-12", "000123")
        File.WriteAllText(ConfigFile, before)
        Using main As New Formmain
            main.Show()
            ' The typed x, y, z are discarded by closing, so the boxes show the seeded values and
            ' the file is unchanged.
            Assert.Equal({"维生素C片", "B2026-12", "000123"}, Settings(main, {"x", "y", "z"}, False))
            Assert.Equal(before, File.ReadAllText(ConfigFile))

            Settings(main, {"板蓝根颗粒", "B2027-01", "000456"}, True)
            Assert.Equal(Config("板蓝根颗粒", "B2027-01", "000456"), File.ReadAllText(ConfigFile))
            ' Reopening shows the saved values, which shows the window reads the file again on
            ' each load.
            Assert.Equal({"板蓝根颗粒", "B2027-01", "000456"}, Settings(main, {"x", "y", "z"}, False))
        End Using
    End Sub
End Class
