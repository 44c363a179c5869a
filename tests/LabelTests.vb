Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms

Public Class LabelTests
    ''' <summary>
    ''' Full path of the report beside the program. FileName keeps the path as it was given to Load,
    ''' so tests compare against this path and not the bare name.
    ''' </summary>
    Private ReadOnly Example As String = Path.Combine(Application.StartupPath, "CrystalReportExample.rpt")

    Private Shared Function Loaded(ByVal label As Form) As String
        ' Which report file the label window's viewer holds, read through its ReportSource.
        Return CType(CType(Find(label, "CrystalReportViewer1"), CrystalReportViewer).ReportSource, ReportDocument).FileName
    End Function

    Private Shared Function Listed(ByVal label As Form) As Object()
        Dim reports = CType(Item(label, "ToolStripComboBoxReports"), ToolStripComboBox)
        ' Entries of the report picker combo box on the menu bar.
        Return reports.Items.Cast(Of Object)().ToArray()
    End Function

    <Fact>
    Public Sub LabelPrintingOpensWithTheReportBesideTheProgram()
        Dim listed As Object() = Nothing, shown As String = Nothing, loadedReport As String = Nothing
        Using main As New Formmain
            main.Show()
            ' Values are captured here because ButtonX2 opens the label window modally; the
            ' assertions run after f.Close has ended it.
            OnModal(Sub(f)
                        listed = LabelTests.Listed(f)
                        shown = Item(f, "ToolStripComboBoxReports").Text
                        loadedReport = Loaded(f)
                        f.Close()
                    End Sub)
            Click(main, "ButtonX2")
        End Using
        ' Expects exactly one report beside the program, listed by file name only.
        Assert.Equal({"CrystalReportExample.rpt"}, listed)
        Assert.Equal("CrystalReportExample.rpt", shown)
        Assert.Equal(Example, loadedReport)
    End Sub

    <Fact>
    Public Sub PrintPrintsTheCopiesAskedForAndNothingForANonNumber()
        Using label As New FormPapersizeDialogDemo
            label.Show()
            ' A copy count of 3 gives one print job of three copies, with pages 0-0 and default
            ' paper because nothing was set.
            Item(label, "ToolStripTextBox1").Text = "3"
            Assert.Equal("PrintToPrinter: report=CrystalReportExample.rpt copies=3 collated=False pages=0-0 paper=DefaultPaperSize orientation=DefaultPaperOrientation" & Environment.NewLine,
                         Printed(Sub() Item(label, "ToolStripMenuItem3").PerformClick()))

            Item(label, "ToolStripTextBox1").Text = "abc"
            Dim message As String = Nothing
            ' A non-number sends no print job and shows a message instead. Message is nested
            ' inside Printed, so console output is captured while the box is open and closed.
            Assert.Equal("", Printed(Sub() message = Ui.Message(Sub() Item(label, "ToolStripMenuItem3").PerformClick())))
            Assert.Equal("打印份数只能为数字!", message)
        End Using
    End Sub

    <Fact>
    Public Sub PaperChosenInTheDialogIsWhatPrintTestPrintsWithAndWhatTheSettingsShow()
        Using label As New FormPapersizeDialogDemo
            label.Show()
            ' The first round picks A4 landscape and confirms; the second picks A5 portrait and
            ' cancels, so the options must still be A4 landscape afterwards.
            For Each choice In {New Object() {PaperSize.PaperA4, PaperOrientation.Landscape, "ButtonOK"},
                                New Object() {PaperSize.PaperA5, PaperOrientation.Portrait, "ButtonCancel"}}
                ' Queued before the menu click, which opens the paper dialog modally.
                OnModal(Sub(f)
                            CType(Find(f, "ComboBoxPaperSize"), ComboBox).SelectedItem = choice(0)
                            CType(Find(f, "ComboBoxOrientation"), ComboBox).SelectedItem = choice(1)
                            Click(f, choice(2))
                        End Sub)
                Item(label, "ToolStripMenuItemSetPrintOptions").PerformClick()
            Next

            ' Printing with the default single copy uses the options kept from the OK round.
            Assert.Contains("report=CrystalReportExample.rpt copies=1 collated=False pages=0-0 paper=PaperA4 orientation=Landscape",
                            Printed(Sub() Item(label, "ToolStripMenuItemPrint").PerformClick()))
            ' The information box shows the full path, because FileName keeps what Load was given.
            Assert.Equal("报表: " & Example & vbCrLf & "纸张大小: PaperA4" & vbCrLf & "纸张方向: Landscape",
                         Ui.Message(Sub() Item(label, "ToolStripMenuItemShowDocumentInformations").PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub OtherReportIsLoadedListedAndPrinted()
        Dim other As String = Path.Combine(Path.GetTempPath(), "库存标签.rpt")
        ' An empty file is enough here, since Load as used in these tests only needs the file to
        ' exist.
        File.WriteAllText(other, "")
        Using label As New FormPapersizeDialogDemo
            label.Show()
            For Each button In {"Cancel", "Open"}
                OnModal(Sub(f)
                            ' The open-file dialog's editable combo box takes the path the way a
                            ' user would type it.
                            f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = other
                            f.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                        End Sub)
                Item(label, "ToolStripMenuItemLoadOtherReport").PerformClick()
                ' Cancel must leave both the loaded report and the list unchanged; only Open adds
                ' the chosen path.
                If button = "Cancel" Then
                    Assert.Equal(Example, Loaded(label))
                    Assert.Equal({"CrystalReportExample.rpt"}, Listed(label))
                End If
            Next

            Assert.Equal(other, Loaded(label))
            ' Chosen reports are listed by full path, after the reports beside the program.
            Assert.Equal({"CrystalReportExample.rpt", other}, Listed(label))
            ' The print line names only the file's name, taken from the path through ReportName.
            Assert.Contains("report=库存标签.rpt copies=1", Printed(Sub() Item(label, "ToolStripMenuItemPrint").PerformClick()))
        End Using
    End Sub
End Class
