' Reads a comma-delimited file into a DataTable and writes a DataTable back out as comma-separated
' text. Get_Datata uses the first parsed record as string column names and turns every later
' record into a row. Write_CSVFile builds the whole text in memory, then writes it in one call.
' The two functions share no state.
Imports System.IO
Imports Microsoft.VisualBasic.FileIO
Public Class clsReadCSV


    Public Function Get_Datata(ByVal vcFileLocation As String) As DataTable

        Dim dt As New DataTable
        Try
            Using csvReader As New TextFieldParser(vcFileLocation)
                csvReader.TextFieldType = FieldType.Delimited
                csvReader.SetDelimiters(New String() {","})
                While Not csvReader.EndOfData
                    Try


                        Dim fieldData As String() = csvReader.ReadFields()
                        Dim i As Integer
                        ' The table has no columns until the first record arrives, so that record
                        ' sets the header. A repeated header name makes Columns.Add throw, which
                        ' ends reading through the outer Catch.
                        If dt.Columns.Count <= 0 Then
                            Dim colFieldCount As Integer = fieldData.Count

                            For Each column As String In fieldData
                                dt.Columns.Add(column.ToString(), GetType(String)).DefaultValue = ""

                            Next
                        Else
                            i = 0
                            Dim datarow As DataRow = dt.NewRow()

                            For Each row As String In fieldData
                                ' Fields beyond the header count are dropped. Missing trailing
                                ' fields keep the "" default set when the column was added.
                                If i >= dt.Columns.Count Then Exit For
                                datarow(i) = row.ToString
                                i += 1
                            Next

                            dt.Rows.Add(datarow)
                        End If


                    Catch ex As FileIO.MalformedLineException
                        ' A malformed line is only reported. The loop then continues with the next
                        ' record.
                        Dim msg As String = "Line " & ex.LineNumber & " is not valid and will be skipped."
                        MsgBox(msg)
                    End Try
                End While
            End Using
        Catch ex As Exception
        End Try
        ' Any other failure, such as a missing file, stops reading without a message. The table
        ' built so far is returned, and it may be empty.
        Return dt
    End Function

    Public Function Write_CSVFile(ByVal vcFilePath As String, ByVal sourceTable As DataTable, Optional cTital As String = "") As Boolean
        ' Convert to CSV file

        Try
            Dim csvText As New System.Text.StringBuilder

            ' Headers

            Dim colOutput(200) As Object
            ' colOutput holds at most 201 captions. A wider table throws here, and the function
            ' returns False.
            Dim i As Integer = 0
            For Each col As DataColumn In sourceTable.Columns
                colOutput(i) = col.Caption
                i = i + 1
            Next
            ReDim Preserve colOutput(i - 1)
            ' Only values containing a comma are quoted, with their inner quotes doubled. For
            ' example, a,"b becomes "a,""b".
            csvText.AppendLine(String.Join(",", Array.ConvertAll(Of Object, String)(colOutput, Function(o) If(o.ToString().Contains(","), """" & o.ToString().Replace("""", """""") & """", o))))

            For Each row As DataRow In sourceTable.Rows
                csvText.AppendLine(String.Join(",", Array.ConvertAll(Of Object, String)(row.ItemArray, Function(o) If(o.ToString().Contains(","), """" & o.ToString().Replace("""", """""") & """", o.ToString()))))
            Next

            IO.File.WriteAllText(vcFilePath, csvText.ToString())
            Return True

        Catch ex As Exception
            ' Failures are logged to the console and reported to the caller as False.
            Console.WriteLine(ex.ToString())
            Return False

        End Try


    End Function
End Class
