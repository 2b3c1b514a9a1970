' Stand-in for DevExpress XtraReports, which no package registry here serves. It holds only the
' members that FennorenPOTransaction calls and draws nothing; in place of the renderer,
' ExportToText writes the report as plain text.
Namespace Global.DevExpress.XtraReports.UI

    Public Class XtraReport
        Inherits Component

        Public ReadOnly Property Bands As New List(Of Band)
        Public ReadOnly Property Watermark As New DevExpress.XtraPrinting.Drawing.Watermark

        ''' <summary>
        ''' Writes the watermark text when set, then the bands in order: a line for each label and
        ''' for each table row, whose cells stand on one line. Controls with no text print nothing.
        ''' </summary>
        Public Sub ExportToText(ByVal path As String)
            Dim lines As New List(Of String)
            If Not String.IsNullOrEmpty(Watermark.Text) Then lines.Add(Watermark.Text)
            For Each band As Band In Bands
                band.WriteTo(lines, Nothing)
            Next
            IO.File.WriteAllLines(path, lines)
        End Sub
    End Class

    Public MustInherit Class Band
        Public ReadOnly Property Controls As New List(Of XRControl)

        Friend Overridable Sub WriteTo(ByVal lines As List(Of String), ByVal row As DataRow)
            For Each control As XRControl In Controls
                control.WriteTo(lines, row)
            Next
        End Sub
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
        Public Property DataMember As String

        ''' <summary>
        ''' The detail band prints once per row of the DataSource's DataMember table, the others once.
        ''' </summary>
        Friend Overrides Sub WriteTo(ByVal lines As List(Of String), ByVal row As DataRow)
            For Each band As Band In Bands
                If TypeOf band Is DetailBand AndAlso DataSource IsNot Nothing Then
                    For Each dataRow As DataRow In CType(DataSource, DataSet).Tables(DataMember).Rows
                        band.WriteTo(lines, dataRow)
                    Next
                Else
                    band.WriteTo(lines, row)
                End If
            Next
        End Sub
    End Class

    Public Class XRControl
        Public Property Text As String = ""
        Public ReadOnly Property DataBindings As New XRBindingCollection

        ''' <summary>
        ''' The text as printed: where Text is bound and a data row is printing, that row's column.
        ''' </summary>
        Friend Function PrintedText(ByVal row As DataRow) As String
            Dim dataMember As String = DataBindings.DataMemberOf("Text")
            If dataMember Is Nothing OrElse row Is Nothing Then Return Text
            Return Convert.ToString(row(dataMember.Substring(dataMember.LastIndexOf("."c) + 1)))
        End Function

        Friend Overridable Sub WriteTo(ByVal lines As List(Of String), ByVal row As DataRow)
            Dim line As String = PrintedText(row)
            If Not String.IsNullOrEmpty(line) Then lines.Add(line)
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRPageInfo
        Inherits XRControl
    End Class

    Public Class XRPictureBox
        Inherits XRControl
    End Class

    Public Class XRTableCell
        Inherits XRControl
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As New List(Of XRTableCell)

        Friend Overrides Sub WriteTo(ByVal lines As List(Of String), ByVal row As DataRow)
            Dim texts = Cells.Select(Function(cell) cell.PrintedText(row)).Where(Function(text) Not String.IsNullOrEmpty(text))
            If texts.Any Then lines.Add(String.Join(" ", texts))
        End Sub
    End Class

    Public Class XRTable
        Inherits XRControl

        Public ReadOnly Property Rows As New List(Of XRTableRow)

        Friend Overrides Sub WriteTo(ByVal lines As List(Of String), ByVal row As DataRow)
            For Each tableRow As XRTableRow In Rows
                tableRow.WriteTo(lines, row)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' A control's bindings: each property bound to a "Table.Column" data member, whose rows come
    ''' from the band that prints the control.
    ''' </summary>
    Public Class XRBindingCollection
        Private ReadOnly members As New Dictionary(Of String, String)

        Public Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            members(propertyName) = dataMember
        End Sub

        Friend Function DataMemberOf(ByVal propertyName As String) As String
            Dim dataMember As String = Nothing
            members.TryGetValue(propertyName, dataMember)
            Return dataMember
        End Function
    End Class

End Namespace

Namespace Global.DevExpress.XtraPrinting.Drawing

    Public Class Watermark
        Public Property Text As String
        Public Property TextDirection As DirectionMode
        Public Property ShowBehind As Boolean
        Public Property TextTransparency As Integer
        Public Property ForeColor As System.Drawing.Color
    End Class

    Public Enum DirectionMode
        ForwardDiagonal
    End Enum

End Namespace
