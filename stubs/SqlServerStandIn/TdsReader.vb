' Part of the SQL Server stand-in: reads a TDS request (ALL_HEADERS, UCS-2 text, RPC parameters and their typed values).
Friend Class TdsReader
    Inherits BinaryReader

    Public Sub New(message As Byte())
        MyBase.New(New MemoryStream(message), Encoding.Unicode)
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return BaseStream.Position >= BaseStream.Length
        End Get
    End Property

    ''' <summary>
    ''' The headers, including the transaction descriptor, are skipped without being read, while SQL
    ''' Server reads and acts on them.
    ''' </summary>
    Public Sub SkipAllHeaders()
        Dim totalLength = ReadUInt32()
        BaseStream.Position += totalLength - 4
    End Sub

    Public Function ReadUnicode(byteCount As Integer) As String
        Return Encoding.Unicode.GetString(ReadBytes(byteCount))
    End Function

    Public Function ReadRest() As String
        Return ReadUnicode(CInt(BaseStream.Length - BaseStream.Position))
    End Function

    Public Function ReadBVarchar() As String
        Return ReadUnicode(ReadByte() * 2)
    End Function

    ' A parameter's TYPE_INFO and value: NVARCHAR (also PLP), NTEXT, INTN, FLTN, DATETIMEN; DBNull for NULL.
    Public Function ReadValue() As Object
        Dim type = ReadByte()
        Select Case type
            Case TdsWriter.IntNType, TdsWriter.FltNType, TdsWriter.DateTimeNType
                ReadByte() ' the type's length
                Dim length = ReadByte()
                If length = 0 Then Return DBNull.Value
                If type = TdsWriter.DateTimeNType Then Return New SqlDateTime(ReadInt32(), ReadInt32()).Value
                If type = TdsWriter.FltNType Then Return If(length = 4, CDbl(ReadSingle()), ReadDouble())
                Select Case length
                    Case 1 : Return CInt(ReadByte())
                    Case 2 : Return CInt(ReadInt16())
                    Case 4 : Return ReadInt32()
                    Case Else : Return ReadInt64()
                End Select
            Case TdsWriter.NVarCharType
                Dim maxLength = ReadUInt16()
                ReadBytes(5) ' collation
                If maxLength = &HFFFF Then Return ReadPlpText()
                Dim length = ReadUInt16()
                If length = &HFFFF Then Return DBNull.Value
                Return ReadUnicode(length)
            Case TdsWriter.NTextType
                ReadInt32() ' the type's length
                ReadBytes(5) ' collation
                Dim length = ReadInt32()
                If length = -1 Then Return DBNull.Value
                Return ReadUnicode(length)
            ' Parameters of any other TDS type, such as BITN or DECIMALN, are refused here, though
            ' SQL Server takes them.
            Case Else
                Throw New NotSupportedException(String.Format("The stand-in does not take parameters of TDS type 0x{0:X2}.", type))
        End Select
    End Function

    ' NVARCHAR(MAX): total length, then chunks up to a zero-length one.
    Private Function ReadPlpText() As Object
        If ReadUInt64() = ULong.MaxValue Then Return DBNull.Value
        Dim text As New MemoryStream()
        Dim chunkLength = ReadInt32()
        While chunkLength > 0
            text.Write(ReadBytes(chunkLength), 0, chunkLength)
            chunkLength = ReadInt32()
        End While
        Return Encoding.Unicode.GetString(text.ToArray())
    End Function

End Class
