' PERSONA.asmx for the prescription control: the register's persons with a given name and SNILS.
Partial Public Interface IPERSONA
    <OperationContract(Action:="http://tempuri.org/REGPERS_FIOSS")>
    Function REGPERS_FIOSS(param1 As String, param2 As String, param3 As String, param4 As String) As <Xml.Serialization.XmlElement("REGPERS_FIOSSResult")> localhost7.REGPERS_FIOSS1
End Interface

Partial Public Class PERSONA_Service
    ''' <summary>The persons of the register whose surname, name, patronymic and SNILS are these.</summary>
    Public Function REGPERS_FIOSS(param1 As String, param2 As String, param3 As String, param4 As String) As localhost7.REGPERS_FIOSS1 Implements IPERSONA.REGPERS_FIOSS
        ' Copied column by column: Answer's Merge matches tables by namespace too, and REGPERSONA1's differs.
        Dim result As New localhost7.REGPERS_FIOSS1
        For Each person In REGPERSONA.REG_PERSONA.Rows.Cast(Of DataRow).Where(Function(r) _
                Trim(r("FAM").ToString()) = Trim(param1) AndAlso Trim(r("IM").ToString()) = Trim(param2) AndAlso
                Trim(r("OT").ToString()) = Trim(param3) AndAlso Trim(r("SS").ToString()) = Trim(param4))
            Dim row = result.REG_PERSONA.NewRow()
            For Each column As DataColumn In result.REG_PERSONA.Columns
                row(column.ColumnName) = person(column.ColumnName)
            Next
            result.REG_PERSONA.Rows.Add(row)
        Next
        result.AcceptChanges()
        Return result
    End Function
End Class
