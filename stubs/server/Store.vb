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
End Module
