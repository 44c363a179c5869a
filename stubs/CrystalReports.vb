' Stand-in for Crystal Reports (CrystalDecisions.*; no registry serves it, and its renderer and printer are
' not rebuilt): the viewer shows which report it holds and its zoom, a report remembers the file it loads,
' and PrintToPrinter writes one line a print job to standard output.
Namespace CrystalDecisions.Shared
    Public Enum PaperSize
        DefaultPaperSize
        PaperA3
        PaperA4
        PaperA5
        PaperB5
        PaperLetter
        PaperLegal
    End Enum

    Public Enum PaperOrientation
        DefaultPaperOrientation
        Portrait
        Landscape
    End Enum
End Namespace

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class PrintOptions
        Public Property PaperSize As CrystalDecisions.Shared.PaperSize
        Public Property PaperOrientation As CrystalDecisions.Shared.PaperOrientation
    End Class

    Public Class ReportDocument
        Public ReadOnly Property FileName As String = ""
        Public ReadOnly Property PrintOptions As New PrintOptions

        Public Sub Load(ByVal filename As String)
            If Not IO.File.Exists(filename) Then Throw New IO.FileNotFoundException("Load report failed.", filename)
            _FileName = filename
        End Sub

        ''' <summary>
        ''' Writes one line to standard output in this stub; the Crystal Reports method sends the
        ''' job to a printer.
        ''' </summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Console.WriteLine("PrintToPrinter: report={0} copies={1} collated={2} pages={3}-{4} paper={5} orientation={6}",
                              ReportName(), nCopies, collated, startPageN, endPageN, PrintOptions.PaperSize, PrintOptions.PaperOrientation)
        End Sub

        Friend Overridable Function ReportName() As String
            Return IO.Path.GetFileName(FileName)
        End Function
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String

        Friend Overrides Function ReportName() As String
            If FileName = "" Then Return ResourceName
            Return MyBase.ReportName()
        End Function
    End Class
End Namespace

Namespace CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer
        Inherits Label

        Private _ReportSource As Object
        Private _Zoom As Integer = 100

        Public Property ActiveViewIndex As Integer
        Public Property ShowCloseButton As Boolean
        Public Property ShowPrintButton As Boolean
        Public Property ShowRefreshButton As Boolean

        Public Property ReportSource As Object
            Get
                Return _ReportSource
            End Get
            Set(ByVal value As Object)
                _ReportSource = value
                ShowReport()
            End Set
        End Property

        Public Sub Zoom(ByVal zoomLevel As Integer)
            _Zoom = zoomLevel
            ShowReport()
        End Sub

        ''' <summary>
        ''' Shows only the report name and zoom as label text; the real viewer renders the report's
        ''' pages.
        ''' </summary>
        Private Sub ShowReport()
            Text = String.Format("Report: {0}    Zoom: {1}", CType(_ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument).ReportName(), _Zoom)
            TextAlign = Drawing.ContentAlignment.MiddleCenter
        End Sub
    End Class
End Namespace
