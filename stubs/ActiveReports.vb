' Stand-in for the DataDynamics ActiveReports report engine, which can't be had. It is not the
' engine: it holds the types and members that the report and its preview use, and lays a report
' out plainly: each label's text and each line at its Left/Top (inches), the Detail split into
' pages at its PageBreak controls, with the page header and footer on every page.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace DDCssLib

    Public Class StyleSheetRule
        Public ReadOnly Property Rule As String
        Public ReadOnly Property Name As String

        Public Sub New(ByVal rule As String, ByVal name As String)
            Me.Rule = rule
            Me.Name = name
        End Sub

        ''' <summary>
        ''' basedOn is dropped in this stub, so a rule takes nothing from the style it names; in
        ''' ActiveReports a style based on another inherits every setting it does not set itself.
        ''' </summary>
        Public Sub New(ByVal rule As String, ByVal name As String, ByVal basedOn As String)
            Me.New(rule, name)
        End Sub
    End Class

End Namespace

Namespace DataDynamics.ActiveReports

    Public Enum BorderLineStyle
        None
        Solid
    End Enum

    Public Enum SummaryType
        None
        PageCount
    End Enum

    Public Enum SummaryRunning
        None
        All
    End Enum

    Public Enum SizeModes
        Clip
        Stretch
        Zoom
    End Enum

    Public Class Border
        Public Property BottomColor As Color
        Public Property BottomStyle As BorderLineStyle
        Public Property LeftColor As Color
        Public Property LeftStyle As BorderLineStyle
        Public Property RightColor As Color
        Public Property RightStyle As BorderLineStyle
        Public Property TopColor As Color
        Public Property TopStyle As BorderLineStyle
    End Class

    ''' <summary>
    ''' A report control; places are in inches from the top left of its section.
    ''' </summary>
    Public MustInherit Class ARControl
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Visible As Boolean = True
        Public ReadOnly Property Border As New Border

        Public Property Size As SizeF
            Get
                Return New SizeF(Width, Height)
            End Get
            Set(ByVal value As SizeF)
                Width = value.Width
                Height = value.Height
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Label
        Inherits ARControl
        Public Property Text As String = ""
        Public Property Style As String = ""
        Public Property HyperLink As String
    End Class

    Public Class TextBox
        Inherits Label
        Public Property CanGrow As Boolean = True
        Public Property SummaryType As SummaryType
        Public Property SummaryRunning As SummaryRunning
    End Class

    Public Class Line
        Inherits ARControl
        Public Property LineWeight As Single = 1
        Public Property X1 As Single
        Public Property X2 As Single
        Public Property Y1 As Single
        Public Property Y2 As Single
    End Class

    Public Class Picture
        Inherits ARControl
        Public Property Image As Image
        Public Property ImageData As Stream
        Public Property SizeMode As SizeModes
        Public Property LineWeight As Single
    End Class

    Public Class PageBreak
        Inherits ARControl
    End Class

    Public Class ControlCollection
        Inherits System.Collections.ObjectModel.Collection(Of ARControl)

        Public Sub AddRange(ByVal controls() As ARControl)
            For Each c As ARControl In controls
                Add(c)
            Next
        End Sub
    End Class

    Public MustInherit Class Section
        Public Property Name As String
        Public Property Height As Single
        Public ReadOnly Property Controls As New ControlCollection
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class Detail
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class Margins
        Public Property Top As Single = 1
        Public Property Bottom As Single = 1
        Public Property Left As Single = 1
        Public Property Right As Single = 1
    End Class

    Public Class PageSettings
        Public ReadOnly Property Margins As New Margins
        Public Property DefaultPaperSize As Boolean = True
        Public Property Orientation As Document.PageOrientation
        Public Property PaperKind As Printing.PaperKind = Printing.PaperKind.A4
        Public Property PaperWidth As Single = 8.267716!
        Public Property PaperHeight As Single = 11.69291!
    End Class

    Public Class SectionCollection
        Inherits System.Collections.ObjectModel.Collection(Of Section)
    End Class

    Public Class StyleSheet
        Inherits System.Collections.ObjectModel.Collection(Of DDCssLib.StyleSheetRule)
    End Class

    Public Class ActiveReport3
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property PageSettings As New PageSettings
        Public Property PrintWidth As Single
        Public Property MasterReport As Boolean
        Public ReadOnly Property Sections As New SectionCollection
        Public ReadOnly Property StyleSheet As New StyleSheet
        Public Property Document As New Global.DataDynamics.ActiveReports.Document.Document("ARNet Document")

        ''' <summary>
        ''' Only these three events exist in this stub, raised from Run; ActiveReports raises
        ''' further events, among them DataInitialize, FetchData and ReportEnd, none of which is
        ''' ever raised here.
        ''' </summary>
        Public Event ReportStart As EventHandler
        Public Event PageStart As EventHandler
        Public Event PageEnd As EventHandler

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub Run()
            Run(False)
        End Sub

        ''' <summary>
        ''' Raises ReportStart once, then lays out each page (PageStart, its controls, PageEnd).
        ''' </summary>
        Public Sub Run(ByVal syncDocument As Boolean)
            RaiseEvent ReportStart(Me, EventArgs.Empty)
            Me.Document.Pages.Clear()
            Dim header As Section = Sections.OfType(Of PageHeader)().FirstOrDefault()
            ' Detail is laid out once here, with no data source behind it; ActiveReports repeats
            ' the Detail section for each record its data source supplies.
            Dim detail As Section = Sections.OfType(Of Detail)().FirstOrDefault()
            Dim footer As Section = Sections.OfType(Of PageFooter)().FirstOrDefault()
            Dim breaks As New List(Of Single) From {0}
            breaks.AddRange(detail.Controls.OfType(Of PageBreak)().Select(Function(b) b.Top).OrderBy(Function(t) t))
            Dim baseSize As Single = BaseFontSize()
            For p As Integer = 0 To breaks.Count - 1
                RaiseEvent PageStart(Me, EventArgs.Empty)
                Dim m As Margins = PageSettings.Margins
                Dim page As New Global.DataDynamics.ActiveReports.Document.Page(PageSettings.PaperWidth, PageSettings.PaperHeight)
                Dim headH As Single = If(header Is Nothing, 0, header.Height)
                Dim footH As Single = If(footer Is Nothing, 0, footer.Height)
                If header IsNot Nothing Then Place(page, header.Controls, m.Left, m.Top, 0, 1, p + 1, breaks.Count, baseSize)
                Dim start As Single = breaks(p)
                Dim finish As Single = If(p + 1 < breaks.Count, breaks(p + 1), Single.MaxValue)
                Dim items As List(Of ARControl) = detail.Controls.Where(Function(c) c.Top >= start AndAlso c.Top < finish AndAlso Not TypeOf c Is PageBreak).ToList()
                Dim needed As Single = If(items.Count = 0, 0, items.Max(Function(c) c.Top + c.Height) - start)
                Dim room As Single = PageSettings.PaperHeight - m.Top - m.Bottom - headH - footH
                ' Detail content taller than the room between header and footer is shrunk here,
                ' text size included, to fit one page; ActiveReports does not scale controls but
                ' carries the overflow onto following pages.
                Dim scale As Single = If(needed > room, room / needed, 1)
                Place(page, items, m.Left, m.Top + headH, start, scale, p + 1, breaks.Count, baseSize)
                If footer IsNot Nothing Then Place(page, footer.Controls, m.Left, PageSettings.PaperHeight - m.Bottom - footH, 0, 1, p + 1, breaks.Count, baseSize)
                Me.Document.Pages.Add(page)
                RaiseEvent PageEnd(Me, EventArgs.Empty)
            Next
        End Sub

        Private Function BaseFontSize() As Single
            For Each rule As DDCssLib.StyleSheetRule In StyleSheet
                If rule.Name = "Normal" Then Return Global.DataDynamics.ActiveReports.Document.Page.StyleSize(rule.Rule, 10)
            Next
            Return 10
        End Function

        Private Shared Sub Place(ByVal page As Global.DataDynamics.ActiveReports.Document.Page, ByVal controls As IEnumerable(Of ARControl), ByVal x0 As Single, ByVal y0 As Single, ByVal start As Single, ByVal scale As Single, ByVal pageNo As Integer, ByVal pageCount As Integer, ByVal baseSize As Single)
            For Each c As ARControl In controls
                If Not c.Visible Then Continue For
                ' Control borders are never drawn in this stub, and HyperLink and CanGrow have no
                ' effect; ActiveReports draws each border side whose style is not None and lets a
                ' growable text box stretch to fit its text.
                Dim r As New RectangleF(x0 + c.Left * scale, y0 + (c.Top - start) * scale, c.Width * scale, c.Height * scale)
                If TypeOf c Is Line Then
                    Dim ln As Line = DirectCast(c, Line)
                    page.AddLine(x0 + ln.X1 * scale, y0 + (ln.Y1 - start) * scale, x0 + ln.X2 * scale, y0 + (ln.Y2 - start) * scale, ln.LineWeight)
                ElseIf TypeOf c Is Picture Then
                    ' SizeMode and ImageData are ignored here, so only Image is drawn, always
                    ' stretched to the control's box; ActiveReports clips or zooms the picture
                    ' when SizeMode is Clip or Zoom.
                    If DirectCast(c, Picture).Image IsNot Nothing Then page.AddImage(r, DirectCast(c, Picture).Image)
                ElseIf TypeOf c Is TextBox AndAlso DirectCast(c, TextBox).SummaryType = SummaryType.PageCount Then
                    Dim t As TextBox = DirectCast(c, TextBox)
                    page.AddText(r, CStr(If(t.SummaryRunning = SummaryRunning.All, pageNo, pageCount)), t.Style, baseSize * scale)
                ElseIf TypeOf c Is Label Then
                    page.AddText(r, DirectCast(c, Label).Text, DirectCast(c, Label).Style, baseSize * scale)
                End If
            Next
        End Sub
    End Class

End Namespace

Namespace DataDynamics.ActiveReports.Document

    Public Enum PageOrientation
        [Default]
        Portrait
        Landscape
    End Enum

    ''' <summary>
    ''' One laid-out page: texts, lines and pictures in inches, drawn by Render.
    ''' </summary>
    Public Class Page
        Public ReadOnly Property Width As Single
        Public ReadOnly Property Height As Single
        Private ReadOnly items As New List(Of Action(Of Graphics, Single))

        Public Sub New(ByVal width As Single, ByVal height As Single)
            Me.Width = width
            Me.Height = height
        End Sub

        Friend Shared Function StyleSize(ByVal style As String, ByVal size As Single) As Single
            Dim m = System.Text.RegularExpressions.Regex.Match(If(style, ""), "font-size:\s*([0-9.]+)pt")
            If m.Success Then Return Single.Parse(m.Groups(1).Value, Globalization.CultureInfo.InvariantCulture)
            Return size
        End Function

        Friend Sub AddText(ByVal r As RectangleF, ByVal text As String, ByVal style As String, ByVal baseSize As Single)
            If String.IsNullOrEmpty(text) Then Return
            style = If(style, "")
            Dim size As Single = StyleSize(style, baseSize)
            Dim bold As Boolean = style.Contains("font-weight: bold")
            Dim align As StringAlignment = If(style.Contains("text-align: right"), StringAlignment.Far, If(style.Contains("text-align: center"), StringAlignment.Center, StringAlignment.Near))
            items.Add(Sub(g, dpi)
                          ' Every text is drawn black in the generic sans-serif face here,
                          ' whatever font-family or color the style names; only font-size, bold
                          ' and horizontal alignment are read, whereas ActiveReports applies the
                          ' style's font family and colour as well.
                          Using f As New Font(FontFamily.GenericSansSerif, size * dpi / 72.0!, If(bold, FontStyle.Bold, FontStyle.Regular), GraphicsUnit.Pixel),
                                sf As New StringFormat With {.Alignment = align, .FormatFlags = StringFormatFlags.NoClip}
                              g.DrawString(text, f, Brushes.Black, New RectangleF(r.X * dpi, r.Y * dpi, Math.Max(r.Width, 0.1!) * dpi, Math.Max(r.Height, size / 72.0!) * dpi), sf)
                          End Using
                      End Sub)
        End Sub

        Friend Sub AddLine(ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single, ByVal weight As Single)
            items.Add(Sub(g, dpi)
                          Using pen As New Pen(Color.Black, Math.Max(1, weight * dpi / 96.0!))
                              g.DrawLine(pen, x1 * dpi, y1 * dpi, x2 * dpi, y2 * dpi)
                          End Using
                      End Sub)
        End Sub

        Friend Sub AddImage(ByVal r As RectangleF, ByVal image As Image)
            items.Add(Sub(g, dpi) g.DrawImage(image, r.X * dpi, r.Y * dpi, r.Width * dpi, r.Height * dpi))
        End Sub

        ''' <summary>
        ''' The page drawn at the given resolution (dots per inch).
        ''' </summary>
        Public Function Render(ByVal dpi As Single) As Bitmap
            Dim bmp As New Bitmap(CInt(Width * dpi), CInt(Height * dpi))
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                g.SmoothingMode = SmoothingMode.AntiAlias
                g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
                For Each item In items
                    item(g, dpi)
                Next
            End Using
            Return bmp
        End Function
    End Class

    Public Class Document
        Public Property Name As String
        Public ReadOnly Property Pages As New List(Of Page)

        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub
    End Class

End Namespace

Namespace DataDynamics.ActiveReports.Toolbar

    Public Enum ButtonStyle
        TextAndIcon
        DropDown
        Toggle
    End Enum

    Public Class Tool
        Public Property Caption As String = ""
        Public Property ToolTip As String = ""
        Public Property Id As Integer
        Public Property ImageIndex As Integer = -1
    End Class

    Public Class Button
        Inherits Tool
        Public Property ButtonStyle As ButtonStyle
    End Class

    Public Class Separator
        Inherits Tool
    End Class

    Public Class ToolClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Tool As Tool

        Public Sub New(ByVal tool As Tool)
            Me.Tool = tool
        End Sub
    End Class

    Public Class Toolbar
        Public Property Font As Font
        ''' <summary>
        ''' The viewer's default tools, in the engine's order.
        ''' </summary>
        Public ReadOnly Property Tools As New List(Of Tool) From {
            New Button With {.Id = 1, .Caption = "Open"}, New Button With {.Id = 2, .Caption = "New"},
            New Button With {.Id = 3, .Caption = "Print"}, New Separator,
            New Button With {.Id = 5, .Caption = "TOC"}, New Button With {.Id = 6, .Caption = "Copy"},
            New Button With {.Id = 7, .Caption = "Find"}, New Separator,
            New Button With {.Id = 9, .Caption = "Single"}, New Button With {.Id = 10, .Caption = "Multiple"},
            New Button With {.Id = 11, .Caption = "Continuous"}, New Separator,
            New Button With {.Id = 13, .Caption = "-"}, New Button With {.Id = 14, .Caption = "+"},
            New Button With {.Id = 15, .Caption = "Zoom"}, New Separator,
            New Button With {.Id = 17, .Caption = "<"}, New Button With {.Id = 18, .Caption = ">"},
            New Button With {.Id = 19, .Caption = "Page"}, New Button With {.Id = 20, .Caption = "Back"},
            New Separator, New Button With {.Id = 22, .Caption = "Help"},
            New Separator, New Button With {.Id = 24, .Caption = "About"}}
    End Class

