' D_RIGHT: may category KAT take action D (1 delete, 4 exclusion notice, 7 its return, 11 export to
' MZSR) on a patient in STATUS? One row, REZ 1 when the seeded rights allow it, else 0.
Partial Public Interface ID_RIGHT
    <OperationContract(Name:="D_RIGHT", Action:="http://tempuri.org/D_RIGHT")>
    Function CallD_RIGHT(KAT As String, STATUS As String, d As String) As <Xml.Serialization.XmlElement("D_RIGHTResult")> localhost14.D_RIGHT1
End Interface

Partial Public Class D_RIGHT_Service
    Public Function CallD_RIGHT(KAT As String, STATUS As String, d As String) As localhost14.D_RIGHT1 Implements ID_RIGHT.CallD_RIGHT
        Dim answer As New localhost14.D_RIGHT1
        Dim allowed = D_RIGHT.D_RIGHT.Rows.Cast(Of localhost14.D_RIGHT1.D_RIGHTRow)().Any(Function(r) r.KAT = Val(KAT) AndAlso r.STATUS = Val(STATUS) AndAlso r.D = Val(d) AndAlso r.REZ = 1)
        answer.D_RIGHT.AddD_RIGHTRow(Val(KAT), Val(STATUS), Val(d), If(allowed, 1, 0))
        answer.AcceptChanges()
        Return answer
    End Function
End Class
