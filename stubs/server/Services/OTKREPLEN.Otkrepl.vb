' OTKREPLEN service of the stand-in server: the history of detachments and attachments.
Partial Public Interface IOTKREPLEN
    ''' <summary>The whole history, by ID.</summary>
    <OperationContract(Action:="http://tempuri.org/OTKREPLEN_GET")>
    Function OTKREPLEN_GET() As <Xml.Serialization.XmlElement("OTKREPLEN_GETResult")> localhost13.OTKREPLEN1

    ''' <summary>Stores the added rows under the history's next ID; answers with the history.</summary>
    <OperationContract(Action:="http://tempuri.org/OTKREPLEN_UP")>
    Function OTKREPLEN_UP(param1 As Sent(Of localhost13.OTKREPLEN1)) As <Xml.Serialization.XmlElement("OTKREPLEN_UPResult")> localhost13.OTKREPLEN1
End Interface

Partial Public Class OTKREPLEN_Service
    Public Function OTKREPLEN_GET() As localhost13.OTKREPLEN1 Implements IOTKREPLEN.OTKREPLEN_GET
        SyncLock Otkreplen
            Return Answer(Of localhost13.OTKREPLEN1)(Otkreplen.OTKREPLEN.Select("", "ID"))
        End SyncLock
    End Function

    Public Function OTKREPLEN_UP(param1 As Sent(Of localhost13.OTKREPLEN1)) As localhost13.OTKREPLEN1 Implements IOTKREPLEN.OTKREPLEN_UP
        Sokhranit(Otkreplen.OTKREPLEN, param1.Data.OTKREPLEN, True)
        Return OTKREPLEN_GET()
    End Function
End Class
