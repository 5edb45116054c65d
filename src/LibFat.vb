' Holds untyped module-wide settings and a shared web service client; leggi_configurazione fills
' v_produttore, v_utente and v_password from the first three lines of configurazione.txt in the
' startup folder.
Imports System.IO
Imports TuesPechkin

Module LibFat
    Public v_azienda
    Public ws_azienda
    Public v_produttore
    Public v_utente
    Public v_password
    Public v_pathxml
    Public v_pathcomune
    Public AliasFlusso
    Public AliasFlussoPA

    Public proxy As WsFat.InvoiceChannelWebServiceClient
    Public Sub leggi_configurazione()
        Dim objReader As StreamReader
        Try
            objReader = New StreamReader(Application.StartupPath & "\configurazione.txt")
        Catch e As Exception
            ' If the file cannot be opened, all settings keep their previous values and no error
            ' is raised.
            Exit Sub
        End Try
        Dim riga As Integer = 0
        Do While objReader.Peek() >= 0
            riga = riga + 1
            Select Case riga
                Case 1
                    v_produttore = objReader.ReadLine()
                Case 2
                    v_utente = objReader.ReadLine()
                Case 3
                    v_password = objReader.ReadLine()
                Case 4
                    ' Stops before reading a fourth line; a two-line file sets only v_produttore
                    ' and v_utente.
                    Exit Do
            End Select
        Loop

        objReader.Close()
    End Sub
End Module
