''' <summary>
''' Turns a Double amount into words using Hundred, Thousand, Lacs, Crore and "Abaj", then wraps the
''' result in the currency labels the caller passes in. ConvertWord splits the number's text at the
''' dot and sends up to two fraction digits to Return_Two_Char. It then consumes the integer digits
''' from the left in one- or two-digit chunks, choosing the chunk size and scale word from how many
''' digits remain. Return_Two_Char handles values up to 99 and falls back to Return_Single_Char for
''' units, so every word the helpers produce ends in a space. No state is kept between calls.
''' </summary>
Public Class clsAmounttoWord

    'Function For To Convert Number To Words
    Public Function ConvertWord(ByVal Num1 As Double, ByVal MainSign As String, ByVal DesiSign As String) As String

        Dim varDecimalPart As String
        Dim varStringNum As String
        Dim varIntegerPart As String
        Dim varDecimalValue As Integer
        Dim varDecimalWord As String
        Dim varLeftWord As String
        Dim varSingleChar As String
        Dim flgSingleRecg As Boolean
        Dim tmpStrg As String

        ' The split works on the number's text; IndexOf gives -1 when there is no dot, which sends
        ' control to the branch that takes the whole text as the integer part.
        varStringNum = Num1.ToString
        varDecimalValue = varStringNum.IndexOf(".")
        ' varDecimalValue holds the dot's position, not an amount, and a position above zero means
        ' at least one character precedes the dot.
        If varDecimalValue > 0 Then
            ' Takes the first two digits after the dot, padding a single digit with a zero, e.g.
            ' 12.75 gives "75", which becomes "Seventy Five", and 12.5 gives "50".
            varDecimalPart = Microsoft.VisualBasic.Left(Microsoft.VisualBasic.Right(varStringNum, varStringNum.Trim.Length - (varDecimalValue + 1)) & "0", 2)
            ' A fraction reading "00" adds no decimal words, so the result then takes the plain
            ' "Only" form with no AND part.
            If Val(varDecimalPart) > 0 Then
                If varDecimalPart.Trim.Length > 0 Then
                    varDecimalWord = Return_Two_Char(varDecimalPart.Trim)
                End If
                ' The integer part is everything before the dot, e.g. "12" from "12.75".
                varIntegerPart = Microsoft.VisualBasic.Left(varStringNum, varDecimalValue)
            Else
                varIntegerPart = Microsoft.VisualBasic.Left(varStringNum, varDecimalValue)
                varDecimalWord = ""
            End If
        Else
            varDecimalWord = ""
            varIntegerPart = varStringNum.Trim
        End If
        varSingleChar = ""
        flgSingleRecg = False
        ' A one-character integer part, including "0", is spoken directly, because the loop below
        ' has no case for a one-character remainder and would never shorten it.
        If varIntegerPart.Trim.Length = 1 Then
            varLeftWord = Return_Single_Char(varIntegerPart)
            flgSingleRecg = True
        Else
            ' Each pass removes one or two leading digits depending on the remaining length, so
            ' lengths step 9, 7, 5, 3, 2 and the loop leaves through Exit Do at two digits. For
            ' example, 1234567 gives "Twelve Lacs ", then "Thirty Four Thousand ", then "Five
            ' Hundred ", then "Sixty Seven ".
            Do While varIntegerPart.Trim.Length > 0 And Not flgSingleRecg
                Select Case varIntegerPart.Trim.Length
                    ' Above nine digits one leading digit is taken per pass, each followed by
                    ' "Abaj ", until nine digits remain and the Crore case takes over.
                    Case Is >= 10
                        If Val(varIntegerPart) > 0 Then
                            tmpStrg = Microsoft.VisualBasic.Left(varIntegerPart, 1)
                            varLeftWord = varLeftWord & Return_Single_Char(tmpStrg) & "Abaj "
                            varIntegerPart = Microsoft.VisualBasic.Right(varIntegerPart, varIntegerPart.Trim.Length - 1)
                        Else
                            varIntegerPart = Microsoft.VisualBasic.Right(varIntegerPart, varIntegerPart.Trim.Length - 1)
                        End If
                    Case Is >= 9
                        ' A chunk is spoken only when both the remainder and the chunk itself are
                        ' non-zero, but a zero chunk is still removed so the length keeps stepping
                        ' down.
                        If Val(varIntegerPart) > 0 And Val(Microsoft.VisualBasic.Left(varIntegerPart, 2)) > 0 Then
                            tmpStrg = Microsoft.VisualBasic.Left(varIntegerPart, 2)
                            varLeftWord = varLeftWord & Return_Two_Char(tmpStrg) & "Crore "
                            varIntegerPart = Microsoft.VisualBasic.Right(varIntegerPart, varIntegerPart.Trim.Length - 2)
                        Else
                            varIntegerPart = Microsoft.VisualBasic.Right(varIntegerPart, varIntegerPart.Trim.Length - 2)
                        End If
                    Case Is >= 8
                        If Val(varIntegerPart) > 0 And Val(Microsoft.VisualBasic.Left(varIntegerPart, 1)) > 0 Then
                            tmpStrg = Microsoft.VisualBasic.Left(varIntegerPart, 1)
                            varLeftWord = varLeftWord & Return_Single_Char(tmpStrg) & "Crore "
                            varIntegerPart = Microsoft.VisualBasic.Right(varIntegerPart, varIntegerPart.Trim.Length - 1)
                        Else
                            varIntegerPart = Microsoft.VisualBasic.Right(varIntegerPart, varIntegerPart.Trim.Length - 1)
                        End If
                    Case Is >= 7
                        If Val(varIntegerPart) > 0 And Val(Microsoft.VisualBasic.Left(varIntegerPart, 2)) > 0 Then
                            tmpStrg = Microsoft.VisualBasic.Left(varIntegerPart, 2)
                            varLeftWord = varLeftWord & Return_Two_Char(tmpStrg) & "Lacs "
                            varIntegerPart = Microsoft.VisualBasic.Right(varIntegerPart, varIntegerPart.Trim.Length - 2)
                        Else
                            varIntegerPart = Microsoft.VisualBasic.Right(varIntegerPart, varIntegerPart.Trim.Length - 2)
                        End If
                    Case Is >= 6
                        ' For example, 100000 gives "One Lacs " here, then the zero chunks "00",
                        ' "0" and "00" are dropped silently by the next three passes.
                        If Val(varIntegerPart) > 0 And Val(Microsoft.VisualBasic.Left(varIntegerPart, 1)) > 0 Then
                            tmpStrg = Microsoft.VisualBasic.Left(varIntegerPart, 1)
                            varLeftWord = varLeftWord & Return_Single_Char(tmpStrg) & "Lacs "
                            varIntegerPart = Microsoft.VisualBasic.Right(varIntegerPart, varIntegerPart.Trim.Length - 1)
                        Else
                            varIntegerPart = Microsoft.VisualBasic.Right(varIntegerPart, varIntegerPart.Trim.Length - 1)
                        End If
                    Case Is >= 5
                        If Val(varIntegerPart) > 0 And Val(Microsoft.VisualBasic.Left(varIntegerPart, 2)) > 0 Then
                            tmpStrg = Microsoft.VisualBasic.Left(varIntegerPart, 2)
                            varLeftWord = varLeftWord & Return_Two_Char(tmpStrg) & "Thousand "
                            varIntegerPart = Microsoft.VisualBasic.Right(varIntegerPart, varIntegerPart.Trim.Length - 2)
                        Else
                            varIntegerPart = Microsoft.VisualBasic.Right(varIntegerPart, varIntegerPart.Trim.Length - 2)
                        End If
                    Case Is >= 4
                        If Val(varIntegerPart) > 0 And Val(Microsoft.VisualBasic.Left(varIntegerPart, 1)) > 0 Then
                            tmpStrg = Microsoft.VisualBasic.Left(varIntegerPart, 1)
                            varLeftWord = varLeftWord & Return_Single_Char(tmpStrg) & "Thousand "
                            varIntegerPart = Microsoft.VisualBasic.Right(varIntegerPart, varIntegerPart.Trim.Length - 1)
                        Else
                            varIntegerPart = Microsoft.VisualBasic.Right(varIntegerPart, varIntegerPart.Trim.Length - 1)
                        End If
                    Case Is >= 3
                        If Val(varIntegerPart) > 0 And Val(Microsoft.VisualBasic.Left(varIntegerPart, 1)) > 0 Then
                            tmpStrg = Microsoft.VisualBasic.Left(varIntegerPart, 1)
                            varLeftWord = varLeftWord & Return_Single_Char(tmpStrg) & "Hundred "
                            varIntegerPart = Microsoft.VisualBasic.Right(varIntegerPart, varIntegerPart.Trim.Length - 1)
                        Else
                            varIntegerPart = Microsoft.VisualBasic.Right(varIntegerPart, varIntegerPart.Trim.Length - 1)
                        End If
                    Case Is >= 2
                        ' The last two digits are read as one number through Return_Two_Char, so
                        ' "05" becomes "Five "; the loop ends here whether or not they are zero.
                        If Val(varIntegerPart) > 0 Then
                            tmpStrg = Microsoft.VisualBasic.Left(varIntegerPart, 2)
                            varLeftWord = varLeftWord & Return_Two_Char(tmpStrg)
                            varIntegerPart = Microsoft.VisualBasic.Right(varIntegerPart, varIntegerPart.Trim.Length - 2)
                            Exit Do
                        Else
                            varIntegerPart = Microsoft.VisualBasic.Right(varIntegerPart, varIntegerPart.Trim.Length - 2)
                            Exit Do
                        End If
                End Select
            Loop
        End If
        ' Builds the final phrase, e.g. 12.75 with "Rupees" and "Paise" gives "Rupees Twelve  AND
        ' Paise Seventy Five  Only", keeping the helpers' trailing spaces next to the added ones.
        If varDecimalWord.Trim.Length > 0 Then
            varLeftWord = MainSign & " " & varLeftWord & " AND " & DesiSign & " " & varDecimalWord & " Only"
        Else
            varLeftWord = MainSign & " " & varLeftWord & " Only "
        End If
        Return varLeftWord
    End Function

    'Function for Make Two Char.
    Private Function Return_Two_Char(ByVal Word_1 As String) As String
        Dim varNumber As Integer
        Dim tmpValue As String
        Dim tmpPartTwo As String
        Dim varWord As String

        ' Callers pass one or two digit strings, and Val turns them into a number, so a leading
        ' zero such as in "05" is ignored.
        varNumber = Val(Word_1)
        ' Above 20 the first digit picks the tens word and a non-zero second digit adds its unit,
        ' e.g. "75" gives "Seventy " then "Five ", while "30" gives only "Thirty ".
        If varNumber > 20 Then
            varNumber = Val(Microsoft.VisualBasic.Left(Word_1, 1))
            varNumber = varNumber * 10
            If varNumber > 0 Then
                Select Case varNumber
                    Case 20
                        tmpValue = "Twenty "
                    Case 30
                        tmpValue = "Thirty "
                    Case 40
                        tmpValue = "Forty "
                    Case 50
                        tmpValue = "Fifty "
                    Case 60
                        tmpValue = "Sixty "
                    Case 70
                        tmpValue = "Seventy "
                    Case 80
                        tmpValue = "Eighty "
                    Case 90
                        tmpValue = "Ninety "
                End Select
            End If
            tmpPartTwo = Microsoft.VisualBasic.Right(Word_1, 1)
            If Val(tmpPartTwo) > 0 Then
                tmpValue = tmpValue & Return_Single_Char(tmpPartTwo)
            End If
        Else
            ' At 20 or below a fixed word is chosen; below ten the value is turned back into text
            ' with Str, whose leading space Val ignores, so "07" gives "Seven " and "00" gives
            ' "Zero ".
            Select Case varNumber
                Case 20
                    tmpValue = "Twenty "
                Case 19
                    tmpValue = "Nineteen "
                Case 18
                    tmpValue = "Eighteen "
                Case 17
                    tmpValue = "Seventeen "
                Case 16
                    tmpValue = "Sixteen "
                Case 15
                    tmpValue = "Fifteen "
                Case 14
                    tmpValue = "Fourteen "
                Case 13
                    tmpValue = "Thirteen "
                Case 12
                    tmpValue = "Twelve "
                Case 11
                    tmpValue = "Eleven "
                Case 10
                    tmpValue = "Ten "
                Case Is < 10
                    tmpPartTwo = Str(varNumber)
                    tmpValue = Return_Single_Char(tmpPartTwo)
            End Select
        End If
        varWord = tmpValue
        Return varWord
    End Function

    'Function for Make Single Char.
    Private Function Return_Single_Char(ByVal word_1 As String) As String
        Dim varNumber As Double
        Dim varWord As String

        ' Maps one digit from 0 to 9 to its word with a trailing space; callers only pass a single
        ' character or the Str text of a value below ten.
        varNumber = Val(word_1)
        Select Case varNumber
            Case 0
                varWord = "Zero "
            Case 1
                varWord = "One "
            Case 2
                varWord = "Two "
            Case 3
                varWord = "Three "
            Case 4
                varWord = "Four "
            Case 5
                varWord = "Five "
            Case 6
                varWord = "Six "
            Case 7
                varWord = "Seven "
            Case 8
                varWord = "Eight "
            Case 9
                varWord = "Nine "
        End Select
        Return varWord
    End Function
End Class
