''' <summary>
''' Converts between Date values and whole seconds since 1 January 1970, with no time zone shift and
''' with dates parsed in the current culture. ConvertDateFilter uses that conversion to rewrite
''' quoted date literals in where text. A literal with a time becomes an equality on its second
''' count, and a date without a time becomes a range covering that day.
''' </summary>
Public Class ManagementDate

    ''' <summary>
    ''' Negative inputs return the epoch start itself rather than a date before 1970. The literal
    ''' reads the same in day-first and month-first cultures.
    ''' </summary>
    Public Shared Function EpochToDateTime(ByVal EpochValue As Integer) As Date

        If EpochValue >= 0 Then
            Return CDate("01/01/1970 00:00:00").AddSeconds(EpochValue)
        Else
            Return "01/01/1970 00:00:00"
        End If

    End Function

    Public Shared Function DateTimeToEpoch(ByVal DateTimeValue As Date) As Integer
        Try
            ' TotalSeconds is converted to Integer, so dates beyond the Int32 range of seconds,
            ' after early 2038 or before late 1901, overflow and yield -1. For example, 2 January
            ' 1970 gives 86400.
            Return DateTimeValue.Subtract("01/01/1970 00:00:00").TotalSeconds
        Catch ex As OverflowException
            Return -1
        End Try
    End Function

    Public Shared Function ConvertDateFilter(ByVal variabile As String, Optional ByVal tabella As String = Nothing) As String
        If variabile.IndexOf("Date") >= 0 Then
            Dim data_da As String = Nothing
            Dim i As Integer = 0
            ' Splitting on single quotes puts quoted literals at odd indices and the text between
            ' them at even ones. The last piece, after the final quote, is dropped whenever the
            ' text is rebuilt.
            Dim txt() As String = variabile.Split("'")
            For i = 0 To UBound(txt) - 1
                ' A literal holding / plus : or . is a full date and time. The optional table name
                ' is prefixed to Date in the preceding piece, and the literal becomes its second
                ' count, still quoted. For example, Date = '02/01/1970 00:00:00' with table
                ' Computer becomes Computer.Date = '86400' in a day-first culture.
                If txt(i).IndexOf("/") > 0 And (txt(i).IndexOf(":") > 0 Or txt(i).IndexOf(".") > 0) Then
                    If tabella <> Nothing Then
                        If tabella.Length > 0 Then
                            txt(i - 1) = txt(i - 1).Insert(txt(i - 1).IndexOf("Date"), tabella & ".")
                        End If
                    End If
                    data_da = DateTimeToEpoch(CType(txt(i), DateTime))
                    variabile = ""
                    For x As Integer = 0 To UBound(txt) - 1
                        If i = x Then
                            txt(i) = data_da
                        End If
                        If (x Mod 2 = 0) Then
                            variabile &= txt(x)
                        Else
                            variabile &= "'" & txt(x) & "'"
                        End If
                    Next
                End If
            Next
            ' This runs only when no full date and time was found. A date-only literal becomes the
            ' second counts of its 00:00:00 and 23:59:59, and the field and literal pieces are
            ' dropped. The range is then appended on tabella.Date or on the field text: Date =
            ' '02/01/1970' gives Date >= 86400 AND Date < 172799.
            If data_da = Nothing Then
                Dim data_a As String = Nothing
                Dim data_a_ As String = Nothing
                Dim j As Integer
                Dim field_split As String = Nothing
                For i = 0 To UBound(txt) - 1
                    If txt(i).Contains("Date") Then
                        field_split = txt(i).Replace(" =", "")
                    End If
                    If txt(i).IndexOf("/") > 0 Then
                        data_a_ = txt(i) & " 00:00:00"
                        data_a = txt(i) & " 23:59:59"
                        data_da = DateTimeToEpoch(CType(data_a_, DateTime))
                        data_a = DateTimeToEpoch(CType(data_a, DateTime))
                        variabile = Nothing
                        For j = 0 To UBound(txt) - 1
                            If i <> j And i - 1 <> j And txt(j).Length > 0 Then
                                If (j Mod 2 = 0) Then
                                    If variabile = Nothing Then
                                        txt(j) = txt(j).Replace(" AND ", "")
                                    End If
                                    variabile &= txt(j)
                                Else
                                    If variabile = Nothing Then
                                        txt(j) = txt(j).Replace(" AND ", "")
                                    End If
                                    variabile &= "'" & txt(j) & "'"
                                End If
                            End If
                        Next
                        If Not tabella = Nothing Then
                            If tabella.Length > 0 Then
                                If Not variabile = Nothing Then
                                    variabile &= " AND ( " & tabella & ".Date >= " & data_da & " AND  " & tabella & ".Date < " & data_a & " ) "
                                Else
                                    variabile &= " (  " & tabella & ".Date >= " & data_da & " AND " & tabella & ".Date < " & data_a & " ) "
                                End If
                            End If
                        Else
                            If Not variabile = Nothing Then
                                variabile &= " AND (  " & field_split & " >= " & data_da & " AND  " & field_split & " < " & data_a & " ) "

                            Else
                                variabile &= " ( " & field_split & " >= " & data_da & " AND  " & field_split & " < " & data_a & " ) "

                            End If
                        End If
                    End If
                Next
            End If
        End If
        Return variabile
    End Function

End Class
