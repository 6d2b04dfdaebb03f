' Stand-in for the report library (DevExpress.XtraReports.UI), which no registry serves: the
' report, its bands and controls with only the members that RPelvelia, Pelvelia and the example
' use. Printing writes each label's text and each table row's cells as lines of a text file;
' there is no layout, font, paging or rendering.
Imports System.ComponentModel
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI
    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Bands As New List(Of Band)
        Public Property Font As Font
        Public Property Margins As Margins
        Public Property Version As String
        Public Property DataSource As Object
        Public Property DataMember As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Prints the report to the file: report header, page header, the detail band once for
        ''' each row of the DataSource's DataMember table, group footer, report footer, page footer.
        ''' </summary>
        Public Sub ExportToText(ByVal path As String)
            Dim rows As Integer = CType(DataSource, DataSet).Tables(DataMember).Rows.Count
            Dim order() As Type = {GetType(ReportHeaderBand), GetType(PageHeaderBand), GetType(DetailBand),
                                   GetType(GroupFooterBand), GetType(ReportFooterBand), GetType(PageFooterBand)}
            Using writer As New StreamWriter(path)
                For Each kind As Type In order
                    For Each band As Band In Bands.Where(Function(b) b.GetType() Is kind)
                        For row As Integer = 0 To If(kind Is GetType(DetailBand), rows - 1, 0)
                            band.Print(writer, row)
                        Next
                    Next
                Next
            End Using
        End Sub
    End Class

    Public Class XRControl
        Public Property Name As String
        Public Property Location As Point
        Public Property Size As Size
        Public Property Padding As PaddingInfo
        Public Property Font As Font
        Public Property Text As String = ""
        Public Property Multiline As Boolean
        Public Property Borders As BorderSide
        Public Property TextAlignment As TextAlignment
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property DataBindings As New XRBindingCollection
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public Event BeforePrint As PrintEventHandler

        ''' <summary>Prepares the control, then prints the controls inside it.</summary>
        Friend Overridable Sub Print(ByVal writer As TextWriter, ByVal row As Integer)
            Prepare(row)
            For Each control As XRControl In Controls
                control.Print(writer, row)
            Next
        End Sub

        ''' <summary>Sets each bound property from the row of its "Table.Column" path, then raises BeforePrint.</summary>
        Friend Sub Prepare(ByVal row As Integer)
            For Each binding As XRBinding In DataBindings
                Dim path() As String = binding.DataMember.Split("."c)
                Dim table As DataTable = CType(binding.DataSource, DataSet).Tables(path(0))
                Dim value As String = If(row < table.Rows.Count, table.Rows(row)(path(1)).ToString(), "")
                CallByName(Me, binding.PropertyName, CallType.Let, value)
            Next
            RaiseEvent BeforePrint(Me, New PrintEventArgs())
        End Sub
    End Class

    Public Class StylePriority
        Public Property UseFont As Boolean
        Public Property UseTextAlignment As Boolean
        Public Property UseBorders As Boolean
        Public Property UseForeColor As Boolean
    End Class

    ''' <summary>Binds a control's property to a "Table.Column" path of a data source.</summary>
    Public Class XRBinding
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataSource As Object
        Public ReadOnly Property DataMember As String

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
        End Sub
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Add(New XRBinding(propertyName, dataSource, dataMember))
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl

        Friend Overrides Sub Print(ByVal writer As TextWriter, ByVal row As Integer)
            Prepare(row)
            writer.WriteLine(Text)
        End Sub
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize

        ''' <summary>The table's rows, which it holds and prints as its controls.</summary>
        Public ReadOnly Property Rows As List(Of XRControl)
            Get
                Return Controls
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As New List(Of XRTableCell)

        ''' <summary>Prints the cells' texts side by side on one line, then the controls inside the cells.</summary>
        Friend Overrides Sub Print(ByVal writer As TextWriter, ByVal row As Integer)
            Prepare(row)
            For Each cell As XRTableCell In Cells
                cell.Prepare(row)
            Next
            writer.WriteLine(String.Join(" | ", Cells.Select(Function(cell) cell.Text)))
            For Each control As XRControl In Cells.SelectMany(Function(cell) cell.Controls)
                control.Print(writer, row)
            Next
        End Sub
    End Class

    Public Class XRTableCell
        Inherits XRLabel
    End Class

    Public Class XRPageInfo
        Inherits XRControl

        Public Property Format As String
    End Class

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

    Public Class GroupFooterBand
        Inherits Band
    End Class
End Namespace
