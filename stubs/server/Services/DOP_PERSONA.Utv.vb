' DOP_PERSONA service of the stand-in server: the detached patients (reg_otkrepl).
Partial Public Interface IDOP_PERSONA
    ''' <summary>The detached patients (STATUS 60), by ID.</summary>
    <OperationContract(Action:="http://tempuri.org/REG_PERSONA_OTKREPL_GET")>
    Function REG_PERSONA_OTKREPL_GET() As <Xml.Serialization.XmlElement("REG_PERSONA_OTKREPL_GETResult")> localhost17.REG_PERSONA_OTKREPL1

    ''' <summary>
    ''' Saves the changed rows by ID and the added rows under a new ID of the register; answers
    ''' with the stored rows.
    ''' </summary>
    <OperationContract(Action:="http://tempuri.org/REG_PERSONA_OTKREPL_PUT")>
    Function REG_PERSONA_OTKREPL_PUT(param1 As Sent(Of localhost17.REG_PERSONA_OTKREPL1)) As <Xml.Serialization.XmlElement("REG_PERSONA_OTKREPL_PUTResult")> localhost17.REG_PERSONA_OTKREPL1
End Interface

Partial Public Class DOP_PERSONA_Service
    Public Function REG_PERSONA_OTKREPL_GET() As localhost17.REG_PERSONA_OTKREPL1 Implements IDOP_PERSONA.REG_PERSONA_OTKREPL_GET
        SyncLock Otkrepl
            Return Answer(Of localhost17.REG_PERSONA_OTKREPL1)(Otkrepl.REG_PERSONA.Select("STATUS = 60", "ID"))
        End SyncLock
    End Function

    Public Function REG_PERSONA_OTKREPL_PUT(param1 As Sent(Of localhost17.REG_PERSONA_OTKREPL1)) As localhost17.REG_PERSONA_OTKREPL1 Implements IDOP_PERSONA.REG_PERSONA_OTKREPL_PUT
        Dim table = Otkrepl.REG_PERSONA
        SyncLock Otkrepl
            For Each row In param1.Data.Tables.Cast(Of DataTable).SelectMany(Function(t) t.Rows.Cast(Of DataRow))
                If row.RowState = DataRowState.Modified Then
                    Dim stored = table.Select("ID = " & CLng(row("ID")))
                    If stored.Length = 0 Then Continue For
                    For Each column As DataColumn In table.Columns
                        If column.ColumnName <> "ID" Then stored(0)(column.ColumnName) = row(column.ColumnName)
                    Next
                ElseIf row.RowState = DataRowState.Added Then
                    Dim added = table.NewRow()
                    For Each column As DataColumn In table.Columns
                        added(column.ColumnName) = row(column.ColumnName)
                    Next
                    ' The client numbers its row after the detached ones only; the register's next ID is used.
                    added("ID") = table.Rows.Cast(Of DataRow).Concat(Persona.REG_PERSONA.Rows.Cast(Of DataRow)).Select(Function(r) CLng(r("ID"))).DefaultIfEmpty(0).Max() + 1
                    table.Rows.Add(added)
                End If
            Next
            table.AcceptChanges()
            Return Answer(Of localhost17.REG_PERSONA_OTKREPL1)(table.Select("", "ID"))
        End SyncLock
    End Function
End Class
