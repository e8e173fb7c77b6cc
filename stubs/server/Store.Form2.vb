' Store of the working register (Form2): the patients with their change history, and the reference
' data its referral and checks read (MKB codes per nosology, clinic units, rights, insurers,
' nosologies).
Partial Module Store
    ''' <summary>The register: REG_PERSONA (every patient, any status) and REG_PERSONA_IZM (history).</summary>
    Public Persona As New localhost7.REGPERSONA1
    Public MKB As New localhost4.MKB_VIANOZOLOG1
    Public TVR As New localhost12.TVR_VIAMCOD1
    ''' <summary>Who may do what: a row (KAT, STATUS, D) with REZ 1 allows action D in that status.</summary>
    Public D_RIGHT As New localhost14.D_RIGHT1
    Public SMO As New localhost10.SMO1
    Public NOZOLOG As New localhost6.NOZOLOG1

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
    ''' Like Answer, for rows of another DataSet type: copies them by table and column name whatever
    ''' the tables' namespaces (Answer's Merge matches tables by namespace too, so REGPERSONA1 rows
    ''' would not reach a REGPERSONA_MCOD1).
    ''' </summary>
    Public Function Kopiya(Of T As {DataSet, New})(rows As IEnumerable(Of DataRow)) As T
        Dim result As New T
        For Each r In rows
            Dim table = result.Tables(r.Table.TableName)
            Dim copy = table.NewRow()
            For Each c As DataColumn In table.Columns
                If r.Table.Columns.Contains(c.ColumnName) Then copy(c) = r(c.ColumnName)
            Next
            table.Rows.Add(copy)
        Next
        result.AcceptChanges()
        Return result
    End Function
End Module

''' <summary>
''' A DataSet parameter of a PUT/UP call: SoapCore hands such a parameter over as Nothing, so the
''' operation takes this instead, which reads the same XML (schema and diffgram) into a T.
''' </summary>
Public Class Paket(Of T As {DataSet, New})
    Implements Xml.Serialization.IXmlSerializable
    Public ReadOnly Data As New T

    Public Function GetSchema() As Xml.Schema.XmlSchema Implements Xml.Serialization.IXmlSerializable.GetSchema
        Return Nothing
    End Function

    Public Sub ReadXml(reader As Xml.XmlReader) Implements Xml.Serialization.IXmlSerializable.ReadXml
        Using copy = Xml.XmlReader.Create(New IO.StringReader(reader.ReadOuterXml()))
            copy.MoveToContent()
            CType(Data, Xml.Serialization.IXmlSerializable).ReadXml(copy)
        End Using
    End Sub

    Public Sub WriteXml(writer As Xml.XmlWriter) Implements Xml.Serialization.IXmlSerializable.WriteXml
        CType(Data, Xml.Serialization.IXmlSerializable).WriteXml(writer)
    End Sub
End Class
