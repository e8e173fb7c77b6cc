' Store of the working register (Form2): the patients with their change history, and the reference
' data its referral and checks read (MKB codes per nosology, clinic units, rights).
Partial Module Store
    ''' <summary>The register: REG_PERSONA (every patient, any status) and REG_PERSONA_IZM (history).</summary>
    Public Persona As New localhost7.REGPERSONA1
    Public MKB As New localhost4.MKB_VIANOZOLOG1
    Public TVR As New localhost12.TVR_VIAMCOD1
    ''' <summary>Who may do what: a row (KAT, STATUS, D) with REZ 1 allows action D in that status.</summary>
    Public D_RIGHT As New localhost14.D_RIGHT1

    ''' <summary>The patients (with their history) for which keep is true.</summary>
    Public Function Pacienty(keep As Func(Of localhost7.REGPERSONA1.REG_PERSONARow, Boolean)) As List(Of DataRow)
        Dim rows As New List(Of DataRow)
        SyncLock Persona
            For Each p In Persona.REG_PERSONA.Rows.Cast(Of localhost7.REGPERSONA1.REG_PERSONARow)().Where(keep)
                rows.Add(p)
                rows.AddRange(p.GetREG_PERSONA_IZMRows())
            Next
        End SyncLock
        Return rows
    End Function

    ''' <summary>
    ''' Applies the sent REG_PERSONA rows to the register by ID: added ones get the register's next
    ''' ID, changed ones replace the stored values, deleted ones are removed. Gives the stored
    ''' versions of the added and changed rows.
    ''' </summary>
    Public Function Sokhranit(sent As DataTable) As List(Of DataRow)
        Dim stored As New List(Of DataRow)
        SyncLock Persona
            For Each r As DataRow In sent.Rows
                Select Case r.RowState
                    Case DataRowState.Added
                        Dim row = Persona.REG_PERSONA.NewREG_PERSONARow()
                        Zapisat(r, row)
                        row.ID = Persona.REG_PERSONA.Rows.Cast(Of localhost7.REGPERSONA1.REG_PERSONARow)().Select(Function(p) p.ID).DefaultIfEmpty(0).Max() + 1
                        Persona.REG_PERSONA.AddREG_PERSONARow(row)
                        stored.Add(row)
                    Case DataRowState.Modified
                        Dim row = Persona.REG_PERSONA.FindByID(CLng(r("ID")))
                        If row IsNot Nothing Then
                            Zapisat(r, row)
                            stored.Add(row)
                        End If
                    Case DataRowState.Deleted
                        Persona.REG_PERSONA.FindByID(CLng(r("ID", DataRowVersion.Original)))?.Delete()
                End Select
            Next
            Persona.AcceptChanges()
        End SyncLock
        Return stored
    End Function

    ''' <summary>Copies every field but the ID.</summary>
    Private Sub Zapisat(source As DataRow, target As DataRow)
        For Each c As DataColumn In target.Table.Columns
            If c.ColumnName <> "ID" Then target(c) = source(c.ColumnName)
        Next
    End Sub
End Module
