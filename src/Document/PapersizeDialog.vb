Namespace Document
    ''' <summary>
    ''' Paper size and orientation of a report's print options; on OK the two lists hold the choice.
    ''' </summary>
    Public Class PapersizeDialog

        Public Sub New(ByVal options As CrystalDecisions.CrystalReports.Engine.PrintOptions)
            InitializeComponent()
            For Each size As Object In [Enum].GetValues(GetType(CrystalDecisions.Shared.PaperSize))
                ComboBoxPaperSize.Items.Add(size)
            Next
            For Each orientation As Object In [Enum].GetValues(GetType(CrystalDecisions.Shared.PaperOrientation))
                ComboBoxOrientation.Items.Add(orientation)
            Next
            ComboBoxPaperSize.SelectedItem = options.PaperSize
            ComboBoxOrientation.SelectedItem = options.PaperOrientation
        End Sub
    End Class
End Namespace
