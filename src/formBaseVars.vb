' Holds a shared list of output labels and three form fields declared WithEvents, so this part of
' formBase can receive those forms' events.
Option Strict Off
Option Explicit On

Imports AeManProt
Imports AeTypes
Imports AePkt
Imports System.Drawing.Drawing2D

Partial Public Class formBase
    Inherits Form

#Region "Outputs"
    ''' <summary>
    ''' Array position matches output number: index 0 is the "none" entry and indexes 1 to 8 are
    ''' outputs 1 to 8.
    ''' </summary>
    Public Shared ListaOutput As String() = {"Nessuna", "Uscita n° 1", "Uscita n° 2", "Uscita n° 3", "Uscita n° 4", "Uscita n° 5", "Uscita n° 6", "Uscita n° 7", "Uscita n° 8"}

#End Region

#Region "Comunication events"

    ''' <summary>
    ''' No events arrive until a form instance is assigned to one of these fields.
    ''' </summary>
    Private WithEvents evMyComSetting As formPortSetting
    Private WithEvents evDB As formHandleDB
    Private WithEvents evMap As formMap

#End Region

End Class
