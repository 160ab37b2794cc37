' Stand-in for the Crystal Reports engine (CrystalDecisions.CrystalReports.Engine and
' CrystalDecisions.Shared.PaperSize), which can't be had. The report layouts (.rpt) are not in the
' source, so a report renders as plain text: its name, its printer settings and selection formula,
' its parameter values, and the rows of the tables of its data source that hold rows.
' Only the members the program calls.
Imports System.Data
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

Namespace CrystalDecisions.Shared
    ''' <summary>Paper size: the Windows paper numbers (those of System.Drawing.Printing.PaperKind).</summary>
    Public Enum PaperSize
        DefaultPaperSize = 0
    End Enum
End Namespace

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class PrintOptions
        Public Property PrinterName As String = ""
        Public Property PaperSize As CrystalDecisions.Shared.PaperSize
    End Class

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Private ReadOnly vcName As String
        Private ReadOnly vSubreports As New List(Of ReportDocument)
        Private ReadOnly vParameters As New List(Of KeyValuePair(Of String, Object))
        Private vDataSource As DataSet
        Public ReadOnly Property PrintOptions As New PrintOptions
        ''' <summary>A formula "{Table.field} op value [and|or ...]": only the rows of Table that
        ''' meet it are shown.</summary>
        Public Property RecordSelectionFormula As String = ""

        Public Sub New()
            Me.New("")
        End Sub

        ''' <summary>A report named reportName holding the subreports named.</summary>
        Protected Sub New(ByVal reportName As String, ByVal ParamArray subreportNames() As String)
            vcName = reportName
            For Each s As String In subreportNames
                vSubreports.Add(New ReportDocument(s))
            Next
        End Sub

        Public Function OpenSubreport(ByVal subreportName As String) As ReportDocument
            For Each s As ReportDocument In vSubreports
                If String.Equals(s.vcName, subreportName, StringComparison.OrdinalIgnoreCase) Then Return s
            Next
            Throw New ArgumentException("Invalid subreport name: " & subreportName)
        End Function

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            vDataSource = dataSet
        End Sub

        ''' <summary>Sets a parameter; setting one again replaces its value.</summary>
        Public Sub SetParameterValue(ByVal name As String, ByVal value As Object)
            vParameters.RemoveAll(Function(p) String.Equals(p.Key, name, StringComparison.OrdinalIgnoreCase))
            vParameters.Add(New KeyValuePair(Of String, Object)(name, value))
        End Sub

        ''' <summary>Writes the report's text to a new file in the folder named by REPORT_OUTPUT
        ''' (default: a Printed folder beside the exe), one file a copy.</summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Dim folder As String = Environment.GetEnvironmentVariable("REPORT_OUTPUT")
            If String.IsNullOrEmpty(folder) Then folder = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Printed")
            Directory.CreateDirectory(folder)
            Dim text As String = Render()
            Dim baseName As String = Path.GetFileNameWithoutExtension(vcName) & "-" & DateTime.Now.ToString("yyyyMMdd-HHmmss-fff")
            For c As Integer = 1 To Math.Max(1, nCopies)
                Dim n As Integer = 0
                Do
                    n += 1
                    Dim vcFile As String = Path.Combine(folder, baseName & "-" & n & ".txt")
                    Try
                        Using fs As New FileStream(vcFile, FileMode.CreateNew), sw As New StreamWriter(fs, New UTF8Encoding(False))
                            sw.Write(text)
                        End Using
                        Exit Do
                    Catch ex As IOException When File.Exists(vcFile)
                    End Try
                Loop
            Next
        End Sub

        ''' <summary>Lets go of the data source and parameters.</summary>
        Public Sub Close()
            vDataSource = Nothing
            vParameters.Clear()
            For Each s As ReportDocument In vSubreports
                s.Close()
            Next
        End Sub

        ''' <summary>The report as plain text.</summary>
        Friend Function Render() As String
            Dim sb As New StringBuilder
            sb.AppendLine("Report: " & vcName)
            If PrintOptions.PrinterName.Length > 0 Then sb.AppendLine("Printer: " & PrintOptions.PrinterName)
            If PrintOptions.PaperSize <> CrystalDecisions.Shared.PaperSize.DefaultPaperSize Then sb.AppendLine("Paper: " & CInt(PrintOptions.PaperSize))
            If RecordSelectionFormula.Trim.Length > 0 Then sb.AppendLine("Selection: " & RecordSelectionFormula)
            For Each p As KeyValuePair(Of String, Object) In vParameters
                sb.AppendLine(p.Key & " = " & FormatValue(p.Value))
            Next
            If vDataSource IsNot Nothing Then
                For Each table As DataTable In vDataSource.Tables
                    Dim rows As DataRow() = SelectedRows(table)
                    If rows.Length = 0 Then Continue For
                    sb.AppendLine("[" & table.TableName & "]")
                    sb.AppendLine(String.Join(" | ", table.Columns.Cast(Of DataColumn).Select(Function(col) col.ColumnName)))
                    For Each row As DataRow In rows
                        sb.AppendLine(String.Join(" | ", row.ItemArray.Select(Function(v) FormatValue(v))))
                    Next
                Next
            End If
            For Each s As ReportDocument In vSubreports
                sb.AppendLine("--- Subreport ---").Append(s.Render())
            Next
            Return sb.ToString()
        End Function

        ''' <summary>The table's current rows in their order; where the selection formula names the
        ''' table, only those that meet it ({Table.field} becomes [field] of a DataTable filter).</summary>
        Private Function SelectedRows(ByVal table As DataTable) As DataRow()
            Dim formula As String = If(RecordSelectionFormula, "")
            Dim rows As DataRow() = table.Select()
            If Regex.IsMatch(formula, "\{" & Regex.Escape(table.TableName) & "\.", RegexOptions.IgnoreCase) Then
                Dim selected As New HashSet(Of DataRow)(table.Select(Regex.Replace(formula, "\{[^.}]+\.([^}]+)\}", "[$1]")))
                rows = rows.Where(Function(r) selected.Contains(r)).ToArray()
            End If
            Return rows
        End Function

        Private Shared Function FormatValue(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return Convert.ToString(value, Globalization.CultureInfo.InvariantCulture)
        End Function
    End Class

    ''' <summary>The base of the program's typed reports.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Protected Sub New(ByVal reportName As String, ByVal ParamArray subreportNames() As String)
            MyBase.New(reportName, subreportNames)
        End Sub
    End Class

End Namespace
