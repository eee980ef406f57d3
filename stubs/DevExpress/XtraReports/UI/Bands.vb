' Stand-in for DevExpress.XtraReports.UI (DevExpress WinForms suite): the bands a report is made of (margins,
' report and page headers/footers, detail, detail report) and XtraReportBase, which holds bands and a data source.

Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    ''' <summary>A horizontal strip of a report holding controls; HeightF is its designed height.</summary>
    Public Class Band
        Inherits XRControl

        ''' <summary>Lays the band out at its designed height or more; coordinates start at the band's top left.</summary>
        Friend Overridable Function PrintBand(ctx As RenderContext) As RenderResult
            ApplyBindings(ctx)
            If Not Visible Then Return Nothing
            If Not FireBeforePrint() OrElse Not Visible Then Return Nothing
            Dim r = PrintChildren(ctx, Controls, 0, 0, HeightF)
            If Not OwnBackColor.IsEmpty AndAlso OwnBackColor.A > 0 Then
                Dim back = OwnBackColor
                Dim rect As New RectangleF(0, 0, ctx.ContentWidth, r.Height)
                r.Paints.Insert(0, Sub(g) Painter.FillBack(g, rect, back))
            End If
            FireAfterPrint()
            Return r
        End Function
    End Class

    Public Class MarginBand
        Inherits Band
    End Class

    Public Class TopMarginBand
        Inherits MarginBand
    End Class

    Public Class BottomMarginBand
        Inherits MarginBand
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class PageBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits PageBand
    End Class

    Public Class PageFooterBand
        Inherits PageBand
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class BandCollection
        Inherits System.Collections.ObjectModel.Collection(Of Band)

        Private ReadOnly _owner As XtraReportBase

        Friend Sub New(owner As XtraReportBase)
            _owner = owner
        End Sub

        Public Sub AddRange(bands As Band())
            For Each b In bands
                Add(b)
            Next
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As Band
            Get
                Return Me.FirstOrDefault(Function(b) b.Name = name)
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As Band)
            item.SetParent(_owner)
            MyBase.InsertItem(index, item)
        End Sub

        Friend Function OfKind(Of T As Band)() As T
            Return Me.OfType(Of T)().FirstOrDefault()
        End Function
    End Class

    ''' <summary>Bands printed for each row of a data source (once when there is none).</summary>
    Public Class XtraReportBase
        Inherits Band

        Public Sub New()
            Bands = New BandCollection(Me)
        End Sub

        Public ReadOnly Property Bands As BandCollection
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property DataAdapter As Object
        Public Property FilterString As String = ""

        ''' <summary>The rows to print: the data source's items, or one pass without data.</summary>
        Friend Function GetRows(ctx As RenderContext) As IList
            Dim list As IList = Nothing
            If DataSource IsNot Nothing Then
                list = RenderContext.GetList(DataSource, DataMember)
            ElseIf DataMember <> "" Then
                ' A relation of the enclosing row, e.g. a DataRelation's name.
                Dim parent = TryCast(ctx.CurrentItem, DataRowView)
                If parent IsNot Nothing Then
                    Dim relation = DataMember.Substring(DataMember.LastIndexOf("."c) + 1)
                    Try
                        list = parent.CreateChildView(relation)
                    Catch ex As Exception
                        list = Nothing
                    End Try
                End If
            End If
            If list Is Nothing Then Return New Object() {Nothing}
            Return list
        End Function

        ''' <summary>Prints the bands of this (sub)report: header, a detail for each row with nested detail reports,
        ''' footer.</summary>
        Friend Sub PrintBody(ctx As RenderContext, pages As PageBuilder)
            Dim header = Bands.OfKind(Of ReportHeaderBand)()
            Dim detail = Bands.OfKind(Of DetailBand)()
            Dim footer = Bands.OfKind(Of ReportFooterBand)()
            Dim subReports = Bands.OfType(Of DetailReportBand)().OrderBy(Function(d) d.Level).ToList()
            If TypeOf Me Is DetailReportBand Then
                ApplyBindings(ctx)
                If Not Visible OrElse Not FireBeforePrint() OrElse Not Visible Then Return
            End If
            If header IsNot Nothing Then pages.Place(header.PrintBand(ctx))
            If TypeOf Me Is XtraReport Then pages.PlacePageHeaderOnFirstPage()
            Dim source = DataSource
            Dim rows = GetRows(ctx)
            For Each item In rows
                ctx.Push(source, item)
                If detail IsNot Nothing Then pages.Place(detail.PrintBand(ctx))
                For Each sr In subReports
                    sr.PrintBody(ctx, pages)
                Next
                ctx.Pop()
            Next
            If footer IsNot Nothing Then pages.Place(footer.PrintBand(ctx))
            If TypeOf Me Is DetailReportBand Then FireAfterPrint()
        End Sub
    End Class

    Public Class DetailReportBand
        Inherits XtraReportBase

        Public Property Level As Integer
    End Class
End Namespace
