''' <summary>
''' The pharmacy's register of dispensed drugs, file L*.dbf, as Kontrol reads it: table "Table"
''' with the columns of its SELECT, in that order (DataGridView1 shows them).
''' </summary>
Public Class DataSet1
    Inherits System.Data.DataSet

    Public ReadOnly Property Table As New TableDataTable

    Public Sub New()
        DataSetName = "DataSet1"
        Tables.Add(Table)
    End Sub

    Public Class TableDataTable
        Inherits System.Data.DataTable

        Public Sub New()
            MyBase.New("Table")
            For Each name In {"SS", "OKATO_REG", "C_OGRN", "MCOD", "PCOD", "DS", "SN_LR", "DATE_VR", "C_FINL", "PR_LR", "A_COD", "NOMK_LS", "KO_ALL", "DOZ_ME", "C_PFS", "DATE_OBR", "DATE_OTP", "SL_ALL", "TYPE_SCHET", "FO_OGRN", "P_KEK", "D_TYPE", "GUID"}
                Columns.Add(name, If(name.StartsWith("DATE_"), GetType(DateTime), If({"SS", "C_OGRN", "MCOD", "PCOD", "DS", "SN_LR", "A_COD", "FO_OGRN", "D_TYPE", "GUID"}.Contains(name), GetType(String), GetType(Decimal))))
            Next
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Rows.Count
            End Get
        End Property
    End Class
End Class
