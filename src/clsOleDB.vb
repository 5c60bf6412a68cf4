Public Class clsOleDB
    Public Function CreateConnOledb(ByVal dbName As String) As String
        Return dbName
    End Function
    Public Function ConnectMyDB(ByVal conn As String, ByVal table As String, ByVal grid As DataGridView) As Boolean
        Return False
    End Function
    Public Function CheckReadRecord(ByVal conn As String, ByVal key As String, ByVal table As String, ByRef id As UInteger, ByVal column As String) As Boolean
        Return False
    End Function
    Public Function UpdateRecordPar(ByVal conn As String, ByVal id As UInteger, ByVal table As String, ByVal ident As String, ByVal serial As UInteger, ByVal imei As String, ByVal code As UInteger, ByVal params As String, ByVal note As String) As Boolean
        Return False
    End Function
    Public Function InsertNewRecord(ByVal conn As String, ByVal table As String, ByVal ident As String, ByVal serial As UInteger, ByVal imei As String, ByVal code As UInteger, ByVal params As String, ByVal note As String) As Boolean
        Return False
    End Function
    Public Function DeleteRecord(ByVal conn As String, ByVal id As UInteger, ByVal table As String) As Boolean
        Return False
    End Function
    Public Function UpdateColumn(ByVal conn As String, ByVal id As UInteger, ByVal table As String, ByVal column As String, ByVal value As String) As Boolean
        Return False
    End Function
    Public Function GetSingleRecordArea(ByVal conn As String, ByVal id As UInteger, ByVal table As String, ByRef nomeArea As String, ByRef codiceArea As UInteger, ByRef password As String, ByRef banda As String, ByRef indice As Integer, ByRef frequenza As String, ByRef passo As String, ByRef velocita As UInteger, ByRef impiegoGenerico As Boolean, ByRef impiegoSos As Boolean, ByRef attivazioniProtette As Boolean, ByRef note As String) As Boolean
        Return False
    End Function
    Public Function GetSingleRecordPar(ByVal conn As String, ByVal ident As String, ByVal table As String, ByRef params As String) As Boolean
        Return False
    End Function
    Public Function CheckMultiRecord(ByVal conn As String, ByVal id As UInteger, ByVal table As String) As UInteger
        Return 0
    End Function
End Class
