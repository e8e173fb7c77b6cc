' Store of the prescription control (Kontrol): the control organisation. Its registers, rows,
' errors, pharmacies and drugs are Store.Reestr's.
Partial Module Store
    Public KONTROL_ORG As New localhost18.KONTROL_ORG1

    ''' <summary>
    ''' Stores the incoming rows into the same tables of stored, by ID: a new ID is added, a known
    ''' one replaced. Returns the stored rows.
    ''' </summary>
    Public Function Upsert(stored As DataSet, incoming As DataSet) As List(Of DataRow)
        Dim result As New List(Of DataRow)
        SyncLock stored
            For Each table As DataTable In incoming.Tables
                Dim target = stored.Tables(table.TableName)
                For Each row As DataRow In table.Rows
                    If row.RowState = DataRowState.Deleted Then Continue For
                    Dim old = target.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) r("ID").Equals(row("ID")))
                    If old Is Nothing Then
                        target.ImportRow(row)
                        old = target.Rows(target.Rows.Count - 1)
                    Else
                        old.ItemArray = row.ItemArray
                    End If
                    result.Add(old)
                Next
            Next
            stored.AcceptChanges()
        End SyncLock
        Return result
    End Function
End Module
