' Stateless helpers: conversion between strings and bytes in the system default encoding, key
' filters that return True when a character should be rejected, a fixed colour cycle, and a split
' of a number into four bytes, least significant first. None of the methods keep data between
' calls.
Imports System.Text

Public Class clsGeneral

    Public Overrides Function GetHashCode() As Integer
        Return New StringBuilder().ToString().GetHashCode()
    End Function

    ' Default Encoding sandbox
    Public Sub DefaultStringToByte(ByRef mystr As String, ByRef mybuf() As Byte)
        mybuf = Encoding.Default.GetBytes(mystr)
    End Sub

    Public Function DefaultBytesToString(ByRef bytes() As Byte) As String

        Try
            Return Encoding.Default.GetString(bytes)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ' porta COM aperta o closed
    Public Function CheckCommOpen(ByVal remoteconn As Boolean, ByVal comopen As Boolean) As Boolean

        ' True when either the remote connection or the COM port is open; False only when both are
        ' closed.
        If (Not remoteconn AndAlso Not comopen) Then
            Return False
        End If

        Return True

    End Function

    Public Function chkNumber(ByVal ch As Char) As Boolean
        ' Returns True to reject a character: anything outside 0-9 except code 8, backspace.
        If (Asc(ch) < Asc("0") Or Asc(ch) > Asc("9")) And Asc(ch) <> 8 Then Return True
        Return False
    End Function

    Public Function chkHex(ByVal ch As Char) As Boolean


        If (Asc(ch) < Asc("0") Or Asc(ch) > Asc("9") And Asc(ch) < Asc("A") Or Asc(ch) > Asc("F") And Asc(ch) < Asc("a") Or Asc(ch) > Asc("f")) And Asc(ch) <> 8 Then Return True
        Return False

    End Function

    Public Function chkSingle(ByVal ch As Char, ByVal separator As Integer) As Boolean

        ' Same filter as chkNumber, but it also accepts the character whose code equals separator,
        ' such as 46 for '.' or 44 for ','.
        If (Asc(ch) < Asc("0") Or Asc(ch) > Asc("9")) And Asc(ch) <> 8 And Asc(ch) <> separator Then Return True
        Return False

    End Function

    Public Function CleanErrorList(ByRef mylist As List(Of Object), ByVal defcol As Color) As Boolean
        ' Every item must be a TextBox or the For Each cast throws; the list is emptied
        ' afterwards, and the Function returns False since it has no Return.
        For Each mytxt As TextBox In mylist
            mytxt.ForeColor = defcol
        Next
        mylist.Clear()

    End Function

    Public Function SetColor(ByVal src As Color) As Color

        ' Lavender and LawnGreen swap, and Silver goes to Red, Red to Orange and Orange back to
        ' Silver; any other colour returns the default Color.Empty.
        Select Case src
            Case Color.Lavender
                Return (Color.LawnGreen)
            Case Color.LawnGreen
                Return (Color.Lavender)
            Case Color.Silver
                Return (Color.Red)
            Case Color.Red
                Return (Color.Orange)
            Case Color.Orange
                Return (Color.Silver)
            Case Else

        End Select


    End Function

    Public Function CreaArray(ByVal v As Long, ByRef arr() As Byte) As Boolean
        ' e`importante che il chiamante definisca un array di minimo 4 elementi
        Try
            ' For v = 16909060: v \ 16777216 = 1 goes to arr(3), 131844 \ 65536 = 2 to arr(2), 772
            ' \ 256 = 3 to arr(1), and 4 to arr(0). A value of 2^32 or more, a negative value or
            ' an array shorter than 4 throws, and the method returns False.
            Dim dummy As Long, dummy1 As Long
            dummy = v \ 16777216
            arr(3) = dummy
            dummy = v Mod 16777216
            dummy1 = dummy \ 65536
            arr(2) = dummy1
            dummy = dummy Mod 65536
            dummy1 = dummy \ 256
            arr(1) = dummy1
            dummy = dummy Mod 256
            arr(0) = dummy

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    Private Sub chkFrameW()
        If My.Computer.Registry.GetValue( _
        "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\.NETFramework", _
        "TestValue", Nothing) Then

            MsgBox("Negative statement here")
        Else
            MsgBox("Positive statement here")
        End If
    End Sub
End Class
