' Stand-in for the XtraReports reporting library (namespace DevExpress.XtraReports.UI), which no
' package registry here serves: the report and its bands, as plain properties that hold what is set,
' and a plain print preview: the page drawn as one continuous sheet, with no pages, printing or export.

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
        Public Property DataSource As Object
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

        Public Sub ShowPreviewDialog()
            Using page As Bitmap = CreatePage(), form As New System.Windows.Forms.Form
                form.Text = "Print Preview"
                form.AutoScroll = True
                form.ClientSize = New Size(page.Width + 20, Math.Min(page.Height, 800))
                form.Controls.Add(New System.Windows.Forms.PictureBox With {.Image = page, .SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize})
                form.ShowDialog()
            End Using
        End Sub

        Private Shared ReadOnly PrintOrder() As Type = {GetType(ReportHeaderBand), GetType(PageHeaderBand), GetType(GroupHeaderBand), GetType(DetailBand), GetType(DetailReportBand), GetType(GroupFooterBand), GetType(ReportFooterBand), GetType(PageFooterBand)}

        ' The bands in print order, each with the data row it prints (a detail report's bands once per row).
        Private Function PrintedBands() As List(Of KeyValuePair(Of Band, DataRow))
            Dim printed As New List(Of KeyValuePair(Of Band, DataRow))
            For Each band As Band In Bands.OrderBy(Function(b) Array.IndexOf(PrintOrder, b.GetType()))
                Dim detailReport As DetailReportBand = TryCast(band, DetailReportBand)
                If detailReport Is Nothing Then
                    printed.Add(New KeyValuePair(Of Band, DataRow)(band, Nothing))
                ElseIf detailReport.DataSource IsNot Nothing Then
                    For Each row As DataRow In CType(detailReport.DataSource, DataTable).Rows
                        printed.AddRange(detailReport.Bands.Select(Function(b) New KeyValuePair(Of Band, DataRow)(b, row)))
                    Next
                End If
            Next
            Return printed
        End Function

        Private Function CreatePage() As Bitmap
            Dim printed As List(Of KeyValuePair(Of Band, DataRow)) = PrintedBands()
            Dim page As New Bitmap(PageWidth, Margins.Top + printed.Sum(Function(p) p.Key.Height) + Margins.Bottom)
            page.SetResolution(100, 100)
            Using g As Graphics = Graphics.FromImage(page)
                g.Clear(Color.White)
                Dim y As Integer = Margins.Top
                For Each p As KeyValuePair(Of Band, DataRow) In printed
                    If p.Value IsNot Nothing Then p.Key.Bind(p.Value)
                    p.Key.Draw(g, New Rectangle(Margins.Left, y, PageWidth - Margins.Left - Margins.Right, p.Key.Height))
                    y += p.Key.Height
                Next
            End Using
            Return page
        End Function
    End Class

End Namespace
