''' <summary>
''' Holds one event record as public fields: a type code, battery, cell, time and position values
''' with hemisphere letters, and the block indexes StartIndx, EndIndx and NumBlock. The mk constants
''' are bit masks, and several share a value (mkLogin and mkAreaOut are both &amp;H1), so a mask
''' only has meaning against the field it is tested with. mkCampo covers the low three bits and
''' mkSpare the low thirteen, and lngTot of 32512 equals 1016 blocks of lngblk 32.
''' </summary>
Public Class clsEVENT
    Public TypeEvent As Int16
    Public Const mkLogin As Int32 = &H1
    Public Const mkLogout As Int32 = &H2
    Public Const mkSos As Int32 = &H4
    Public Const mkPreAll As Int32 = &H8
    Public Const mkRiarmo As Int32 = &H10
    Public Const mkEndPreal As Int32 = &H20
    Public Const mkPosition As Int32 = &H40
    Public Const mkCheck As Int32 = &H80
    Public Const mkAreaOut As Int32 = &H1
    Public Const mkAreaIn As Int32 = &H2
    Public Const mkLowBatt As Int32 = &H8
    Public Const mkParkOff As Int32 = &H10
    Public Const mkAlarmPark As Int32 = &H20
    Public Const mkParkOn As Int32 = &H40
    Public Const mkBattDead As Int32 = 0
    Public Const mkUomo As Int32 = &H4
    Public Const mkTimeOut As Int32 = &H80
    Public Const mkCampo As Int32 = &H7
    Public Const mkModemReg As Int32 = &H8
    Public Const mkStartUp As Int32 = &H10
    Public Const mkFix As Int32 = &H20
    Public Const mkTxOK As Int32 = &H40
    Public Const mkDaTx As Int32 = &H80
    Public Battery As Int16
    Public Const mkSpare As Int32 = &H1FFF
    Public cellID As Int16
    Public cellLAC As Int16
    Public cellmnc As Int16
    Public cellmcc As Int16
    Public timeUTC As String
    Public strNS As Char
    Public Latitude As String
    Public strEW As Char
    Public Longitude As String
    Public Accuracy As String
    Public Const lngblk As Int32 = 32
    Public Const lngTot As Int32 = 32512
    Public StartIndx As Int16
    Public EndIndx As Int16
    Public NumBlock As Int16

End Class
