''' <summary>
''' Wraps a public DataTable whose columns callers must define before use, with helpers that take
''' alternating column/value arguments. Get_Recno returns the index of the first row whose column
''' arr1(0) equals arr1(1). It returns -1 when nothing matches. Add_row appends a row from
''' name/value pairs. Update_row takes a row index first and then pairs.
''' </summary>
Public Class clsRowFunctions
    Public DT_table As DataTable
    Sub New()
        Me.DT_table = New DataTable
    End Sub

    Public Function Get_Recno(ByVal ParamArray arr1() As Object) As Double
        Dim w As Double = 0
        Get_Recno = -1
        If DT_table.Rows.Count <= 0 Then
            Get_Recno = -1
        Else
            For w = 0 To DT_table.Rows.Count - 1
                Dim dr As DataRow = DT_table.Rows(w)
                If Not IsDBNull(dr(arr1(0))) AndAlso dr(arr1(0)) = arr1(1) Then
                    Get_Recno = w

                    Exit For
                End If


            Next
        End If
    End Function

    Public Function Add_row(ByVal ParamArray Arr1() As Object) As DataTable
        Try
            Dim i As Integer
            Dim dr As DataRow
            dr = DT_table.NewRow()
            For i = 0 To UBound(Arr1) Step 2
                ' With an odd argument count, Arr1(i + 1) overruns the array. The row is not
                ' added, and the function returns Nothing after the message.
                dr(Arr1(i)) = Arr1(i + 1)
            Next
            DT_table.Rows.Add(dr)
            Add_row = DT_table
            Exit Function
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Function
        End Try
    End Function

    Public Function Update_row(ByVal ParamArray Arr1() As Object) As DataTable
        Dim i As Integer
        Dim dr As DataRow
        ' Arr1(0) is the row index and the pairs start at 1. For example, Update_row(2, "Name",
        ' "X") sets row 2's Name to "X".
        For i = 1 To UBound(Arr1) Step 2
            dr = DT_table.Rows(Arr1(0))
            dr(Arr1(i)) = Arr1(i + 1)
        Next
        Update_row = DT_table
    End Function

End Class
