' Stand-in for the XtraReports reporting library (namespace DevExpress.XtraReports.UI), which no
' package registry here serves: the report's controls, as plain properties that hold what is set,
' and how the preview draws them (XtraReport.ShowPreviewDialog).

Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Class StylePriority
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    Public Class XRBinding
        Public Property PropertyName As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FormatString As String
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, Optional ByVal formatString As String = "{0}")
            Add(New XRBinding With {.PropertyName = propertyName, .DataSource = dataSource, .DataMember = dataMember, .FormatString = formatString})
        End Sub
    End Class

    Public Class XRControl
        Inherits System.ComponentModel.Component

        Public Property Name As String
        Public Property Text As String = ""
        Public Property Location As Point
        Public Property Size As Size
        Public Property Font As Font = SystemFonts.DefaultFont
        Public Property ForeColor As Color = Color.Black
        Public Property BorderColor As Color = Color.Black
        Public Property Borders As BorderSide = BorderSide.None
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment = TextAlignment.TopLeft
        Public Property LockedInUserDesigner As Boolean
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Friend Overridable ReadOnly Property Children As IEnumerable(Of XRControl)
            Get
                Return Controls
            End Get
        End Property

        ' Bounds of a child drawn inside this control's bounds, after the child drawn before it.
        Friend Overridable Function Place(ByVal child As XRControl, ByVal bounds As Rectangle, ByVal previous As Rectangle) As Rectangle
            Return New Rectangle(bounds.Location + New Size(child.Location), child.Size)
        End Function

        ' Sets the bound texts of this control and those inside it from one row of the data source.
        Friend Sub Bind(ByVal row As DataRow)
            For Each b As XRBinding In DataBindings.Where(Function(x) x.PropertyName = "Text")
                Text = String.Format(b.FormatString, row(b.DataMember))
            Next
            For Each c As XRControl In Children
                c.Bind(row)
            Next
        End Sub

        Friend Overridable Sub Draw(ByVal g As Graphics, ByVal bounds As Rectangle)
            Dim previous As Rectangle = Rectangle.Empty
            For Each c As XRControl In Children
                previous = Place(c, bounds, previous)
                c.Draw(g, previous)
            Next
            If Not Children.Any() AndAlso Text <> "" Then
                Dim area As New Rectangle(bounds.X + Padding.Left, bounds.Y + Padding.Top, bounds.Width - Padding.Left - Padding.Right, bounds.Height - Padding.Top - Padding.Bottom)
                Using format As New StringFormat With {.Alignment = CType(TextAlignment Mod 3, StringAlignment), .LineAlignment = CType(TextAlignment \ 3, StringAlignment)}, brush As New SolidBrush(ForeColor)
                    g.DrawString(Text, Font, brush, area, format)
                End Using
            End If
            Using pen As New Pen(BorderColor)
                If (Borders And BorderSide.Left) <> 0 Then g.DrawLine(pen, bounds.Left, bounds.Top, bounds.Left, bounds.Bottom - 1)
                If (Borders And BorderSide.Top) <> 0 Then g.DrawLine(pen, bounds.Left, bounds.Top, bounds.Right - 1, bounds.Top)
                If (Borders And BorderSide.Right) <> 0 Then g.DrawLine(pen, bounds.Right - 1, bounds.Top, bounds.Right - 1, bounds.Bottom - 1)
                If (Borders And BorderSide.Bottom) <> 0 Then g.DrawLine(pen, bounds.Left, bounds.Bottom - 1, bounds.Right - 1, bounds.Bottom - 1)
            End Using
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl

        Public Property Multiline As Boolean
        Public Property CanGrow As Boolean = True
    End Class

    Public Class XRTableCell
        Inherits XRLabel
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As New List(Of XRTableCell)

        Friend Overrides ReadOnly Property Children As IEnumerable(Of XRControl)
            Get
                Return Cells
            End Get
        End Property

        ' Cells side by side.
        Friend Overrides Function Place(ByVal child As XRControl, ByVal bounds As Rectangle, ByVal previous As Rectangle) As Rectangle
            Return New Rectangle(If(previous.IsEmpty, bounds.X, previous.Right), bounds.Y, child.Size.Width, bounds.Height)
        End Function
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property Rows As New List(Of XRTableRow)

        Friend Overrides ReadOnly Property Children As IEnumerable(Of XRControl)
            Get
                Return Rows
            End Get
        End Property

        ' Rows one under the other.
        Friend Overrides Function Place(ByVal child As XRControl, ByVal bounds As Rectangle, ByVal previous As Rectangle) As Rectangle
            Return New Rectangle(bounds.X, If(previous.IsEmpty, bounds.Y, previous.Bottom), bounds.Width, child.Size.Height)
        End Function

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRPictureBox
        Inherits XRControl

        Public Property Image As Image

        Friend Overrides Sub Draw(ByVal g As Graphics, ByVal bounds As Rectangle)
            If Image IsNot Nothing Then g.DrawImage(Image, bounds)
            MyBase.Draw(g, bounds)
        End Sub
    End Class

End Namespace
