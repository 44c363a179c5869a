' Main menu form: on load it makes sure CodeConfig.xml exists in the program folder, and its
' buttons open dialogs modally, open a local .mht file, or close the form.
Imports System.Data.SqlClient
Public Class Formmain

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Dim f1 As New FormPapersizeDialogDemo
        f1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sets mvFilePath, which ButtonX3_Click later reads, and writes a config file only when none
    ''' exists, so an existing one is kept.
    ''' </summary>
    Function Fun_INI() As Boolean
        mvFilePath = Application.StartupPath(): ''获取执行文件所在目径

        If System.IO.File.Exists(mvFilePath & "\CodeConfig.xml") = False Then ''检查此源文件是否存在

            Call Fun_write(mvFilePath & "\CodeConfig.xml")
        End If

    End Function

    Private Sub Formmain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call Fun_INI()
    End Sub

    Private Sub ButtonX4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX4.Click
        Dim fc As New FormConfig
        fc.ShowDialog()

    End Sub

    Private Sub ButtonX6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX6.Click
        Me.Close()

    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click

        ' A missing file is silently ignored; otherwise its associated program opens it.
        If System.IO.File.Exists(mvFilePath & "\万年历.mht") = True Then ''检查此源文件是否存在

            System.Diagnostics.Process.Start(mvFilePath & "\万年历.mht")

        End If

    End Sub
End Class
