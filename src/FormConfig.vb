''' <summary>
''' Settings window for CodeConfig.xml under mvFilePath. On load it calls Fun_reader on that file,
''' then shows mvStr(0) to mvStr(2) in the three boxes. Button1 copies the boxes back into mvStr,
''' writes the same file with Fun_write, and closes.
''' </summary>
Public Class FormConfig

    Private Sub FormConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Fun_reader(mvFilePath & "\CodeConfig.xml")
        TextBox1.Text = mvStr(0)
        TextBox2.Text = mvStr(1)
        TextBox3.Text = mvStr(2)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        mvStr(0) = TextBox1.Text
        mvStr(1) = TextBox2.Text
        mvStr(2) = TextBox3.Text
        Call Fun_write(mvFilePath & "\CodeConfig.xml")
        Me.Close()
    End Sub
End Class
