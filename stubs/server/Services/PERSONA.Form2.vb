' PERSONA: the working register's patients (Form2), and the FIO+SNILS lookup of Kontrol.
Partial Public Interface IPERSONA
    <OperationContract(Action:="http://tempuri.org/REGPERSONA_GET")>
    Function REGPERSONA_GET() As <Xml.Serialization.XmlElement("REGPERSONA_GETResult")> localhost7.REGPERSONA1
    <OperationContract(Action:="http://tempuri.org/REGPERSONA_MO")>
    Function REGPERSONA_MO(param1 As String) As <Xml.Serialization.XmlElement("REGPERSONA_MOResult")> localhost7.REGPERSONA_MO1
    <OperationContract(Action:="http://tempuri.org/REGPERSONA_MCOD")>
    Function REGPERSONA_MCOD(param1 As String) As <Xml.Serialization.XmlElement("REGPERSONA_MCODResult")> localhost7.REGPERSONA_MCOD1
    <OperationContract(Action:="http://tempuri.org/REGPERSONA_UP")>
    Function REGPERSONA_UP(param1 As Sent(Of localhost7.REGPERSONA1)) As <Xml.Serialization.XmlElement("REGPERSONA_UPResult")> localhost7.REGPERSONA1
    <OperationContract(Action:="http://tempuri.org/REGPERS_FIOSS")>
    Function REGPERS_FIOSS(param1 As String, param2 As String, param3 As String, param4 As String) As <Xml.Serialization.XmlElement("REGPERS_FIOSSResult")> localhost7.REGPERS_FIOSS1
End Interface

Partial Public Class PERSONA_Service
    ''' <summary>The whole register.</summary>
    Public Function REGPERSONA_GET() As localhost7.REGPERSONA1 Implements IPERSONA.REGPERSONA_GET
        Return Answer(Of localhost7.REGPERSONA1)(Pacienty(Function(p) True))
    End Function

    ''' <summary>The patients of one MO.</summary>
    Public Function REGPERSONA_MO(param1 As String) As localhost7.REGPERSONA_MO1 Implements IPERSONA.REGPERSONA_MO
        Return Answer(Of localhost7.REGPERSONA_MO1)(Pacienty(Function(p) Not p.IsMONull AndAlso p.MO.Trim = Trim(param1)))
    End Function

    ''' <summary>The patients of one clinic.</summary>
    Public Function REGPERSONA_MCOD(param1 As String) As localhost7.REGPERSONA_MCOD1 Implements IPERSONA.REGPERSONA_MCOD
        Return Answer(Of localhost7.REGPERSONA_MCOD1)(Pacienty(Function(p) Not p.IsMCODNull AndAlso p.MCOD.Trim = Trim(param1)))
    End Function

    ''' <summary>
    ''' Applies the sent REG_PERSONA rows by ID: added ones get a new ID, changed ones replace the
    ''' stored values, deleted ones are removed. Answers the stored versions of the added and
    ''' changed rows.
    ''' </summary>
    Public Function REGPERSONA_UP(param1 As Sent(Of localhost7.REGPERSONA1)) As localhost7.REGPERSONA1 Implements IPERSONA.REGPERSONA_UP
        Dim stored As New List(Of DataRow)
        SyncLock Persona
            For Each r As localhost7.REGPERSONA1.REG_PERSONARow In param1.Data.REG_PERSONA.Rows
                Select Case r.RowState
                    Case DataRowState.Added
                        Dim row = Persona.REG_PERSONA.NewREG_PERSONARow()
                        Zapisat(r, row)
                        row.ID = Persona.REG_PERSONA.Rows.Cast(Of localhost7.REGPERSONA1.REG_PERSONARow)().Select(Function(p) p.ID).DefaultIfEmpty(0).Max() + 1
                        Persona.REG_PERSONA.AddREG_PERSONARow(row)
                        stored.Add(row)
                    Case DataRowState.Modified
                        Dim row = Persona.REG_PERSONA.FindByID(r.ID)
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
        Return Answer(Of localhost7.REGPERSONA1)(stored)
    End Function

    ''' <summary>Copies every field but the ID.</summary>
    Private Shared Sub Zapisat(source As DataRow, target As DataRow)
        For Each c As DataColumn In target.Table.Columns
            If c.ColumnName <> "ID" Then target(c) = source(c.ColumnName)
        Next
    End Sub

    ''' <summary>The patients whose surname, name, patronymic and SNILS are these.</summary>
    Public Function REGPERS_FIOSS(param1 As String, param2 As String, param3 As String, param4 As String) As localhost7.REGPERS_FIOSS1 Implements IPERSONA.REGPERS_FIOSS
        Return Answer(Of localhost7.REGPERS_FIOSS1)(Pacienty(Function(p) p("FAM").ToString.Trim = Trim(param1) AndAlso p("IM").ToString.Trim = Trim(param2) AndAlso p("OT").ToString.Trim = Trim(param3) AndAlso p("SS").ToString.Trim = Trim(param4)).Where(Function(r) r.Table.TableName = "REG_PERSONA"))
    End Function
End Class
