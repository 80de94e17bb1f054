' Part of the SQL Server stand-in: takes the program's T-SQL as written, hands each statement to SQLite,
' and collects what it returns as SQL Server column types (INTN, FLTN, DATETIMEN, NVARCHAR).
Friend Enum ColumnKind
    Int
    Float
    DateTime
    Text
    LongText
End Enum

Friend Class ResultColumn
    Public Name As String
    Public Kind As ColumnKind
End Class

Friend Class StatementResult
    ' Nothing when the statement returns no result set.
    Public Columns As List(Of ResultColumn)
    Public Rows As New List(Of Object())
    ' The DONE token's CurCmd: 0xC1 SELECT, 0xC3 INSERT, 0xC4 DELETE, 0xC5 UPDATE, 0 anything else.
    Public Command As UShort
    Public Count As Long
End Class

Friend Module SqlRunner

    ' DATETIME values are stored as text in this one format, so that equal values compare equal.
    Public Const DateTimeFormat As String = "yyyy-MM-dd HH:mm:ss.fff"

    ' Splits on ';' outside quotes and brackets, and drops the dbo. and [dbo]. prefixes there.
    Public Function SplitStatements(sql As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim current As New StringBuilder()
        Dim i = 0
        While i < sql.Length
            Dim c = sql(i)
            If IsWordStart(sql, i) AndAlso StartsWithAt(sql, i, "[dbo].") Then
                i += 6
            ElseIf IsWordStart(sql, i) AndAlso StartsWithAt(sql, i, "dbo.") Then
                i += 4
            ElseIf c = "'"c OrElse c = """"c OrElse c = "["c Then
                Dim closing = sql.IndexOf(If(c = "["c, "]"c, c), i + 1)
                If closing < 0 Then closing = sql.Length - 1
                current.Append(sql, i, closing - i + 1)
                i = closing + 1
            ElseIf c = ";"c Then
                AddStatement(statements, current)
                i += 1
            Else
                current.Append(c)
                i += 1
            End If
        End While
        AddStatement(statements, current)
        Return statements
    End Function

    Public Function Run(connection As SqliteConnection, statement As String, parameters As Dictionary(Of String, Object)) As StatementResult
        Using command As New SqliteCommand(statement, connection)
            For Each parameter In parameters
                Dim value = parameter.Value
                If TypeOf value Is Date Then value = CDate(value).ToString(DateTimeFormat, CultureInfo.InvariantCulture)
                command.Parameters.AddWithValue(parameter.Key, value)
            Next
            Using reader = command.ExecuteReader()
                Dim result As New StatementResult With {.Command = CommandCode(statement)}
                If reader.FieldCount = 0 Then
                    result.Count = reader.RecordsAffected
                    Return result
                End If
                While reader.Read()
                    Dim values(reader.FieldCount - 1) As Object
                    reader.GetValues(values)
                    result.Rows.Add(values)
                End While
                result.Columns = New List(Of ResultColumn)
                For i = 0 To reader.FieldCount - 1
                    Dim kind = KindOf(reader.GetDataTypeName(i), result.Rows, i)
                    result.Columns.Add(New ResultColumn With {.Name = reader.GetName(i), .Kind = kind})
                    For Each row In result.Rows
                        row(i) = Normalize(row(i), kind)
                    Next
                Next
                result.Count = result.Rows.Count
                Return result
            End Using
        End Using
    End Function

    Private Sub AddStatement(statements As List(Of String), current As StringBuilder)
        Dim statement = current.ToString().Trim()
        If statement <> "" Then statements.Add(statement)
        current.Clear()
    End Sub

    Private Function IsWordStart(sql As String, index As Integer) As Boolean
        Return index = 0 OrElse Not (Char.IsLetterOrDigit(sql(index - 1)) OrElse "_@#$.]".IndexOf(sql(index - 1)) >= 0)
    End Function

    Private Function StartsWithAt(sql As String, index As Integer, prefix As String) As Boolean
        Return String.Compare(sql, index, prefix, 0, prefix.Length, StringComparison.OrdinalIgnoreCase) = 0
    End Function

    Private Function CommandCode(statement As String) As UShort
        Dim wordLength = 0
        While wordLength < statement.Length AndAlso Char.IsLetter(statement(wordLength))
            wordLength += 1
        End While
        Select Case statement.Substring(0, wordLength).ToUpperInvariant()
            Case "SELECT" : Return &HC1
            Case "INSERT" : Return &HC3
            Case "DELETE" : Return &HC4
            Case "UPDATE" : Return &HC5
            Case Else : Return 0
        End Select
    End Function

    ' From the declared column type; for an expression, from its first non-NULL value.
    Private Function KindOf(declaredType As String, rows As List(Of Object()), index As Integer) As ColumnKind
        Dim declared = If(declaredType, "").ToUpperInvariant()
        Dim kind = ColumnKind.Text
        If declared.Contains("CHAR") OrElse declared.Contains("TEXT") Then
            kind = ColumnKind.Text
        ElseIf declared.Contains("DATE") Then
            kind = ColumnKind.DateTime
        ElseIf declared.Contains("FLOA") OrElse declared.Contains("REAL") OrElse declared.Contains("DOUB") Then
            kind = ColumnKind.Float
        ElseIf declared.Contains("INT") Then
            kind = ColumnKind.Int
        Else
            ' An expression column whose values are all NULL falls through to Text, unlike SQL
            ' Server, which types an expression from the expression itself.
            For Each row In rows
                Dim value = row(index)
                If TypeOf value Is Long OrElse TypeOf value Is Integer Then Return ColumnKind.Int
                If TypeOf value Is Double Then Return ColumnKind.Float
                If TypeOf value Is Date Then Return ColumnKind.DateTime
                If value IsNot DBNull.Value Then Exit For
            Next
        End If
        ' Whether text goes out as NVARCHAR(MAX) depends here on the rows: one value longer than
        ' 4000 characters makes the whole column LongText. SQL Server decides this from the
        ' column's declared type alone, whatever the rows hold.
        If kind = ColumnKind.Text Then
            For Each row In rows
                If row(index) IsNot DBNull.Value AndAlso Convert.ToString(row(index), CultureInfo.InvariantCulture).Length > 4000 Then Return ColumnKind.LongText
            Next
        End If
        Return kind
    End Function

    ' Turns a value from SQLite into the type its column is sent as (DATETIME as SqlDateTime).
    Private Function Normalize(value As Object, kind As ColumnKind) As Object
        If value Is DBNull.Value Then Return value
        Select Case kind
            Case ColumnKind.Int
                Return Convert.ToInt64(value, CultureInfo.InvariantCulture)
            Case ColumnKind.Float
                Return Convert.ToDouble(value, CultureInfo.InvariantCulture)
            Case ColumnKind.DateTime
                If TypeOf value Is Date Then Return New SqlDateTime(CDate(value))
                Return New SqlDateTime(Date.Parse(CStr(value), CultureInfo.InvariantCulture))
            Case Else
                Return Convert.ToString(value, CultureInfo.InvariantCulture)
        End Select
    End Function

End Module