End Namespace

Namespace DataDynamics.ActiveReports.Viewer

    Public Enum ViewType
        Normal
        MultiplePage
        Continuous
    End Enum

    ''' <summary>
    ''' ViewType, CurrentPage and the multiple-page counts change nothing in this stub, which always
    ''' stacks every page at 96 dpi; in ActiveReports they switch the viewer between single,
    ''' multiple and continuous page views and pick the page shown.
    ''' </summary>
    Public Class ReportView
        Public Property CurrentPage As Integer
        Public Property MultiplePageCols As Integer
        Public Property MultiplePageRows As Integer
        Public Property ViewType As ViewType
    End Class

    Public Class TableOfContentsView
        Public Property Text As String
        Public Property Width As Integer
    End Class

    ''' <summary>
    ''' Shows the document's pages one under another, under a toolbar made from Toolbar.Tools.
    ''' </summary>
    Public Class Viewer
        Inherits UserControl

        Public ReadOnly Property ReportViewer As New ReportView
        Public ReadOnly Property TableOfContents As New TableOfContentsView
        Public Property TabTitleLength As Integer
        Public ReadOnly Property Toolbar As New Toolbar.Toolbar

        Public Event ToolClick As EventHandler(Of Toolbar.ToolClickEventArgs)

        Private ReadOnly strip As New ToolStrip
        Private ReadOnly pagesPanel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Color.DimGray}
        Private _document As Document.Document

        Public Sub New()
            Controls.Add(pagesPanel)
            Controls.Add(strip)
        End Sub

        Public Property Document As Document.Document
            Get
                Return _document
            End Get
            Set(ByVal value As Document.Document)
                _document = value
                pagesPanel.Controls.Clear()
                BuildToolbar()
                If value Is Nothing Then Return
                For Each page As Document.Page In value.Pages
                    pagesPanel.Controls.Add(New PictureBox With {.Image = page.Render(96), .SizeMode = PictureBoxSizeMode.AutoSize, .Margin = New Padding(10)})
                Next
            End Set
        End Property

        ''' <summary>
        ''' Makes the toolbar from Toolbar.Tools as they stand when the document is shown.
        ''' </summary>
        Private Sub BuildToolbar()
            strip.Items.Clear()
            If Toolbar.Font IsNot Nothing Then strip.Font = Toolbar.Font
            For Each tool As Toolbar.Tool In Toolbar.Tools
                If TypeOf tool Is Toolbar.Separator Then
                    strip.Items.Add(New ToolStripSeparator)
                Else
                    Dim t As Toolbar.Tool = tool
                    Dim item As New ToolStripButton(tool.Caption) With {.ToolTipText = tool.ToolTip}
                    ' A button here only raises ToolClick; none of the default tools does its own
                    ' work, whereas in ActiveReports tools such as Print, zoom and page navigation
                    ' act without the event being handled.
                    AddHandler item.Click, Sub() RaiseEvent ToolClick(Me, New Toolbar.ToolClickEventArgs(t))
                    strip.Items.Add(item)
                End If
            Next
        End Sub
    End Class

End Namespace

Namespace DataDynamics.ActiveReports.Export.Pdf

    ''' <summary>
    ''' Writes a document as a PDF: each page drawn at 150 dpi and put in the file as a JPEG image.
    ''' </summary>
    Public Class PdfExport
        Implements IDisposable

        Public Sub Export(ByVal document As Document.Document, ByVal filePath As String)
            Const Dpi As Single = 150
            Using file As New FileStream(filePath, FileMode.Create, FileAccess.Write)
                Dim offsets As New List(Of Long)
                Dim write = Sub(s As String)
                                Dim b() As Byte = System.Text.Encoding.ASCII.GetBytes(s)
                                file.Write(b, 0, b.Length)
                            End Sub
                Dim n As Integer = document.Pages.Count
                write("%PDF-1.4" & vbLf)
                offsets.Add(file.Position)
                write("1 0 obj << /Type /Catalog /Pages 2 0 R >> endobj" & vbLf)
                offsets.Add(file.Position)
                Dim kids As String = String.Join(" ", Enumerable.Range(0, n).Select(Function(i) (3 + i * 3) & " 0 R"))
                write("2 0 obj << /Type /Pages /Kids [" & kids & "] /Count " & n & " >> endobj" & vbLf)
                For i As Integer = 0 To n - 1
                    Dim page As Document.Page = document.Pages(i)
                    Dim w As String = (page.Width * 72).ToString("0.##", Globalization.CultureInfo.InvariantCulture)
                    Dim h As String = (page.Height * 72).ToString("0.##", Globalization.CultureInfo.InvariantCulture)
                    Dim jpeg() As Byte
                    Dim pw, ph As Integer
                    ' Text becomes part of the page picture here, so it cannot be selected or
                    ' searched in the file, unlike the PDF that ActiveReports writes with real
                    ' text.
                    Using bmp As Bitmap = page.Render(Dpi), ms As New MemoryStream
                        bmp.Save(ms, Imaging.ImageFormat.Jpeg)
                        jpeg = ms.ToArray()
                        pw = bmp.Width : ph = bmp.Height
                    End Using
                    Dim content As String = "q " & w & " 0 0 " & h & " 0 0 cm /Im0 Do Q"
                    offsets.Add(file.Position)
                    write((3 + i * 3) & " 0 obj << /Type /Page /Parent 2 0 R /MediaBox [0 0 " & w & " " & h & "] /Resources << /XObject << /Im0 " & (4 + i * 3) & " 0 R >> >> /Contents " & (5 + i * 3) & " 0 R >> endobj" & vbLf)
                    offsets.Add(file.Position)
                    write((4 + i * 3) & " 0 obj << /Type /XObject /Subtype /Image /Width " & pw & " /Height " & ph & " /ColorSpace /DeviceRGB /BitsPerComponent 8 /Filter /DCTDecode /Length " & jpeg.Length & " >> stream" & vbLf)
                    file.Write(jpeg, 0, jpeg.Length)
                    write(vbLf & "endstream endobj" & vbLf)
                    offsets.Add(file.Position)
                    write((5 + i * 3) & " 0 obj << /Length " & content.Length & " >> stream" & vbLf & content & vbLf & "endstream endobj" & vbLf)
                Next
                Dim xref As Long = file.Position
                write("xref" & vbLf & "0 " & (offsets.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
                For Each o As Long In offsets
                    write(o.ToString("0000000000") & " 00000 n " & vbLf)
                Next
                write("trailer << /Size " & (offsets.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            End Using
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
