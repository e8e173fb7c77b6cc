' Stand-in for System.Data.OleDb with the Jet dBase provider, which Mono does not have (it throws
' even in the OleDbConnection constructor). Compiled into REGISTR.vbproj; a type in source wins over
' the framework's, so the forms' code is unchanged. Only the members the forms use. It reads and
' writes real .dbf files (dBase III/IV): the connection's Data Source is the folder and the table is
' the file name; SQL: "SELECT <columns>|* FROM <file>" and
' "INSERT INTO <file> [(<columns>)] VALUES (?, ...)" with the values bound by position.
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits System.ComponentModel.Component

        Public Property ConnectionString As String = ""

        ''' <summary>The folder named by "Data Source=" in the connection string.</summary>
        Friend ReadOnly Property Folder As String
            Get
                Dim m = Regex.Match(ConnectionString, "Data Source=([^;]*)", RegexOptions.IgnoreCase)
                Return m.Groups(1).Value.Replace("\"c, Path.DirectorySeparatorChar)
            End Get
        End Property

        ''' <summary>
        ''' Open does nothing in this stub and so never fails, unlike System.Data.OleDb, where it
        ''' connects through the provider that the connection string names and throws on a bad
        ''' string or a missing provider; here a wrong Data Source shows only when a command reads
        ''' the file.
        ''' </summary>
        Public Sub Open()
        End Sub

        ''' <summary>
        ''' Close does nothing in this stub either, unlike the real class, which closes the
        ''' provider's session.
        ''' </summary>
        Public Sub Close()
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.ObjectModel.Collection(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim parameter As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            Add(parameter)
            Return parameter
        End Function
    End Class

    Public Class OleDbCommand
        Inherits System.ComponentModel.Component

        Public Property CommandText As String = ""
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        ''' <summary>Runs an INSERT: appends one record, the parameters in field order.</summary>
        Public Function ExecuteNonQuery() As Integer
            Dim m = Regex.Match(CommandText, "^\s*INSERT\s+INTO\s+\[?([^\]\s(]+)\]?\s*(?:\(([^)]*)\))?\s*VALUES", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New NotSupportedException(CommandText)
            Dim table = DbfFile.Open(Connection.Folder, m.Groups(1).Value)
            Dim names = If(m.Groups(2).Success, m.Groups(2).Value.Split(","c).Select(Function(n) n.Trim()).ToList(), table.Fields.Select(Function(f) f.Name).ToList())
            Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For i = 0 To names.Count - 1
                values(names(i)) = Parameters(i).Value
            Next
            table.Append(values)
            Return 1
        End Function
    End Class

    Public Class OleDbDataAdapter
        Inherits System.ComponentModel.Component

        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand

        ''' <summary>Runs the SELECT into the data set's table "Table" (made when missing).</summary>
        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Dim m = Regex.Match(SelectCommand.CommandText, "^\s*SELECT\s+(.+?)\s+FROM\s+\[?([^\]\s]+)\]?\s*$", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New NotSupportedException(SelectCommand.CommandText)
            Dim file = DbfFile.Open(SelectCommand.Connection.Folder, m.Groups(2).Value)
            Dim names = If(m.Groups(1).Value.Trim() = "*", file.Fields.Select(Function(f) f.Name).ToArray(), m.Groups(1).Value.Split(","c).Select(Function(n) n.Trim()).ToArray())
            Dim table = If(dataSet.Tables("Table"), dataSet.Tables.Add("Table"))
            For Each name In names
                Dim field = file.Fields.FirstOrDefault(Function(f) String.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase))
                If field Is Nothing Then Throw New ArgumentException("Нет поля " & name & " в " & file.FileName)
                If Not table.Columns.Contains(field.Name) Then table.Columns.Add(field.Name, field.ClrType)
            Next
            Dim rows = file.Read()
            For Each record In rows
                Dim row = table.NewRow()
                For Each name In names
                    row(name) = record(name)
                Next
                table.Rows.Add(row)
            Next
            Return rows.Count
        End Function
    End Class

    ''' <summary>A dBase III/IV table file: its fields, records and code page.</summary>
    Friend Class DbfFile
        Friend Class Field
            Public Name As String
            Public Type As Char
            Public Length As Integer
            Public Decimals As Integer
            Public Offset As Integer

            Public ReadOnly Property ClrType As Type
                Get
                    Select Case Type
                        Case "N"c, "F"c : Return GetType(Decimal)
                        Case "D"c : Return GetType(DateTime)
                        Case "L"c : Return GetType(Boolean)
                        Case Else : Return GetType(String)
                    End Select
                End Get
            End Property
        End Class

        Public FileName As String
        Public Fields As New List(Of Field)
        Private encoding As Encoding
        Private headerLength, recordLength, count As Integer

        Public Shared Function Open(ByVal folder As String, ByVal table As String) As DbfFile
            Dim name = If(Path.HasExtension(table), table, table & ".dbf")
            Dim file As New DbfFile With {.FileName = Path.Combine(folder, name)}
            Dim header = IO.File.ReadAllBytes(file.FileName)
            file.count = BitConverter.ToInt32(header, 4)
            file.headerLength = BitConverter.ToUInt16(header, 8)
            file.recordLength = BitConverter.ToUInt16(header, 10)
            file.encoding = CodePage(header(29))
            Dim offset = 1
            Dim position = 32
            While header(position) <> &HD
                Dim field As New Field With {
                    .Name = Encoding.ASCII.GetString(header, position, 11).TrimEnd(ChrW(0), " "c),
                    .Type = ChrW(header(position + 11)),
                    .Length = header(position + 16),
                    .Decimals = header(position + 17),
                    .Offset = offset}
                file.Fields.Add(field)
                offset += field.Length
                position += 32
            End While
            Return file
        End Function

        ''' <summary>The code page that the header's language driver byte names (DOS 866 when none).</summary>
        Private Shared Function CodePage(ByVal driver As Byte) As Encoding
            Select Case driver
                Case &H1 : Return Encoding.GetEncoding(437)
                Case &H2 : Return Encoding.GetEncoding(850)
                Case &H3 : Return Encoding.GetEncoding(1252)
                Case &H57, &HC9 : Return Encoding.GetEncoding(1251)
                Case Else : Return Encoding.GetEncoding(866)
            End Select
        End Function

        ''' <summary>The records not marked deleted, field name to value (DBNull for blanks).</summary>
        Public Function Read() As List(Of Dictionary(Of String, Object))
            Dim bytes = IO.File.ReadAllBytes(FileName)
            Dim records As New List(Of Dictionary(Of String, Object))
            For r = 0 To count - 1
                Dim start = headerLength + r * recordLength
                If bytes(start) = AscW("*"c) Then Continue For
                Dim record As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                For Each field In Fields
                    record(field.Name) = Parse(field, encoding.GetString(bytes, start + field.Offset, field.Length).Trim())
                Next
                records.Add(record)
            Next
            Return records
        End Function

        Private Shared Function Parse(ByVal field As Field, ByVal text As String) As Object
            If text = "" Then Return DBNull.Value
            Select Case field.Type
                Case "N"c, "F"c : Return Decimal.Parse(text, Globalization.CultureInfo.InvariantCulture)
                Case "D"c : Return DateTime.ParseExact(text, "yyyyMMdd", Globalization.CultureInfo.InvariantCulture)
                Case "L"c : Return If("?".Contains(text), CObj(DBNull.Value), "TtYy".Contains(text))
                Case Else : Return text
            End Select
        End Function

        ''' <summary>Appends one record; values by field name, text in the current culture or typed.</summary>
        Public Sub Append(ByVal values As Dictionary(Of String, Object))
            Dim record(recordLength - 1) As Byte
            record(0) = AscW(" "c)
            For Each field In Fields
                Dim value As Object = Nothing
                values.TryGetValue(field.Name, value)
                Dim text = Format(field, value)
                Dim bytes = encoding.GetBytes(If(text.Length > field.Length, text.Substring(0, field.Length), text.PadRight(field.Length)))
                Array.Copy(bytes, 0, record, field.Offset, Math.Min(bytes.Length, field.Length))
            Next
            Using stream As New FileStream(FileName, FileMode.Open, FileAccess.ReadWrite)
                stream.Position = headerLength + count * recordLength
                stream.Write(record, 0, record.Length)
                stream.WriteByte(&H1A)
                count += 1
                Dim today = DateTime.Today
                stream.Position = 1
                stream.Write({CByte(today.Year Mod 100), CByte(today.Month), CByte(today.Day)}, 0, 3)
                stream.Write(BitConverter.GetBytes(count), 0, 4)
            End Using
        End Sub

        Private Shared Function Format(ByVal field As Field, ByVal value As Object) As String
            Dim text = If(value Is Nothing OrElse IsDBNull(value), "", Convert.ToString(value).Trim())
            If text = "" Then Return ""
            Select Case field.Type
                Case "N"c, "F"c
                    Dim number As Decimal
                    If Not Decimal.TryParse(text, number) Then number = Decimal.Parse(text, Globalization.CultureInfo.InvariantCulture)
                    Return Math.Round(number, field.Decimals).ToString("F" & field.Decimals, Globalization.CultureInfo.InvariantCulture).PadLeft(field.Length)
                Case "D"c
                    Return If(TypeOf value Is DateTime, CDate(value), DateTime.Parse(text)).ToString("yyyyMMdd")
                Case "L"c
                    Return If("TtYyДд1".Contains(text.Substring(0, 1)) OrElse text.Equals("True", StringComparison.OrdinalIgnoreCase), "T", "F")
                Case Else
                    Return text
            End Select
        End Function
    End Class
End Namespace
