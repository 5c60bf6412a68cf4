' Event handlers for a partial Windows Forms form. It disposes designer components, shows two
' Italian information boxes about the event buffer and route display, shows or hides a panel from
' a checkbox, toggles masking of the PIN fields, and opens two modal dialogs from menu items. The
' handlers share no state beyond control properties, and each runs on its own event without
' needing the others first.
Partial Public Class formBase
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the components throws.
        Try
            ' Components are released only on explicit disposal (disposing True), not on the
            ' finalizer path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' The text says up to 1000 events are kept in a circular buffer, with new events
        ' overwriting the oldest. It also says events may lack date and time or have invalid
        ' coordinates.
        MsgBox("INFO" & vbCrLf & vbCrLf & _
          "Il Pocket può memorizzazre fino a 1000 eventi in un buffer di tipo circolare." & vbCrLf & _
          "I nuovi eventi prendono via via il posto di quelli più vecchi." & _
          " Per analizzare gli eventi verificare data e ora per identificare quelli di interesse ai fini di un'eventuale indagine." & _
          " Gli eventi memorizzati subito dopo un reset del dispositivo possono risultare senza data e ora." & _
          " Gli eventi memorizzati in condizione di assenza campo GSM e in assenza di copertura GPS" & _
          " possono avere coordinate non valide.", _
          MsgBoxStyle.OkOnly, "BUFFER EVENTI")
    End Sub


    Private Sub Button5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The text says routes need a sequential block of traces, that traces marked Gps = NO are
        ' normally discarded, and that Google Maps needs an internet connection.
        MsgBox("INFO" & vbCrLf & vbCrLf & _
          "Per visualizzare un percorso selezionare un blocco di tracce lette dal buffer eventi." & _
          " Affinché il tracciato mostrato sia razionale e comprensibile, il blocco deve essere omogeneo, all'interno di un percorso" & _
          " che preveda eventi sequenziali (da --> a), ad esempio tra una partenza ed un arrivo. " & vbCrLf & _
          "Normalmente le tracce con indicazione <Gps = NO> sono scartate; questa indicazione significa che le coordinate non corrispondono a valori GPS e tipicamente rappresentano la posizione della cella GSM a cui il pocket era agganciato." & _
          " Se le tracce <Gps = NO> vengono incluse, il tracciato può mostrare punti sensibilmente discostati dall'ipotetico percorso reale." & vbCrLf & _
          "LA FUNZIONE E' POSSIBILE SOLO SE ESISTE UNA CONNESSIONE AD INTERNET PER POTER ACCEDERE A <Google Map>.", _
               MsgBoxStyle.OkOnly, "PERCORSO")

    End Sub

    Private Sub chkOption1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkOption1.CheckedChanged
        ' The panel's visibility is the inverse of the checkbox: checked hides Panel20, unchecked
        ' shows it.
        If chkOption1.Checked Then
            Panel20.Visible = False
        Else
            Panel20.Visible = True
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        ' Only txtPIN's mask is tested, and txtConfermaPin is set to the same state, so both
        ' fields always end up matching.
        If txtPIN.PasswordChar = "#" Then
            txtPIN.PasswordChar = ""
            txtConfermaPin.PasswordChar = ""
        Else
            txtPIN.PasswordChar = "#"
            txtConfermaPin.PasswordChar = "#"
        End If

    End Sub

    Private Sub PictureBox18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox18.Click
        ' This only reveals the masking toggle picture and never hides it again.
        PictureBox1.Visible = True

    End Sub

    Private Sub tlsmAPN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlsmAPN.Click
        Dim frmAPN As New Dialog4
        ' ShowDialog blocks until the dialog closes. A form shown modally is not disposed on
        ' close, so Dispose is called explicitly.
        frmAPN.ShowDialog()
        frmAPN.Dispose()

    End Sub

    Private Sub tlsmEventi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlsmEventi.Click
        Dim frmEventi As New Dialog5
        ' Same modal show-then-dispose sequence as the APN dialog, for Dialog5.
        frmEventi.ShowDialog()
        frmEventi.Dispose()

    End Sub
End Class
