''' <summary>
''' The control results of a register of dispensed prescriptions: one line per drug of a
''' prescription with its patient, the drug's name (TN), the error codes and STATUS (0 failed,
''' 1 passed, 2 accepted by hand). Kontrol and ReestrRP_podrobno show it in DataGridView3.
''' </summary>
Public Class DataSet3
    Inherits System.Data.DataSet

    Public ReadOnly Property DataTable1 As New DataTable1DataTable

    Public Sub New()
        DataSetName = "DataSet3"
        Tables.Add(DataTable1)
    End Sub

    Public Class DataTable1DataTable
        Inherits System.Data.DataTable

        Public Sub New()
            MyBase.New("DataTable1")
            For Each name In {"SS", "FAM", "IM", "OT", "W", "DR", "C_KAT", "SN_POL", "C_OGRN", "MCOD", "PCOD", "DS", "SN_LR", "DATE_VR", "C_FINL", "PR_LR", "A_COD", "NOMK_LS", "TN", "KO_ALL", "DOZ_ME", "C_PFS", "DATE_OBR", "DATE_OTP", "SL_ALL", "D_TYPE", "ERR_TYPE", "ERR1_TYPE", "ERR2_TYPE", "STATUS"}
                Columns.Add(name, If(name.StartsWith("DATE_"), GetType(DateTime), If({"C_FINL", "PR_LR", "NOMK_LS", "KO_ALL", "DOZ_ME", "C_PFS", "SL_ALL"}.Contains(name), GetType(Decimal), If(name = "STATUS", GetType(Integer), GetType(String)))))
            Next
        End Sub
    End Class
End Class
