' The stand-in server's in-memory store: one client typed DataSet per kind of data, each seeded
' at start from data/<field name>.xml (the DataSet's own XML) and changed by the PUT/UP calls.
Partial Module Store
    Public Users As New localhost1.DOPUSK1
    Public MO As New localhost5.MO1
    Public LPU As New localhost3.TLPU1
    Public RF As New localhost8.RF1
    Public DOC As New localhost.DOC1

    ''' <summary>Seeds every DataSet field from data/<field name>.xml where that file exists.</summary>
    Public Sub Load(folder As String)
        For Each field In GetType(Store).GetFields()
            Dim file = IO.Path.Combine(folder, field.Name & ".xml")
            If GetType(DataSet).IsAssignableFrom(field.FieldType) AndAlso IO.File.Exists(file) Then
                Dim ds = CType(field.GetValue(Nothing), DataSet)
                ds.ReadXml(file, XmlReadMode.IgnoreSchema)
                ds.AcceptChanges()
            End If
        Next
    End Sub

    ''' <summary>
    ''' A new answer of type T holding copies of the rows (matched by table and column names),
    ''' with no pending changes.
    ''' </summary>
    Public Function Answer(Of T As {DataSet, New})(rows As IEnumerable(Of DataRow)) As T
        Dim result As New T
        SyncLock result.GetType()
            ' Merge finds a table by name and namespace: the rows go over in a copy of their table
            ' that carries the answer's namespace (MO1's MO rows into MO_VIAKODMO1's MO).
            For Each group In rows.GroupBy(Function(r) r.Table)
                Dim copy = group.Key.Clone()
                copy.Namespace = result.Namespace
                For Each r In group
                    copy.ImportRow(r)
                Next
                result.Merge(copy, False, MissingSchemaAction.Ignore)
            Next
        End SyncLock
        result.AcceptChanges()
        Return result
    End Function

    ''' <summary>
    ''' Stores the sent rows into the stored table by ID and gives the stored versions of the added
    ''' and changed rows: a deleted row is removed; an added row goes in under the table's next ID
    ''' when newIds is set; any other added or changed row replaces the stored row of its ID, or
    ''' goes in under that ID. Unchanged rows are left as they are.
    ''' </summary>
    Public Function Sokhranit(stored As DataTable, sent As DataTable, newIds As Boolean) As List(Of DataRow)
        Dim result As New List(Of DataRow)
        SyncLock stored.DataSet
            For Each row As DataRow In sent.Rows
                If row.RowState = DataRowState.Unchanged Then Continue For
                Dim id = CLng(row("ID", If(row.RowState = DataRowState.Deleted, DataRowVersion.Original, DataRowVersion.Current)))
                Dim old = stored.Select("ID = " & id).FirstOrDefault()
                If row.RowState = DataRowState.Deleted Then
                    old?.Delete()
                    Continue For
                End If
                If newIds AndAlso row.RowState = DataRowState.Added Then
                    old = Nothing
                    id = stored.Select().Select(Function(r) CLng(r("ID"))).DefaultIfEmpty(0).Max() + 1
                End If
                If old Is Nothing Then
                    old = stored.NewRow()
                    old("ID") = id
                    Zapisat(row, old)
                    stored.Rows.Add(old)
                Else
                    Zapisat(row, old)
                End If
                result.Add(old)
            Next
            stored.DataSet.AcceptChanges()
        End SyncLock
        Return result
    End Function

    ''' <summary>Copies every field but the ID.</summary>
    Private Sub Zapisat(source As DataRow, target As DataRow)
        For Each c As DataColumn In target.Table.Columns
            If c.ColumnName <> "ID" Then target(c) = source(c.ColumnName)
        Next
    End Sub
End Module
