' Stand-in for the XtraReports reporting library (namespace DevExpress.XtraReports.UI), which no
' package registry here serves: the report and its bands, as plain properties that hold what is set.

Imports System.Drawing.Printing

Namespace DevExpress.XtraReports.UI

    Public Class Band
        Inherits XRControl

        Public Property Height As Integer
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
    End Class

    Public Class GroupFooterBand
        Inherits Band
    End Class

    Public Class DetailReportBand
        Inherits Band

        Public ReadOnly Property Bands As New List(Of Band)
    End Class

    Public Class XtraReport
        Inherits Band
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property Bands As New List(Of Band)
        Public Property Margins As New Margins(100, 100, 100, 100)
        Public Property PageWidth As Integer = 850
        Public Property PageHeight As Integer = 1100
        Public Property PaperKind As PaperKind = PaperKind.Letter
        Public Property Version As String

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
