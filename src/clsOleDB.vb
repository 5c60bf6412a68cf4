Imports Mono.Data.Sqlite

''' <summary>
''' The archive of parameter records (TabPar) and areas (TabArea), in the file PKTGprs.mdb beside
''' the program. OleDb is not implemented on Mono and the Access engine is a Windows component, so
''' the class keeps its names and its connection-string making and hands on to SQLite through
''' Mono.Data.Sqlite; the tables are created when missing. The parameter image (a string of
''' single-byte characters, NULs among them) is kept as the Base64 text of the bytes it stands for,
''' since SQLite text ends at the first NUL.
''' </summary>
Public Class clsOleDB

    ''' <summary>
    ''' Apri runs this on every open, and IF NOT EXISTS makes that harmless once the tables exist.
    ''' Column order matters: GetSingleRecordArea reads TabArea by position, and ColonnaNome counts
    ''' on the name being the column after ID.
    ''' </summary>
    Private Const SCHEMA As String =
        "CREATE TABLE IF NOT EXISTS TabPar (ID INTEGER PRIMARY KEY AUTOINCREMENT, Ident TEXT, NumeroSerie INTEGER, " &
        "IMEI TEXT, Codice INTEGER, Parametri TEXT, NoteDiInstallazione TEXT);" &
        "CREATE TABLE IF NOT EXISTS TabArea (ID INTEGER PRIMARY KEY AUTOINCREMENT, NomeArea TEXT, CodiceArea INTEGER, " &
        "Password TEXT, Banda TEXT, Indice INTEGER, FrequenzaTx TEXT, PassoCanale TEXT, VelocitaTx INTEGER, " &
        "ImpiegoGenerico BOOLEAN, ImpiegoSOS BOOLEAN, AttivazioniProtette BOOLEAN, NoteArea TEXT);"

    ''' <summary>
    ''' The name is resolved under the program's base directory, giving "Data Source=" plus that
    ''' full path plus ";Version=3;". An absolute dbName is kept as it is, because Path.Combine
    ''' returns a rooted second argument unchanged.
    ''' </summary>
    Public Function CreateConnOledb(ByVal dbName As String) As String
        Return "Data Source=" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, dbName) & ";Version=3;"
    End Function

    ''' <summary>
    ''' Every public method opens a fresh connection this way and disposes of it with Using; whoever
    ''' calls this owns the returned connection.
    ''' </summary>
    Private Function Apri(ByVal conn As String) As SqliteConnection
        Dim db As New SqliteConnection(conn)
        db.Open()
        Esegui(db, SCHEMA)
        Return db
    End Function

    ''' <summary>
    ''' Returns the affected row count. Callers treat a count above 0 as success, so an UPDATE or
    ''' DELETE on a missing ID gives False.
    ''' </summary>
    Private Function Esegui(ByVal db As SqliteConnection, ByVal sql As String, ByVal ParamArray valori() As Object) As Integer
        Using cmd As SqliteCommand = Comando(db, sql, valori)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Private Function Comando(ByVal db As SqliteConnection, ByVal sql As String, ByVal valori() As Object) As SqliteCommand
        Dim cmd As SqliteCommand = db.CreateCommand()
        cmd.CommandText = sql
        ' Values bind in order as @p0, @p1 and so on, so the SQL text must use the same names for
        ' the same positions.
        For i As Integer = 0 To valori.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, valori(i))
        Next
        Return cmd
    End Function

    ''' <summary>The first column after the ID: Ident in TabPar, NomeArea in TabArea.</summary>
    Private Function ColonnaNome(ByVal table As String) As String
        ' Any table other than "TabArea" is taken to be TabPar.
        Return If(table = "TabArea", "NomeArea", "Ident")
    End Function

    Public Function ConnectMyDB(ByVal conn As String, ByVal table As String, ByVal grid As DataGridView) As Boolean
        Try
            Using db As SqliteConnection = Apri(conn)
                Dim dati As New DataTable
                ' ORDER BY ID lists records in insertion order, since AUTOINCREMENT IDs only grow.
                Using adattatore As New SqliteDataAdapter("SELECT * FROM [" & table & "] ORDER BY ID", db)
                    adattatore.Fill(dati)
                End Using
                ' The DataTable is disconnected, so the grid keeps its rows after the connection
                ' closes. On any failure the grid keeps its previous source and False comes back.
                grid.DataSource = dati
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>Looks for the record whose column holds key; id gets its ID.</summary>
    Public Function CheckReadRecord(ByVal conn As String, ByVal key As String, ByVal table As String, ByRef id As UInteger, ByVal column As String) As Boolean
        Try
            ' There is no ORDER BY, so when several records hold key, the ID returned is whichever
            ' one SQLite yields first.
            Using db As SqliteConnection = Apri(conn), cmd As SqliteCommand = Comando(db, "SELECT ID FROM [" & table & "] WHERE [" & column & "] = @p0", {key})
                Dim trovato As Object = cmd.ExecuteScalar()
                ' No match returns False and leaves id unchanged.
                If trovato Is Nothing Then Return False
                ' SQLite returns the integer ID as a Long; CUInt narrows it.
                id = CUInt(trovato)
                Return True
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function UpdateRecordPar(ByVal conn As String, ByVal id As UInteger, ByVal table As String, ByVal ident As String, ByVal serial As UInteger, ByVal imei As String, ByVal code As UInteger, ByVal params As String, ByVal note As String) As Boolean
        Try
            Using db As SqliteConnection = Apri(conn)
                ' params is stored as the Base64 of its Encoding.Default bytes, and
                ' GetSingleRecordPar reverses exactly this step, so both sides must use the same
                ' encoding.
                Return Esegui(db, "UPDATE [" & table & "] SET Ident = @p0, NumeroSerie = @p1, IMEI = @p2, Codice = @p3, Parametri = @p4, " &
                              "NoteDiInstallazione = @p5 WHERE ID = @p6", ident, serial, imei, code, Convert.ToBase64String(Text.Encoding.Default.GetBytes(params)), note, id) > 0
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function InsertNewRecord(ByVal conn As String, ByVal table As String, ByVal ident As String, ByVal serial As UInteger, ByVal imei As String, ByVal code As UInteger, ByVal params As String, ByVal note As String) As Boolean
        Try
            Using db As SqliteConnection = Apri(conn)
                ' Nothing checks for an existing Ident, so the same device can be stored twice,
                ' which CheckMultiRecord then counts. The new ID comes from AUTOINCREMENT.
                Return Esegui(db, "INSERT INTO [" & table & "] (Ident, NumeroSerie, IMEI, Codice, Parametri, NoteDiInstallazione) " &
                              "VALUES (@p0, @p1, @p2, @p3, @p4, @p5)", ident, serial, imei, code, Convert.ToBase64String(Text.Encoding.Default.GetBytes(params)), note) > 0
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function DeleteRecord(ByVal conn As String, ByVal id As UInteger, ByVal table As String) As Boolean
        Try
            Using db As SqliteConnection = Apri(conn)
                ' False both on error and when no record has this ID.
                Return Esegui(db, "DELETE FROM [" & table & "] WHERE ID = @p0", id) > 0
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function UpdateColumn(ByVal conn As String, ByVal id As UInteger, ByVal table As String, ByVal column As String, ByVal value As String) As Boolean
        Try
            Using db As SqliteConnection = Apri(conn)
                ' column must be one of the table's own column names.
                Return Esegui(db, "UPDATE [" & table & "] SET [" & column & "] = @p0 WHERE ID = @p1", value, id) > 0
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function GetSingleRecordArea(ByVal conn As String, ByVal id As UInteger, ByVal table As String, ByRef nomeArea As String, ByRef codiceArea As UInteger, ByRef password As String, ByRef banda As String, ByRef indice As Integer, ByRef frequenza As String, ByRef passo As String, ByRef velocita As UInteger, ByRef impiegoGenerico As Boolean, ByRef impiegoSos As Boolean, ByRef attivazioniProtette As Boolean, ByRef note As String) As Boolean
        Try
            ' Fields are read by position, following the column order in SCHEMA: 1 is NomeArea and
            ' 12 is NoteArea.
            Using db As SqliteConnection = Apri(conn), cmd As SqliteCommand = Comando(db, "SELECT * FROM [" & table & "] WHERE ID = @p0", {id}), r As SqliteDataReader = cmd.ExecuteReader()
                If Not r.Read() Then Return False
                ' A NULL in CodiceArea, Indice, VelocitaTx or a flag column makes its conversion
                ' throw. False then comes back, while the ByRef values set before that point keep
                ' their new contents.
                nomeArea = r(1).ToString() : codiceArea = CUInt(r(2)) : password = r(3).ToString() : banda = r(4).ToString()
                indice = CInt(r(5)) : frequenza = r(6).ToString() : passo = r(7).ToString() : velocita = CUInt(r(8))
                impiegoGenerico = CBool(r(9)) : impiegoSos = CBool(r(10)) : attivazioniProtette = CBool(r(11)) : note = r(12).ToString()
                Return True
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function GetSingleRecordPar(ByVal conn As String, ByVal ident As String, ByVal table As String, ByRef params As String) As Boolean
        Try
            Using db As SqliteConnection = Apri(conn), cmd As SqliteCommand = Comando(db, "SELECT Parametri FROM [" & table & "] WHERE Ident = @p0", {ident})
                Dim immagine As Object = cmd.ExecuteScalar()
                ' A missing Ident and a NULL image both give False. When several records share the
                ' Ident, the first one SQLite yields is used.
                If immagine Is Nothing OrElse IsDBNull(immagine) Then Return False
                ' Text that is not valid Base64 throws, which ends in False.
                params = Text.Encoding.Default.GetString(Convert.FromBase64String(CStr(immagine)))
                Return True
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>How many records share the name (Ident, NomeArea) of the record with this ID.</summary>
    Public Function CheckMultiRecord(ByVal conn As String, ByVal id As UInteger, ByVal table As String) As UInteger
        Try
            Dim nome As String = ColonnaNome(table)
            ' The inner query finds the name of the record with this ID, and the outer query
            ' counts every record with that name, itself included: three TabPar rows sharing an
            ' Ident give 3. An unknown ID or a NULL name is compared with NULL, which matches
            ' nothing, so the result is 0.
            Using db As SqliteConnection = Apri(conn), cmd As SqliteCommand = Comando(db, "SELECT COUNT(*) FROM [" & table & "] WHERE [" & nome & "] = " &
                                                                                        "(SELECT [" & nome & "] FROM [" & table & "] WHERE ID = @p0)", {id})
                Return CUInt(cmd.ExecuteScalar())
            End Using
        Catch ex As Exception
            ' 0 also stands for failure, so callers cannot tell an error apart from an unknown ID.
            Return 0
        End Try
    End Function

End Class
