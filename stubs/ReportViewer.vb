' Stand-in for Microsoft.Reporting.WinForms (Microsoft's ReportViewer control and its LocalReport), which no
' package serves here. The .rdlc named by ReportEmbeddedResource is not read: RefreshReport shows the rows
' of the first data source in a grid, and Render hands the callback one EMF stream per page that lists
' those rows. The EMF is written by hand (GDI+ can record metafiles but Mono's libgdiplus can't), with text
' as filled outlines in path records, which both GDI+ and libgdiplus can play back.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Text

Namespace Microsoft.Reporting.WinForms

    Public Delegate Function CreateStreamCallback(ByVal name As String, ByVal extension As String, ByVal encoding As Encoding, ByVal mimeType As String, ByVal willSeek As Boolean) As Stream

    Public Class Warning
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal dataSourceValue As Object)
            Me.Name = name
            Value = dataSourceValue
        End Sub
    End Class

    Public Class ReportViewer
        Inherits Control

        Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}

        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub New()
            Controls.Add(grid)
        End Sub

        Public Sub RefreshReport()
            grid.DataSource = LocalReport.DataSources(0).Value
        End Sub
    End Class

    Public Class LocalReport
        Private Const PageWidth As Integer = 5100, PageHeight As Integer = 6600, Margin As Integer = 150, EmSize As Integer = 60, LineHeight As Integer = 80
        Private emf As BinaryWriter
        Private emfRecords As Integer

        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String

        ' Pages of 8.5 x 11 inches in units of 1/600 inch; a line of text per row, column names first.
        ' format and deviceInfo are not read.
        Public Sub Render(ByVal format As String, ByVal deviceInfo As String, ByVal createStream As CreateStreamCallback, ByRef warnings As Warning())
            Dim data As Object = DataSources(0).Value
            Dim props As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(data)
            Dim lines As New List(Of String)
            Dim cells As New List(Of String)
            For Each p As PropertyDescriptor In props
                cells.Add(p.Name)
            Next
            lines.Add(String.Join(" | ", cells))
            For Each item As Object In ListBindingHelper.GetList(data)
                cells.Clear()
                For Each p As PropertyDescriptor In props
                    cells.Add(Convert.ToString(p.GetValue(item)))
                Next
                lines.Add(String.Join(" | ", cells))
            Next
            warnings = New Warning() {}
            Dim page As Integer = 1
            Dim pagePath As New GraphicsPath
            Dim y As Integer = Margin
            For Each line As String In lines
                Do ' a line wider than the page goes on in the next line
                    Dim linePath As New GraphicsPath
                    linePath.AddString(line, FontFamily.GenericSansSerif, 0, EmSize, New Point(Margin, y), StringFormat.GenericTypographic)
                    Dim fit As Integer = CInt(Math.Floor(line.Length * (PageWidth - 2 * Margin) / Math.Max(linePath.GetBounds().Width, 1)))
                    If fit < line.Length Then
                        linePath.Reset()
                        linePath.AddString(line.Substring(0, fit), FontFamily.GenericSansSerif, 0, EmSize, New Point(Margin, y), StringFormat.GenericTypographic)
                        line = line.Substring(fit)
                    Else
                        line = ""
                    End If
                    pagePath.AddPath(linePath, False)
                    y += LineHeight
                    If y > PageHeight - Margin - LineHeight Then
                        WriteEmf(createStream("Page" & page, "emf", Nothing, "image/x-emf", True), pagePath)
                        page += 1
                        pagePath = New GraphicsPath
                        y = Margin
                    End If
                Loop While line <> ""
            Next
            If y > Margin OrElse page = 1 Then WriteEmf(createStream("Page" & page, "emf", Nothing, "image/x-emf", True), pagePath)
        End Sub

        ' EMF: header, stock black brush, the outlines as one path (MoveTo, LineTo, CloseFigure per figure), FillPath, EOF.
        Private Sub WriteEmf(ByVal stream As Stream, ByVal path As GraphicsPath)
            Dim records As New MemoryStream
            emf = New BinaryWriter(records)
            emfRecords = 1
            Record(37, &H80000004) ' EMR_SELECTOBJECT BLACK_BRUSH
            Record(59) ' EMR_BEGINPATH
            path.Flatten(Nothing, 2)
            Dim points() As PointF = path.PathPoints
            Dim types() As Byte = path.PathTypes
            For i As Integer = 0 To points.Length - 1
                If (types(i) And 7) = 0 AndAlso i > 0 Then Record(61) ' EMR_CLOSEFIGURE
                Record(If((types(i) And 7) = 0, 27, 54), CInt(points(i).X), CInt(points(i).Y)) ' EMR_MOVETOEX, EMR_LINETO
            Next
            Record(61)
            Record(60) ' EMR_ENDPATH
            Record(62, 0, 0, PageWidth - 1, PageHeight - 1) ' EMR_FILLPATH
            Record(14, 0, 16, 20) ' EMR_EOF
            Dim header As New BinaryWriter(stream)
            For Each v As Integer In New Integer() {1, 88, 0, 0, PageWidth - 1, PageHeight - 1, 0, 0, 21590, 27940, &H464D4520, &H10000,
                                                    CInt(88 + records.Length), emfRecords, 1, 0, 0, 0, PageWidth, PageHeight, 216, 279}
                header.Write(v)
            Next
            header.Write(records.ToArray())
            header.Flush()
        End Sub

        Private Sub Record(ByVal type As Integer, ByVal ParamArray values() As Integer)
            emf.Write(type)
            emf.Write(8 + 4 * values.Length)
            For Each v As Integer In values
                emf.Write(v)
            Next
            emfRecords += 1
        End Sub
    End Class

End Namespace
