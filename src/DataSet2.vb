''' <summary>
''' The pharmacy's register of patients, file P*.dbf, as Kontrol reads it: table "Table" with the
''' columns of its SELECT, in that order (DataGridView2 shows them). DR is the birth date as text.
''' </summary>
Public Class DataSet2
    Inherits System.Data.DataSet

    Public ReadOnly Property Table As New TableDataTable

    Public Sub New()
        DataSetName = "DataSet2"
        Tables.Add(Table)
    End Sub

    Public Class TableDataTable
        Inherits System.Data.DataTable

        Public Sub New()
            MyBase.New("Table")
            For Each name In {"SS", "SN_POL", "FAM", "IM", "OT", "W", "DR", "C_KAT", "SN_DOC", "C_DOC", "OKATO_OMS", "QM_OGRN", "OKATO_REG", "D_TYPE"}
                Columns.Add(name, If(name.StartsWith("OKATO_"), GetType(Decimal), GetType(String)))
            Next
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Rows.Count
            End Get
        End Property
    End Class
End Class
