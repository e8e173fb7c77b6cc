' Keeps one Shared client object from each of several REGISTR.localhost namespaces and one record
' object from several of them, so every Kontrol form and any other code use the same instances.
Partial Public Class Kontrol
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Shared field initialisers run once, before the class is first used, so each New runs once
    ''' per application domain; assigning a new object to a field changes it for every caller.
    ''' </summary>
    Public Shared WebServiceAPTEKA As REGISTR.localhost20.APTEKA = New REGISTR.localhost20.APTEKA
    Public Shared WebServiceTVR As REGISTR.localhost12.TVR = New REGISTR.localhost12.TVR
    Public Shared WebServiceLS As REGISTR.localhost19.LS = New REGISTR.localhost19.LS
    Public Shared WebServiceKONTROL As REGISTR.localhost18.Kontrol = New REGISTR.localhost18.Kontrol
    Public Shared WebServicePERSONA As REGISTR.localhost7.PERSONA = New REGISTR.localhost7.PERSONA
    Public Shared WebServiceMKB As REGISTR.localhost4.MKB = New REGISTR.localhost4.MKB
    Public Shared WebServiceUTV As REGISTR.localhost15.UTV = New REGISTR.localhost15.UTV
    ''' <summary>
    ''' These record objects are Shared, so values written through one form are visible to all other
    ''' forms and code.
    ''' </summary>
    Public Shared KONTROL_ORG As REGISTR.localhost18.KONTROL_ORG1 = New REGISTR.localhost18.KONTROL_ORG1
    Public Shared UTV As REGISTR.localhost15.UTV1 = New REGISTR.localhost15.UTV1
    Public Shared APTEKA As REGISTR.localhost20.APTEKA1 = New REGISTR.localhost20.APTEKA1
    Public Shared reestr As REGISTR.localhost18.REESTRAPT1 = New REGISTR.localhost18.REESTRAPT1
    Public Shared Persona As REGISTR.localhost7.REGPERSONA1 = New REGISTR.localhost7.REGPERSONA1
    Public Shared MKB_kodmkb As REGISTR.localhost4.MKB_VIAKODMKB1 = New REGISTR.localhost4.MKB_VIAKODMKB1
    Public Shared TVR_VIA_LPU As REGISTR.localhost12.TVR_VIAMCOD1 = New REGISTR.localhost12.TVR_VIAMCOD1

End Class
