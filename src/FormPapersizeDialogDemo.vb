''' <summary>
''' Hosts a Crystal Reports viewer whose list of reports comes from a Document.Factory that is
''' created on load and given the viewer. Picking a name in the toolbar combo box loads that report
''' through the factory and zooms the viewer. Menu items open the factory's dialogs or print its
''' current document. IsLoadOtherReport is raised while the list is rebound after choosing another
''' report file, so the selection events that rebinding fires do not load a report.
''' </summary>
Public Class FormPapersizeDialogDemo

    Private CryFactory As Document.Factory

#Region " Form Events "

    Private Sub FormPapersizeDialogDemo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CryFactory = New Document.Factory
        ' Assigned before the data source is bound, because binding can raise
        ' SelectedIndexChanged, which calls LoadReport.
        CryFactory.cryReportViewer = CrystalReportViewer1
        ToolStripComboBoxReports.ComboBox.DropDownStyle = ComboBoxStyle.DropDownList
        ToolStripComboBoxReports.ComboBox.DataSource = CryFactory.Reports
    End Sub

    Private Sub ToolStripComboBoxReports_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBoxReports.SelectedIndexChanged
        If IsLoadOtherReport Then

        Else
            CryFactory.LoadReport(ToolStripComboBoxReports.Text)
            CrystalReportViewer1.Zoom(2)
        End If
    End Sub

#End Region

    Private Sub ToolStripMenuItemSetPrintOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemSetPrintOptions.Click
        CryFactory.ShowPapersizeDialog()
    End Sub

    Private IsLoadOtherReport As Boolean
    Private Sub ToolStripMenuItemLoadOtherReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemLoadOtherReport.Click
        IsLoadOtherReport = True
        CryFactory.ChooseReportFile()
        ToolStripComboBoxReports.ComboBox.DataSource = CryFactory.Reports
        IsLoadOtherReport = False
    End Sub

    Private Sub ToolStripMenuItemShowDocumentInformations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemShowDocumentInformations.Click
        CryFactory.ShowPrintOptions()
    End Sub


    Private Sub ToolStripMenuItemPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemPrint.Click
        ' Prints one uncollated copy; start and end page 0 print the whole report.
        CryFactory.CryDocument.PrintToPrinter(1, False, 0, 0)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        ' A copy count that is not numeric stops here with a message.
        If Not IsNumeric(ToolStripTextBox1.Text.Trim()) Then
            MsgBox("打印份数只能为数字!")
            Exit Sub
        End If
        CryFactory.CryDocument.PrintToPrinter(CInt(ToolStripTextBox1.Text.Trim()), False, 0, 0)
    End Sub
End Class
