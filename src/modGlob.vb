''' <summary>
''' The kind of device the program configures; formBasePkt_Load sets it.
''' </summary>
Module modGlob
    Public TypeDevice As myGlobal.TypeDevice
End Module

Namespace myGlobal
    Public Enum TypeDevice
        Radio
        Gprs
    End Enum
End Namespace
