' Part of the SQL Server stand-in: writes the TDS tokens of a reply (LOGINACK, ENVCHANGE, COLMETADATA, ROW,
' RETURNSTATUS, ERROR, DONE/DONEPROC/DONEINPROC).
Friend Class TdsWriter
    Inherits BinaryWriter

    Public Const IntNType As Byte = &H26
    Public Const NTextType As Byte = &H63
    Public Const FltNType As Byte = &H6D
    Public Const DateTimeNType As Byte = &H6F
    Public Const NVarCharType As Byte = &HE7

    Public Const DoneToken As Byte = &HFD
    Public Const DoneProcToken As Byte = &HFE
    Public Const DoneInProcToken As Byte = &HFF

    Public Const DoneMore As UShort = &H1
    Public Const DoneError As UShort = &H2
    Public Const DoneCount As UShort = &H10
    Public Const DoneAttention As UShort = &H20

    ' SQL_Latin1_General_CP1_CI_AS: LCID 0x0409 with its comparison flags, then sort id 52.
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public Sub New()
        MyBase.New(New MemoryStream(), Encoding.Unicode)
    End Sub

    Public Function ToArray() As Byte()
        Flush()
        Return DirectCast(OutStream, MemoryStream).ToArray()
    End Function

    Public Sub WriteUnicode(text As String)
        Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Public Sub WriteBVarchar(text As String)
        Write(CByte(text.Length))
        WriteUnicode(text)
    End Sub

    Public Sub WriteBigEndian(value As Integer)
        Write(CByte(value >> 8))
        Write(CByte(value And &HFF))
    End Sub

    Public Sub WriteLoginAck(programName As String, tdsVersion As Byte(), programVersion As Byte())
        Write(CByte(&HAD))
        Write(CUShort(1 + 4 + 1 + programName.Length * 2 + 4))
        Write(CByte(1)) ' SQL_TSQL
        Write(tdsVersion)
        WriteBVarchar(programName)
        Write(programVersion)
    End Sub

    Public Sub WriteEnvChange(type As Byte, newValue As String, oldValue As String)
        Write(CByte(&HE3))
        Write(CUShort(1 + 1 + newValue.Length * 2 + 1 + oldValue.Length * 2))
        Write(type)
        WriteBVarchar(newValue)
        WriteBVarchar(oldValue)
    End Sub

    Public Sub WriteEnvChange(type As Byte, newValue As Byte(), oldValue As Byte())
        Write(CByte(&HE3))
        Write(CUShort(1 + 1 + newValue.Length + 1 + oldValue.Length))
        Write(type)
        Write(CByte(newValue.Length))
        Write(newValue)
        Write(CByte(oldValue.Length))
        Write(oldValue)
    End Sub

    Public Sub WriteDone(token As Byte, status As UShort, command As UShort, count As Long)
        Write(token)
        Write(status)
        Write(command)
        Write(count)
    End Sub

    Public Sub WriteReturnStatus(value As Integer)
        Write(CByte(&H79))
        Write(value)
    End Sub

    Public Sub WriteError(number As Integer, message As String)
        Dim serverName = "SqlServerStandIn"
        Write(CByte(&HAA))
        Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + serverName.Length * 2 + 1 + 4))
        ' State 1, class 16 and line number 1 are fixed here for every error, where SQL Server
        ' sends the real values for each error.
        Write(number)
        Write(CByte(1)) ' state
        Write(CByte(16)) ' class
        Write(CUShort(message.Length))
        WriteUnicode(message)
        WriteBVarchar(serverName)
        WriteBVarchar("") ' procedure name
        Write(1) ' line number
    End Sub

    ' COLMETADATA then a ROW for each row.
    Public Sub WriteResult(result As StatementResult)
        Write(CByte(&H81))
        Write(CUShort(result.Columns.Count))
        For Each column In result.Columns
            Write(0UI) ' user type
            ' Every column is marked nullable, and every integer column goes out as an 8-byte
            ' INTN, whatever the table declares; SQL Server reports each column's own nullability
            ' and width, such as 4 bytes for int.
            Write(CUShort(1)) ' flags: nullable
            Select Case column.Kind
                Case ColumnKind.Int
                    Write(IntNType)
                    Write(CByte(8))
                Case ColumnKind.Float
                    Write(FltNType)
                    Write(CByte(8))
                Case ColumnKind.DateTime
                    Write(DateTimeNType)
                    Write(CByte(8))
                Case ColumnKind.Text
                    ' Every text column is sent as NVARCHAR with the one fixed collation, even
                    ' where SQL Server would send a non-Unicode type such as VARCHAR.
                    Write(NVarCharType)
                    Write(CUShort(8000))
                    Write(Collation)
                Case ColumnKind.LongText
                    Write(NVarCharType)
                    Write(UShort.MaxValue)
                    Write(Collation)
            End Select
            WriteBVarchar(column.Name)
        Next
        For Each row In result.Rows
            Write(CByte(&HD1))
            For i = 0 To row.Length - 1
                WriteValue(result.Columns(i).Kind, row(i))
            Next
        Next
    End Sub

    ' A value already normalized by SqlRunner: Long, Double, SqlDateTime or String.
    Private Sub WriteValue(kind As ColumnKind, value As Object)
        Dim isNull = value Is DBNull.Value
        Select Case kind
            Case ColumnKind.Int, ColumnKind.Float, ColumnKind.DateTime
                If isNull Then
                    Write(CByte(0))
                    Return
                End If
                Write(CByte(8))
                If kind = ColumnKind.Int Then
                    Write(CLng(value))
                ElseIf kind = ColumnKind.Float Then
                    Write(CDbl(value))
                Else
                    Dim sqlValue = DirectCast(value, SqlDateTime)
                    Write(sqlValue.DayTicks)
                    Write(sqlValue.TimeTicks)
                End If
            Case ColumnKind.Text
                If isNull Then
                    Write(UShort.MaxValue)
                Else
                    Dim bytes = Encoding.Unicode.GetBytes(CStr(value))
                    Write(CUShort(bytes.Length))
                    Write(bytes)
                End If
            Case ColumnKind.LongText
                If isNull Then
                    Write(ULong.MaxValue)
                Else
                    Dim bytes = Encoding.Unicode.GetBytes(CStr(value))
                    Write(CULng(bytes.Length))
                    If bytes.Length > 0 Then
                        Write(bytes.Length)
                        Write(bytes)
                    End If
                    Write(0) ' the closing chunk
                End If
        End Select
    End Sub

End Class
