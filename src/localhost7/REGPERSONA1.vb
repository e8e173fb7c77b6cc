Namespace localhost7
Partial Class REGPERSONA1

    Partial Public Class REG_PERSONA_IZMDataTable

    End Class

    Partial Public Class REG_PERSONADataTable

    End Class

End Class
End Namespace
