Imports System.Data.OleDb
Imports System.Drawing.Printing


Partial Public Class formBase

    Inherits System.Windows.Forms.Form

#Region " Windows Form"

#End Region

End Class
