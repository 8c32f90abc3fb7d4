Imports CommonLibrary.Logger.ErrorLevel
Imports System.Management

Public Class EasyQueryClass

    ''' <summary>
    ''' With ctrl True, appends a column = 'value' condition taken from the sender grid's current
    ''' cell to the where text. With ctrl False the text comes back unchanged. The sender is late
    ''' bound.
    ''' </summary>
    Function AddWhere(ByVal sender, ByVal where, ByVal ctrl)
        If ctrl = True Then
            Dim value As String = sender.CurrentCell.Value
            value = Replace(value, "'", "''")
            Dim x As Integer = sender.CurrentCellAddress.X
            Dim column As String = sender.Columns(x).Name
            If column.Contains("(KB)") Then
                column = column.Replace("(KB)", "")
            End If
            ' Kept so that a click on one of the excluded columns below can be undone.
            Dim old_where As String = where

            If (where.Length > 0 And Not where.ToString.Contains(value)) Then
                where &= " AND "
            End If
            ' If the value already appears anywhere in the text, neither AND nor a new condition
            ' is added.
            If Not where.ToString.Contains(value) Then
                where &= column & " = '" & value & "'"
            End If

            If where.Contains("CurrentlyInstall") = True Then
                Return old_where
            End If
            If where.Contains("NewInstall") = True Then
                Return old_where
            End If
            If where.Contains("Removed") = True Then
                Return old_where
            End If
            If where.Contains("Monitor") = True Then
                Return old_where
            End If
            If where.Contains("Date") = True Then

                ' Mid is 1-based and IndexOf 0-based, hence the +1. 27 characters hold the 8 of
                ' Date = ' plus a 19-character value like 01/02/2020 10:30:00, so the closing
                ' quote stays outside curr_date.
                Dim curr_date = Mid(where, where.IndexOf("Date") + 1, 27)
                Dim curr_date_replace = Replace(curr_date, "Date = '", "")
                Dim curr_date_replace_ = Replace(curr_date_replace, "'", "")

                Dim data As Date

                ' A value starting with nine digits is left alone. Any other is replaced by a
                ' table-qualified Date, and the table depends on the grid's type name.
                If Not IsNumeric(Left(curr_date_replace_, 9)) Then

                    data = Replace(curr_date_replace, "'", "")

                    If sender.ToString() = "ZALRORA.ProcessDataGrid" Then
                        where = Replace(where, curr_date, "PROCESS_APPROVED.Date = '" & Date.Parse(data))
                        If Not where.ToString.EndsWith("'") Then
                            where &= "'"
                        End If
                    End If

                    If sender.ToString() = "ZALRORA.ComputerDataGrid" Then
                        where = Replace(where, curr_date, "Computer.Date = '" & Date.Parse(data))
                        If Not where.ToString.EndsWith("'") Then
                            where &= "'"
                        End If
                    End If

                    If sender.ToString() = "ZALRORA.SoftwareDataGrid" Then
                        where = Replace(where, curr_date, "software.Date = '" & Date.Parse(data))
                        If Not where.ToString.EndsWith("'") Then
                            where &= "'"
                        End If
                    End If

                End If

            End If

        End If
        Return where
    End Function

End Class
