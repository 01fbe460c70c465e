' Stand-in for SQL Server (see Program.vb): the database, the rewrites of the project's T-SQL for
' SQLite, and the results written as TDS tokens.
Imports System.Globalization
Imports System.IO
Imports System.Numerics
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Public Class Engine

    ''' <summary>SQL_Latin1_General_CP1_CI_AS.</summary>
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private ReadOnly _connectionString As String
    Public ReadOnly Name As String

    Public Sub New(file As String, scripts As String())
        Name = Path.GetFileNameWithoutExtension(file)
        Dim exists = IO.File.Exists(file)
        _connectionString = New SqliteConnectionStringBuilder With {.DataSource = file}.ToString()
        If Not exists Then
            Using session = Open()
                For Each script In scripts
                    session.Execute(IO.File.ReadAllText(script))
                Next
            End Using
        End If
    End Sub

    Public Function Open() As Session
        Return New Session(Me)
    End Function

    ''' <summary>
    ''' The rewrites the project's SQL needs: IsNull, GetDate, DateAdd(d, …), the dbo prefix,
    ''' dbo.mxTOFExist(table, column, 1) and master.dbo.sysdatabases.
    ''' </summary>
    Public Function Rewrite(sql As String) As String
        ' In this stub sysdatabases becomes one row that holds only this database's name. On SQL
        ' Server it has a row for every database on the server, with many columns.
        sql = Regex.Replace(sql, "master\.dbo\.sysdatabases", "(SELECT '" & Name & "' AS name)", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "dbo\.mxTOFExist\(\s*('[^']*')\s*,\s*('[^']*')\s*,\s*1\s*\)", "(SELECT COUNT(*) FROM pragma_table_info($1) WHERE name = $2 COLLATE NOCASE)", RegexOptions.IgnoreCase)
        ' This stub drops schema prefixes, so all objects share one namespace. On SQL Server, dbo
        ' is a real schema.
        sql = Regex.Replace(sql, "(\[dbo\]|\bdbo)\.", "", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bIsNull\(", "IFNULL(", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bDateAdd\(\s*d\s*,\s*([-+]?\d+)\s*,\s*GetDate\(\)\s*\)", "datetime('now', 'localtime', '$1 days')", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bGetDate\(\)", "datetime('now', 'localtime')", RegexOptions.IgnoreCase)
        Return sql
    End Function

    Public Class Session
        Implements IDisposable

        Private ReadOnly _engine As Engine
        Private ReadOnly _connection As SqliteConnection

        Public Sub New(engine As Engine)
            _engine = engine
            _connection = New SqliteConnection(engine._connectionString)
            _connection.Open()
        End Sub

        ''' <summary>Runs a script as it is (building the database).</summary>
        Public Sub Execute(sql As String)
            Using command = _connection.CreateCommand()
                command.CommandText = sql
                command.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>Runs a batch or an sp_executesql call and returns the reply's tokens.</summary>
        Public Function Run(sql As String, parameters As Dictionary(Of String, Object), isRpc As Boolean) As Byte()
            Dim reply As New TdsWriter
            ' Inside sp_executesql each statement ends in DONEINPROC; the call itself in RETURNSTATUS and DONEPROC.
            Dim done As Byte = If(isRpc, CByte(&HFF), CByte(&HFD))
            Try
                ' This stub recognises only an Exec with no arguments. It runs a .sql file from
                ' the program's folder, without the rewrites. SQL Server runs a procedure stored
                ' in the database.
                Dim procedure = Regex.Match(sql.Trim(), "^Exec(?:ute)?\s+(?:dbo\.)?(\w+)\s*;?$", RegexOptions.IgnoreCase)
                If procedure.Success Then
                    ' A stored procedure of the back office: its script beside the stand-in.
                    Dim script = Path.Combine(AppContext.BaseDirectory, procedure.Groups(1).Value & ".sql")
                    If Not File.Exists(script) Then Throw New SqliteException("Could not find stored procedure '" & procedure.Groups(1).Value & "'.", 2812)
                    sql = File.ReadAllText(script)
                Else
                    sql = _engine.Rewrite(sql)
                End If
                Using command = _connection.CreateCommand()
                    command.CommandText = sql
                    For Each parameter In parameters
                        command.Parameters.AddWithValue(parameter.Key, ToSqlite(parameter.Value))
                    Next
                    Using reader = command.ExecuteReader()
                        Do
                            If reader.FieldCount > 0 Then WriteResult(reader, reply, done)
                        Loop While reader.NextResult()
                        ' This stub sends one DONE after all the result sets of the batch. SQL
                        ' Server sends a DONE for each statement.
                        reply.WriteDone(done, If(reader.RecordsAffected >= 0, &H10US, 0US), Math.Max(0, reader.RecordsAffected))
                    End Using
                End Using
            Catch ex As Exception
                reply = New TdsWriter
                ' This stub reports every failure other than 2812 as error 50000 with severity 16.
                ' SQL Server reports each error under its own number.
                reply.WriteError(If(TypeOf ex Is SqliteException AndAlso CType(ex, SqliteException).SqliteErrorCode = 2812, 2812, 50000), ex.Message, 16)
                reply.WriteDone(If(isRpc, CByte(&HFE), done), 2, 0)
                Return reply.ToArray()
            End Try
            If isRpc Then
                reply.Write(CByte(&H79))
                reply.Write(0)
                reply.WriteDone(&HFE, 0, 0)
            End If
            Return reply.ToArray()
        End Function

        Private Shared Function ToSqlite(value As Object) As Object
            If TypeOf value Is Date Then Return CDate(value).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
            If TypeOf value Is Decimal Then Return CDbl(value)
            Return value
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            _connection.Dispose()
        End Sub
    End Class

