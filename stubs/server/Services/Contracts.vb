' The SOAP contracts of the stand-in server, one per ASMX service the client calls, served at
' /<Name>.asmx. Each service's operations are written in Services/<Name>*.vb as parts of its
' interface I<Name> and of its class <Name>_Service.

<ServiceContract(Name:="APTEKA", [Namespace]:="http://tempuri.org/")>
Partial Public Interface IAPTEKA
End Interface

Partial Public Class APTEKA_Service
    Implements IAPTEKA
End Class

<ServiceContract(Name:="DOC", [Namespace]:="http://tempuri.org/")>
Partial Public Interface IDOC
End Interface

Partial Public Class DOC_Service
    Implements IDOC
End Class

<ServiceContract(Name:="DOPUSK", [Namespace]:="http://tempuri.org/")>
Partial Public Interface IDOPUSK
End Interface

Partial Public Class DOPUSK_Service
    Implements IDOPUSK
End Class

<ServiceContract(Name:="DOP_PERSONA", [Namespace]:="http://tempuri.org/")>
Partial Public Interface IDOP_PERSONA
End Interface

Partial Public Class DOP_PERSONA_Service
    Implements IDOP_PERSONA
End Class

<ServiceContract(Name:="D_RIGHT", [Namespace]:="http://tempuri.org/")>
Partial Public Interface ID_RIGHT
End Interface

Partial Public Class D_RIGHT_Service
    Implements ID_RIGHT
End Class

<ServiceContract(Name:="KONTROL", [Namespace]:="http://tempuri.org/")>
Partial Public Interface IKONTROL
End Interface

Partial Public Class KONTROL_Service
    Implements IKONTROL
End Class

<ServiceContract(Name:="LPU", [Namespace]:="http://tempuri.org/")>
Partial Public Interface ILPU
End Interface

Partial Public Class LPU_Service
    Implements ILPU
End Class

<ServiceContract(Name:="LS", [Namespace]:="http://tempuri.org/")>
Partial Public Interface ILS
End Interface

Partial Public Class LS_Service
    Implements ILS
End Class

<ServiceContract(Name:="MKB", [Namespace]:="http://tempuri.org/")>
Partial Public Interface IMKB
End Interface

Partial Public Class MKB_Service
    Implements IMKB
End Class

<ServiceContract(Name:="MO", [Namespace]:="http://tempuri.org/")>
Partial Public Interface IMO
End Interface

Partial Public Class MO_Service
    Implements IMO
End Class

<ServiceContract(Name:="NOZOLOG", [Namespace]:="http://tempuri.org/")>
Partial Public Interface INOZOLOG
End Interface

Partial Public Class NOZOLOG_Service
    Implements INOZOLOG
End Class

<ServiceContract(Name:="OTKREPLEN", [Namespace]:="http://tempuri.org/")>
Partial Public Interface IOTKREPLEN
End Interface

Partial Public Class OTKREPLEN_Service
    Implements IOTKREPLEN
End Class

<ServiceContract(Name:="PERSONA", [Namespace]:="http://tempuri.org/")>
Partial Public Interface IPERSONA
End Interface

Partial Public Class PERSONA_Service
    Implements IPERSONA
End Class

<ServiceContract(Name:="RF", [Namespace]:="http://tempuri.org/")>
Partial Public Interface IRF
End Interface

Partial Public Class RF_Service
    Implements IRF
End Class

<ServiceContract(Name:="SMO", [Namespace]:="http://tempuri.org/")>
Partial Public Interface ISMO
End Interface

Partial Public Class SMO_Service
    Implements ISMO
End Class

<ServiceContract(Name:="STATUS", [Namespace]:="http://tempuri.org/")>
Partial Public Interface ISTATUS
End Interface

Partial Public Class STATUS_Service
    Implements ISTATUS
End Class

<ServiceContract(Name:="TVR", [Namespace]:="http://tempuri.org/")>
Partial Public Interface ITVR
End Interface

Partial Public Class TVR_Service
    Implements ITVR
End Class

<ServiceContract(Name:="UTV", [Namespace]:="http://tempuri.org/")>
Partial Public Interface IUTV
End Interface

Partial Public Class UTV_Service
    Implements IUTV
End Class
