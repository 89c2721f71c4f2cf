' Stand-in for Crystal Reports: the report engine (CrystalDecisions.CrystalReports.Engine).
' The .rpt layouts are not available, so a report keeps what it is given (a copy of its DataSet,
' its parameter values, its subreports) and ToString renders that as plain text: the title, one
' "name = value" line per parameter, then per table its name, a tab-separated header line and one
' tab-separated line per row, then each subreport the same way. The viewer shows that text,
' ExportToDisk writes it as a PDF and PrintToPrinter appends it to a text file per printer.
Imports CrystalDecisions.Shared

Namespace CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        Private ReadOnly _reportDefinition As New ReportDefinition()
        Private ReadOnly _dataDefinition As New DataDefinition()
        Private ReadOnly _subreports As New Subreports()
        Private ReadOnly _printOptions As New PrintOptions()
        Private _data As DataSet
        ' Set on subreports only: their name, used as their title.
        Friend SubreportName As String

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Return _reportDefinition
            End Get
        End Property

        Public ReadOnly Property DataDefinition As DataDefinition
            Get
                Return _dataDefinition
            End Get
        End Property

        ''' <summary>Subreports by position or name; each is made on first use.</summary>
        Public ReadOnly Property Subreports As Subreports
            Get
                Return _subreports
            End Get
        End Property

        Public ReadOnly Property PrintOptions As PrintOptions
            Get
                Return _printOptions
            End Get
        End Property

        ''' <summary>Keeps a copy of the data, so later changes to the caller's DataSet don't show.</summary>
        Public Sub SetDataSource(dataSet As DataSet)
            _data = If(dataSet Is Nothing, Nothing, dataSet.Copy())
        End Sub

        ''' <summary>Sets a parameter; a name not seen before is added after the others.</summary>
        Public Sub SetParameterValue(name As String, val As Object)
            _dataDefinition.ParameterFields.SetValue(name, val)
        End Sub

        Public Sub ExportToDisk(formatType As ExportFormatType, fileName As String)
            If formatType <> ExportFormatType.PortableDocFormat Then Throw New NotSupportedException("Only PortableDocFormat is supported.")
            File.WriteAllBytes(fileName, TextPdf.Build(ToString()))
        End Sub

        ''' <summary>
        ''' Appends the rendering, once per copy and each copy followed by a form feed line, to
        ''' Printer\&lt;PrintOptions.PrinterName&gt;.txt beside the program. Collation and the page
        ''' range have no effect: every copy holds the whole report.
        ''' </summary>
        Public Sub PrintToPrinter(nCopies As Integer, collated As Boolean, startPageN As Integer, endPageN As Integer)
            Dim folder = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Printer")
            Directory.CreateDirectory(folder)
            Dim copy = ToString() & ChrW(12) & vbCrLf
            Dim text As New StringBuilder()
            For i = 1 To Math.Max(1, nCopies)
                text.Append(copy)
            Next
            File.AppendAllText(Path.Combine(folder, PrinterFileName(_printOptions.PrinterName)), text.ToString())
        End Sub

        Private Shared Function PrinterFileName(printerName As String) As String
            If String.IsNullOrWhiteSpace(printerName) Then Return "Default.txt"
            Dim bad = Path.GetInvalidFileNameChars().Concat("<>:""/\|?*".ToCharArray())
            Dim chars = printerName.Select(Function(c) If(c < " "c OrElse bad.Contains(c), "_"c, c)).ToArray()
            Return New String(chars) & ".txt"
        End Function

        ''' <summary>Lets go of the data, parameters and subreports. Safe to call more than once.</summary>
        Public Sub Close()
            _data = Nothing
            _dataDefinition.ParameterFields.List.Clear()
            For Each subreport In _subreports.List
                subreport.Close()
            Next
            _subreports.List.Clear()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>The plain-text rendering of the report (see the top of this file).</summary>
        Public Overrides Function ToString() As String
            Dim text As New StringBuilder(Title() & vbCrLf)
            For Each field In _dataDefinition.ParameterFields.List
                text.Append(field.Name).Append(" = ").Append(Cell(field.Value)).Append(vbCrLf)
            Next
            If _data IsNot Nothing Then
                For Each table As DataTable In _data.Tables
                    text.Append(vbCrLf).Append(table.TableName).Append(vbCrLf)
                    text.Append(String.Join(vbTab, table.Columns.Cast(Of DataColumn)().Select(Function(c) Cell(c.ColumnName)))).Append(vbCrLf)
                    For Each row As DataRow In table.Rows
                        If row.RowState <> DataRowState.Deleted Then
                            text.Append(String.Join(vbTab, row.ItemArray.Select(Function(v) Cell(v)))).Append(vbCrLf)
                        End If
                    Next
                Next
            End If
            For Each subreport In _subreports.List
                text.Append(vbCrLf).Append(subreport.ToString())
            Next
            Return text.ToString()
        End Function

        Private Function Title() As String
            If SubreportName IsNot Nothing Then Return SubreportName
            Dim name = TryCast(Me, ReportClass)?.ResourceName
            If String.IsNullOrEmpty(name) Then Return [GetType]().Name
            Return If(name.EndsWith(".rpt", StringComparison.OrdinalIgnoreCase), name.Substring(0, name.Length - 4), name)
        End Function

        ' One value on one line: no tabs or line breaks inside; dates as yyyy-MM-dd HH:mm:ss.
        Private Shared Function Cell(value As Object) As String
            Dim text As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then
                text = ""
            ElseIf TypeOf value Is Date Then
                text = CDate(value).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            ElseIf TypeOf value Is Byte() Then
                text = "[" & CType(value, Byte()).Length & " bytes]"
            Else
                text = Convert.ToString(value, CultureInfo.InvariantCulture)
            End If
            Return text.Replace(vbCr, " ").Replace(vbLf, " ").Replace(vbTab, " ")
        End Function
    End Class

    ''' <summary>Base of the generated report classes (rpt*.vb), which override these properties.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New Sections()
    End Class

    ''' <summary>Sections by position. The layout is unknown, so any position has a section.</summary>
    Public Class Sections
        Private ReadOnly _items As New List(Of Section)

        Default Public ReadOnly Property Item(index As Integer) As Section
            Get
                If index < 0 Then Throw New ArgumentOutOfRangeException(NameOf(index))
                While _items.Count <= index
                    _items.Add(New Section())
                End While
                Return _items(index)
            End Get
        End Property
    End Class

    ''' <summary>A report section; it holds nothing, as nothing is laid out.</summary>
    Public Class Section
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields As New ParameterFieldDefinitions()
    End Class

    ''' <summary>The parameters set so far, in the order they were first set.</summary>
    Public Class ParameterFieldDefinitions
        Friend ReadOnly List As New List(Of ParameterFieldDefinition)

        ''' <summary>Throws ArgumentOutOfRangeException past the parameters set so far.</summary>
        Default Public ReadOnly Property Item(index As Integer) As ParameterFieldDefinition
            Get
                Return List(index)
            End Get
        End Property

        Friend Sub SetValue(name As String, value As Object)
            Dim field = List.FirstOrDefault(Function(f) String.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase))
            If field Is Nothing Then
                field = New ParameterFieldDefinition() With {.Name = name}
                List.Add(field)
            End If
            field.Value = value
        End Sub
    End Class

    Public Class ParameterFieldDefinition
        Implements IParameterField

        Friend Name As String
        Friend Value As Object
    End Class

    ''' <summary>Subreports by position or by name, each made on first use (Subreport1, Subreport2, ...).</summary>
    Public Class Subreports
        Friend ReadOnly List As New List(Of ReportDocument)

        Default Public ReadOnly Property Item(index As Integer) As ReportDocument
            Get
                If index < 0 Then Throw New ArgumentOutOfRangeException(NameOf(index))
                While List.Count <= index
                    Add("Subreport" & (List.Count + 1))
                End While
                Return List(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As ReportDocument
            Get
                Dim found = List.FirstOrDefault(Function(r) String.Equals(r.SubreportName, name, StringComparison.OrdinalIgnoreCase))
                Return If(found, Add(name))
            End Get
        End Property

        Private Function Add(name As String) As ReportDocument
            Dim subreport As New ReportDocument() With {.SubreportName = If(name, "")}
            List.Add(subreport)
            Return subreport
        End Function
    End Class

    Public Class PrintOptions
        ''' <summary>Names the file the printer stand-in writes to; empty means "Default".</summary>
        Public Property PrinterName As String = ""
    End Class

End Namespace