#Region "Results as TDS"

    Private Enum Kind
        Text
        Int32
        Int64
        Bit
        Float
        [Decimal]
        DateTime
        Binary
    End Enum

    ''' <summary>The column's type: from its declared SQL type, else from the values it holds.</summary>
    Private Shared Function KindOf(declared As String, values As IEnumerable(Of Object), ByRef scale As Byte) As Kind
        Dim t = If(declared, "").ToLowerInvariant()
        scale = 4
        If t.StartsWith("bigint") Then Return Kind.Int64
        ' This stub returns smallint and tinyint columns as int. SQL Server keeps each width.
        If t.StartsWith("int") OrElse t.StartsWith("smallint") OrElse t.StartsWith("tinyint") Then Return Kind.Int32
        If t.StartsWith("bit") Then Return Kind.Bit
        If t.StartsWith("float") OrElse t.StartsWith("real") OrElse t.StartsWith("double") Then Return Kind.Float
        If t.StartsWith("money") OrElse t.StartsWith("smallmoney") Then Return Kind.Decimal
        If t.StartsWith("decimal") OrElse t.StartsWith("numeric") Then
            Dim m = Regex.Match(t, ",\s*(\d+)")
            If m.Success Then scale = CByte(m.Groups(1).Value)
            Return Kind.Decimal
        End If
        If t.Contains("date") OrElse t.Contains("time") Then Return Kind.DateTime
        If t.Contains("char") OrElse t.Contains("text") Then Return Kind.Text
        Dim first = values.FirstOrDefault(Function(v) Not TypeOf v Is DBNull)
        If TypeOf first Is Long Then Return If(values.All(Function(v) TypeOf v Is DBNull OrElse (TypeOf v Is Long AndAlso CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue)), Kind.Int32, Kind.Int64)
        If TypeOf first Is Double Then Return Kind.Float
        If TypeOf first Is Byte() Then Return Kind.Binary
        Return Kind.Text
    End Function

    Private Shared Sub WriteResult(reader As SqliteDataReader, reply As TdsWriter, done As Byte)
        Dim rows As New List(Of Object())
        While reader.Read()
            Dim row(reader.FieldCount - 1) As Object
            reader.GetValues(row)
            rows.Add(row)
        End While
        Dim kinds(reader.FieldCount - 1) As Kind, scales(reader.FieldCount - 1) As Byte
        reply.Write(CByte(&H81))
        reply.Write(CUShort(reader.FieldCount))
        For i = 0 To reader.FieldCount - 1
            Dim column = i
            Dim declared As String = Nothing
            Try
                declared = reader.GetDataTypeName(i)
            Catch ex As Exception
            End Try
            If rows.Count > 0 AndAlso {"integer", "real", "text", "blob"}.Contains(If(declared, "").ToLowerInvariant()) Then declared = Nothing
            kinds(i) = KindOf(declared, rows.Select(Function(r) r(column)), scales(i))
            reply.Write(0) ' user type
            reply.Write(CUShort(1)) ' nullable
            Select Case kinds(i)
                Case Kind.Text
                    ' This stub sends every text column as nvarchar(max), whatever its declared
                    ' type or length. SQL Server reports varchar, char and sized columns as they
                    ' are declared.
                    reply.Write(CByte(&HE7)) : reply.Write(CUShort(&HFFFF)) : reply.Write(Collation)
                Case Kind.Binary
                    reply.Write(CByte(&HA5)) : reply.Write(CUShort(&HFFFF))
                Case Kind.Int32
                    reply.Write(CByte(&H26)) : reply.Write(CByte(4))
                Case Kind.Int64
                    reply.Write(CByte(&H26)) : reply.Write(CByte(8))
                Case Kind.Bit
                    reply.Write(CByte(&H68)) : reply.Write(CByte(1))
                Case Kind.Float
                    reply.Write(CByte(&H6D)) : reply.Write(CByte(8))
                Case Kind.Decimal
                    reply.Write(CByte(&H6A)) : reply.Write(CByte(17)) : reply.Write(CByte(38)) : reply.Write(scales(i))
                Case Kind.DateTime
                    ' This stub sends date, time and datetime2 columns all as datetime. SQL Server
                    ' sends each one as its own type.
                    reply.Write(CByte(&H6F)) : reply.Write(CByte(8))
            End Select
            reply.WriteBVarChar(reader.GetName(i))
        Next
        For Each row In rows
            reply.Write(CByte(&HD1))
            For i = 0 To row.Length - 1
                WriteValue(reply, kinds(i), scales(i), row(i))
            Next
        Next
        reply.WriteDone(done, &H11, rows.Count, &HC1US)
    End Sub

    Private Shared Sub WriteValue(reply As TdsWriter, kind As Kind, scale As Byte, value As Object)
        Dim isNull = TypeOf value Is DBNull OrElse value Is Nothing
        Select Case kind
            Case Kind.Text, Kind.Binary
                If isNull Then
                    reply.Write(&HFFFFFFFFFFFFFFFFUL)
                    Return
                End If
                Dim bytes = If(TypeOf value Is Byte(), CType(value, Byte()), Encoding.Unicode.GetBytes(Convert.ToString(value, CultureInfo.InvariantCulture)))
                reply.Write(CULng(bytes.Length))
                If bytes.Length > 0 Then
                    reply.Write(bytes.Length)
                    reply.Write(bytes)
                End If
                reply.Write(0)
            Case Kind.Int32, Kind.Int64, Kind.Bit, Kind.Float
                Dim size As Byte = If(kind = Kind.Int32, 4, If(kind = Kind.Bit, 1, 8))
                If isNull Then
                    reply.Write(CByte(0))
                    Return
                End If
                reply.Write(size)
                Select Case kind
                    Case Kind.Int32 : reply.Write(Convert.ToInt32(value, CultureInfo.InvariantCulture))
                    Case Kind.Int64 : reply.Write(Convert.ToInt64(value, CultureInfo.InvariantCulture))
                    Case Kind.Bit : reply.Write(CByte(If(Convert.ToInt64(value, CultureInfo.InvariantCulture) <> 0, 1, 0)))
                    Case Kind.Float : reply.Write(Convert.ToDouble(value, CultureInfo.InvariantCulture))
                End Select
            Case Kind.Decimal
                If isNull Then
                    reply.Write(CByte(0))
                    Return
                End If
                Dim number = Math.Round(Convert.ToDecimal(value, CultureInfo.InvariantCulture), scale)
                Dim magnitude = New BigInteger(Math.Abs(number) * CDec(Math.Pow(10, scale))).ToByteArray()
                reply.Write(CByte(17))
                reply.Write(CByte(If(number >= 0, 1, 0)))
                Dim fixed(15) As Byte
                Array.Copy(magnitude, fixed, Math.Min(16, magnitude.Length))
                reply.Write(fixed)
            Case Kind.DateTime
                Dim time As Date
                If isNull OrElse Not Date.TryParse(Convert.ToString(value, CultureInfo.InvariantCulture), CultureInfo.InvariantCulture, DateTimeStyles.None, time) Then
                    reply.Write(CByte(0))
                    Return
                End If
                reply.Write(CByte(8))
                reply.Write(CInt((time.Date - New Date(1900, 1, 1)).TotalDays))
                reply.Write(CUInt(Math.Round(time.TimeOfDay.TotalMilliseconds * 3 / 10)))
        End Select
    End Sub

#End Region

End Class
