' Stand-in for the report engine GrapeCity.ActiveReports (section reports), which no registry serves
' here. A plain engine of its own: a report is a list of sections (group headers, detail, group
' footers) holding text boxes, labels and lines placed in inches. Run
' binds the text boxes to the rows of DataSource, breaks the groups where their field changes,
' raises each section's Format event and lays the sections out onto pages, which are drawn with
' System.Drawing (see GrapeCity.ActiveReports.Output.vb for viewing, PDF and printing).
Imports System.ComponentModel
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace GrapeCity.ActiveReports

    Public Class PageSettings
        Public Property PaperWidth As Single = 8.27F
        Public Property PaperHeight As Single = 11.69F
        Public Property MarginLeft As Single = 0.4F
        Public Property MarginTop As Single = 0.4F
        Public Property MarginBottom As Single = 0.4F
    End Class

    ''' <summary>A field of the current data row.</summary>
    Public Class Field
        Public Property Value As Object
    End Class

    Public Class FieldCollection
        Private ReadOnly mReport As SectionReport

        Friend Sub New(ByVal report As SectionReport)
            mReport = report
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Field
            Get
                Return New Field With {.Value = If(mReport.CurrentRow Is Nothing, Nothing, mReport.CurrentRow(name))}
            End Get
        End Property
    End Class

    Public Class SectionReport
        Inherits Component

        Public ReadOnly Property Sections As New List(Of Section)
        Public ReadOnly Property PageSettings As New PageSettings
        Public Property DataSource As Object
        Public ReadOnly Property Document As New SectionDocument
        Public ReadOnly Property Fields As FieldCollection
        Friend Property CurrentRow As DataRow

        Public Event ReportStart As EventHandler

        Private mPage As Page
        Private mY As Single

        Public Sub New()
            Fields = New FieldCollection(Me)
        End Sub

        Public Sub Run()
            Run(False)
        End Sub

        ''' <summary>Lays the report out onto Document.Pages.</summary>
        Public Sub Run(ByVal syncDocument As Boolean)
            Document.Pages.Clear()
            RaiseEvent ReportStart(Me, EventArgs.Empty)
            Dim rows As List(Of DataRow) = DataRows()
            Dim headers = Sections.OfType(Of GroupHeader)().ToList()
            Dim footers = Sections.OfType(Of GroupFooter)().Reverse().ToList()
            Dim detail = Sections.OfType(Of Detail)().FirstOrDefault()
            ' Closes the groups from the innermost out to level, with the last row of the group current.
            Dim closeGroups = Sub(level As Integer)
                                  For i As Integer = footers.Count - 1 To level Step -1
                                      PrintSection(footers(i))
                                  Next
                              End Sub
            StartPage()
            For r As Integer = 0 To rows.Count - 1
                Dim level As Integer = 0
                If r > 0 Then
                    Dim previous As DataRow = rows(r - 1), current As DataRow = rows(r)
                    level = headers.FindIndex(Function(h) Not Object.Equals(previous(h.DataField), current(h.DataField)))
                    If level < 0 Then level = headers.Count
                    CurrentRow = previous
                    closeGroups(level)
                End If
                CurrentRow = rows(r)
                For i As Integer = level To headers.Count - 1
                    If r > 0 AndAlso headers(i).NewPage = SectionReportModel.NewPage.Before Then
                        StartPage()
                    End If
                    PrintSection(headers(i))
                Next
                If detail IsNot Nothing Then PrintSection(detail)
            Next
            If rows.Count > 0 Then closeGroups(0)
            CurrentRow = Nothing
        End Sub

        ''' <summary>
        ''' Only a DataTable gives rows here. Any other DataSource, and none, gives an empty report.
        ''' The real engine also binds other sources, such as a DataView.
        ''' </summary>
        Private Function DataRows() As List(Of DataRow)
            If TypeOf DataSource Is DataTable Then Return DirectCast(DataSource, DataTable).Rows.Cast(Of DataRow)().ToList()
            Return New List(Of DataRow)
        End Function

        Private Function PageBottom() As Single
            Return PageSettings.PaperHeight - PageSettings.MarginBottom
        End Function

        Private Sub StartPage()
            mPage = New Page(PageSettings.PaperWidth, PageSettings.PaperHeight)
            Document.Pages.Add(mPage)
            mY = PageSettings.MarginTop
        End Sub

        ''' <summary>Binds, formats and places one section at the current position.</summary>
        Private Sub PrintSection(ByVal s As Section)
            For Each c In s.Controls.OfType(Of TextBox)()
                If c.DataField <> "" AndAlso CurrentRow IsNot Nothing Then c.Value = CurrentRow(c.DataField)
            Next
            s.OnFormat()
            ' Section and control heights stay as set, so a text box never grows to fit its text.
            ' The real engine's CanGrow lets a text box, and its section, grow. A section that
            ' would cross PageBottom starts a new page here.
            If mY + s.Height > PageBottom() Then
                StartPage()
            End If
            For Each c In s.Controls
                c.Render(mPage, PageSettings.MarginLeft, mY)
            Next
            mY += s.Height
        End Sub

    End Class

End Namespace

Namespace GrapeCity.ActiveReports.SectionReportModel

    ''' <summary>
    ''' Only None and Before exist in this stub. The real enum also has After and BeforeAfter.
    ''' </summary>
    Public Enum NewPage
        None
        Before
    End Enum

    Public Enum TextAlignment
        Left
        Center
        Right
    End Enum

    Public MustInherit Class Section
        Public Property Name As String = ""
        Public Property Height As Single
        Public ReadOnly Property Controls As New List(Of ARControl)

        Public Event Format As EventHandler

        Friend Sub OnFormat()
            RaiseEvent Format(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class Detail
        Inherits Section
    End Class

    Public Class GroupHeader
        Inherits Section
        Public Property DataField As String = ""
        Public Property NewPage As SectionReportModel.NewPage
    End Class

    Public Class GroupFooter
        Inherits Section
    End Class

    Public MustInherit Class ARControl
        Public Property Name As String = ""
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single

        Friend MustOverride Sub Render(ByVal page As Page, ByVal x As Single, ByVal y As Single)
    End Class

    Public Class Label
        Inherits ARControl
        Public Property Text As String = ""
        Public Property Font As New Font("ＭＳ ゴシック", 10.0F)
        Public Property Alignment As TextAlignment
        ''' <summary>Draws a frame around the box.</summary>
        Public Property Border As Boolean

        Friend Overrides Sub Render(ByVal page As Page, ByVal x As Single, ByVal y As Single)
            page.Items.Add(New PageText(Text, New RectangleF(x + Left, y + Top, Width, Height), Font, Alignment, Border))
        End Sub
    End Class

    ''' <summary>A label bound to DataField; Value is shown through OutputFormat.</summary>
    Public Class TextBox
        Inherits Label
        Public Property DataField As String = ""
        Public Property OutputFormat As String = ""
        Private mValue As Object

        Public Property Value As Object
            Get
                Return mValue
            End Get
            Set(value As Object)
                mValue = value
                If value Is Nothing OrElse IsDBNull(value) Then
                    Text = ""
                ElseIf OutputFormat <> "" AndAlso TypeOf value Is IFormattable Then
                    Text = DirectCast(value, IFormattable).ToString(OutputFormat, Nothing)
                Else
                    Text = value.ToString.TrimEnd()
                End If
            End Set
        End Property
    End Class

    Public Class Line
        Inherits ARControl
        Public Property LineWeight As Single = 1.0F

        Friend Overrides Sub Render(ByVal page As Page, ByVal x As Single, ByVal y As Single)
            page.Items.Add(New PageLine(x + Left, y + Top, x + Left + Width, y + Top + Height, LineWeight))
        End Sub
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Document

    Public Class Printer
        Public Property PrinterName As String = ""
    End Class

    Public Class SectionDocument
        Public ReadOnly Property Pages As New List(Of Page)
        Public ReadOnly Property Printer As New Printer
    End Class

    Public MustInherit Class PageItem
        Friend MustOverride Sub Draw(ByVal g As Graphics, ByVal dpi As SizeF)
    End Class

    Public Class PageText
        Inherits PageItem
        Public ReadOnly Text As String
        Public ReadOnly Bounds As RectangleF
        Private ReadOnly mFont As Font
        Private ReadOnly mAlignment As TextAlignment
        Private ReadOnly mBorder As Boolean

        Friend Sub New(ByVal text As String, ByVal bounds As RectangleF, ByVal font As Font, ByVal alignment As TextAlignment, ByVal border As Boolean)
            Me.Text = text
            Me.Bounds = bounds
            mFont = font
            mAlignment = alignment
            mBorder = border
        End Sub

        Friend Overrides Sub Draw(ByVal g As Graphics, ByVal dpi As SizeF)
            Dim rect As New RectangleF(Bounds.X * dpi.Width, Bounds.Y * dpi.Height, Bounds.Width * dpi.Width, Bounds.Height * dpi.Height)
            Dim pad As Single = 0.05F * dpi.Width
            Using format As New StringFormat With {.LineAlignment = StringAlignment.Center, .Alignment = CType(mAlignment, StringAlignment)}
                g.DrawString(Text, mFont, Brushes.Black, New RectangleF(rect.X + pad, rect.Y, rect.Width - 2 * pad, rect.Height), format)
            End Using
            If mBorder Then
                Using pen As New Pen(Color.Black, dpi.Width / 72.0F)
                    g.DrawRectangle(pen, rect.X, rect.Y, rect.Width, rect.Height)
                End Using
            End If
        End Sub
    End Class

    Public Class PageLine
        Inherits PageItem
        Private ReadOnly mX1, mY1, mX2, mY2, mWeight As Single

        Friend Sub New(ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single, ByVal weight As Single)
            mX1 = x1 : mY1 = y1 : mX2 = x2 : mY2 = y2 : mWeight = weight
        End Sub

        Friend Overrides Sub Draw(ByVal g As Graphics, ByVal dpi As SizeF)
            Using pen As New Pen(Color.Black, mWeight * dpi.Width / 72.0F)
                g.DrawLine(pen, mX1 * dpi.Width, mY1 * dpi.Height, mX2 * dpi.Width, mY2 * dpi.Height)
            End Using
        End Sub
    End Class

    ''' <summary>One laid-out page; sizes in inches.</summary>
    Public Class Page
        Public ReadOnly Property Width As Single
        Public ReadOnly Property Height As Single
        Public ReadOnly Property Items As New List(Of PageItem)

        Friend Sub New(ByVal width As Single, ByVal height As Single)
            Me.Width = width
            Me.Height = height
        End Sub

        ''' <summary>Draws the page onto g in device pixels (inches times the device's dots per inch).</summary>
        Friend Sub Draw(ByVal g As Graphics)
            Dim state = g.Save()
            g.PageUnit = GraphicsUnit.Pixel
            g.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
            For Each item In Items
                item.Draw(g, New SizeF(g.DpiX, g.DpiY))
            Next
            g.Restore(state)
        End Sub

        ''' <summary>The page as a picture of dpi dots per inch.</summary>
        Public Function ToBitmap(ByVal dpi As Single) As Bitmap
            Dim bmp As New Bitmap(CInt(Width * dpi), CInt(Height * dpi))
            bmp.SetResolution(dpi, dpi)
            Using g = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                Draw(g)
            End Using
            Return bmp
        End Function
    End Class

End Namespace
