Namespace Document
    ''' <summary>
    ''' Loads the label reports into one document and its viewer, and sets and shows how that document prints.
    ''' </summary>
    Public Class Factory
        Public cryReportViewer As CrystalDecisions.Windows.Forms.CrystalReportViewer
        Public CryDocument As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Private OtherReports As New List(Of String)

        ''' <summary>
        ''' The report files beside the program, then those chosen with ChooseReportFile; a new list each
        ''' time, so that binding it again shows them.
        ''' </summary>
        Public ReadOnly Property Reports() As List(Of String)
            Get
                Dim list As New List(Of String)
                For Each file As String In IO.Directory.GetFiles(Application.StartupPath, "*.rpt")
                    list.Add(IO.Path.GetFileName(file))
                Next
                list.AddRange(OtherReports)
                Return list
            End Get
        End Property

        ''' <summary>
        ''' Loads a report, named beside the program or by its full path, and shows it in the viewer.
        ''' </summary>
        Public Sub LoadReport(ByVal name As String)
            CryDocument.Load(IO.Path.Combine(Application.StartupPath, name))
            cryReportViewer.ReportSource = CryDocument
        End Sub

        Public Sub ShowPapersizeDialog()
            Dim dlg As New PapersizeDialog(CryDocument.PrintOptions)
            If dlg.ShowDialog() = DialogResult.OK Then
                CryDocument.PrintOptions.PaperSize = dlg.ComboBoxPaperSize.SelectedItem
                CryDocument.PrintOptions.PaperOrientation = dlg.ComboBoxOrientation.SelectedItem
            End If
        End Sub

        Public Sub ChooseReportFile()
            Dim dlg As New OpenFileDialog
            dlg.Filter = "报表文件 (*.rpt)|*.rpt"
            If dlg.ShowDialog() = DialogResult.OK Then
                LoadReport(dlg.FileName)
                OtherReports.Add(dlg.FileName)
            End If
        End Sub

        Public Sub ShowPrintOptions()
            With CryDocument.PrintOptions
                MsgBox("报表: " & CryDocument.FileName & vbCrLf & "纸张大小: " & .PaperSize.ToString() & vbCrLf & "纸张方向: " & .PaperOrientation.ToString())
            End With
        End Sub
    End Class
End Namespace
