' Stand-in for Crystal Reports, a report designer and renderer that no package registry serves and
' that is not rebuilt here. It holds only what the program uses: the print options Form3 sets, a
' report that takes its rows with SetDataSource, and a viewer that shows those rows in a read-only
' grid. It lays out, prints and exports nothing.

Namespace Global.CrystalDecisions.Shared

    Public Enum PaperOrientation
        DefaultPaperOrientation
    End Enum

    Public Enum PaperSize
        DefaultPaperSize
    End Enum

    Public Enum PaperSource
        Upper
    End Enum

    Public Enum PrinterDuplex
        [Default]
    End Enum

End Namespace

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class PrintOptions
        Public Property PaperOrientation As CrystalDecisions.Shared.PaperOrientation
        Public Property PaperSize As CrystalDecisions.Shared.PaperSize
        Public Property PaperSource As CrystalDecisions.Shared.PaperSource
        Public Property PrinterDuplex As CrystalDecisions.Shared.PrinterDuplex
    End Class

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Public ReadOnly Property PrintOptions As New PrintOptions

        ' The rows the report shows.
        Friend Property Source As System.Data.DataTable

        Public Sub SetDataSource(ByVal dataTable As System.Data.DataTable)
            Source = dataTable
        End Sub
    End Class

End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.DataGrid

        Private reportSourceValue As Object

        Public Sub New()
            [ReadOnly] = True
        End Sub

        Public Property ActiveViewIndex As Integer

        Public Property ReportSource() As Object
            Get
                Return reportSourceValue
            End Get
            Set(ByVal value As Object)
                reportSourceValue = value
                Dim rader As System.Data.DataTable = CType(value, CrystalDecisions.CrystalReports.Engine.ReportDocument).Source
                ' No row to add: Mono's grid then has no cell to edit when a report without rows takes focus.
                rader.DefaultView.AllowNew = False
                DataSource = rader
            End Set
        End Property
    End Class

End Namespace
