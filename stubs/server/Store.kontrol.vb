' Store of the prescription control (Kontrol): pharmacies, the control organisation, the catalogue
' of control errors (row k holds code k+1), drugs, diagnoses, the register's persons, and the stored
' pharmacy registers (REESTRAPT) with their prescriptions and patients (APT_RP, IDs global).
Partial Module Store
    Public APTEKA As New localhost20.APTEKA1
    Public KONTROL_ORG As New localhost18.KONTROL_ORG1
    Public ERROR_RP As New localhost18.ERROR1
    Public REESTRAPT As New localhost18.REESTRAPT1
    Public APT_RP As New localhost18.APT_RP1
    Public SP_TOV As New localhost19.SP_TOV1
    Public SPR_MKB As New localhost4.MKB_VIAKODMKB1
    Public REGPERSONA As New localhost7.REGPERSONA1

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
