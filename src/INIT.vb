Imports System.IO
Imports System.ServiceModel
Imports FatElettronica.WsFat
Imports System.Security.Cryptography
Imports System.text
Imports System.Xml

''' <summary>
''' Windows form that drives a SOAP invoice web service from buttons, together with a few local
''' tests of files, XML and application settings. The shared proxy is created only by the connect
''' handler, which also sets lbConnect to "Connesso" after a successful echo call. Every service
''' handler checks that label text before it touches the proxy, so connect must be clicked first.
''' Credentials and the producer code come from the v_utente, v_password and v_produttore variables,
''' which are read at the moment of connecting. Returned invoice files are written to the working
''' directory under the file name the service reports.
''' </summary>
Public Class INIT

    ' ******************************************* CONNECT AL WEB SERVICE
    Dim proxy As WsFat.InvoiceChannelWebServiceClient

    Private Sub cmdConnect_Click(sender As Object, e As EventArgs) Handles cmdConnect.Click

        ' MTOM lets binary attachments such as invoice files travel as raw parts rather than
        ' base64 text. Transport mode requires an https endpoint, and HTTP Basic sends the user
        ' name and password from ClientCredentials.
        Dim binding As BasicHttpBinding = New BasicHttpBinding()
        binding.MessageEncoding = WSMessageEncoding.Mtom
        binding.SendTimeout = TimeSpan.FromSeconds(25)
        binding.Security.Mode = BasicHttpSecurityMode.Transport
        binding.Security.Transport.ClientCredentialType = System.ServiceModel.HttpClientCredentialType.Basic
        Dim endpoint As EndpointAddress = New EndpointAddress("https://invoice-test.demoifin.it/InvoiceChannel-soap/soap02")

        proxy = New WsFat.InvoiceChannelWebServiceClient(binding, endpoint)

        ' Credentials are read here, so any change to v_utente or v_password after connecting (for
        ' example via Button1) needs a new connect to take effect.
        proxy.ClientCredentials.UserName.UserName = v_utente.trim()
        proxy.ClientCredentials.UserName.Password = v_password.trim()

        Try
            ' echoIC serves only as a probe. Any exception, whether a network, authentication or
            ' timeout failure, leaves the label at "Non Connesso", which blocks every other
            ' service button.
            proxy.echoIC()
            lbConnect.Text = "Connesso"
        Catch ex As System.Exception
            MsgBox("Errore di Connessione", MsgBoxStyle.Critical, "Connect")
            lbConnect.Text = "Non Connesso"
        End Try

    End Sub

    ' ******************************************* GET soggettos PRODUTTORE LIST
    Private Sub cmdgetSoggettoProduttoreList_Click(sender As Object, e As EventArgs) Handles cmdgetSoggettoProduttoreList.Click
        If lbConnect.Text <> "Connesso" Then
            Dim msgout = "Attenzione! Eseguire connessione al Servizio. Impossibile Procedere"
            MsgBox(msgout)
        Else
            ' Only v_produttore is passed as a filter; of the returned producers, only the first
            ' one's VAT number is shown.
            Dim risp() As objSoggettoProduttore = proxy.getSoggettoProduttoreList(Nothing, v_produttore, Nothing, 0, 0)
            If IsNothing(risp) OrElse risp.Length = 0 Then
                MsgBox("Nessun produttore trovato", MsgBoxStyle.Information, "Produttore")
            Else
                MsgBox("P.Iva " & risp(0).piva)
            End If
        End If
    End Sub

    ' ******************************************* GET FLUSSO LIST
    Private Sub cmdgetFlussoList_Click(sender As Object, e As EventArgs) Handles cmdgetFlussoList.Click
        If lbConnect.Text <> "Connesso" Then
            Dim msgout = "Attenzione! Eseguire connessione al Servizio. Impossibile Procedere"
            MsgBox(msgout)
        Else
            ' Lists the flows for the configured producer and reports just the first alias.
            Dim risp() As objFlusso = proxy.getFlussoList(v_produttore)
            If IsNothing(risp) OrElse risp.Length = 0 Then
                MsgBox("Nessun flusso trovato", MsgBoxStyle.Information, "Flussi")
            Else
                MsgBox("Alias Flusso: " & risp(0).aliasFlusso)
            End If
        End If
    End Sub
    ' ******************************************* GET Stato By uud
    Private Sub cmdgetStatoByUid_Click(sender As Object, e As EventArgs) Handles cmdgetStatoByUid.Click
        If lbConnect.Text <> "Connesso" Then
            Dim msgout = "Attenzione! Eseguire connessione al Servizio. Impossibile Procedere"
            MsgBox(msgout)
        Else
            ' Queries a fixed uid, so this always reports the state of the same document.
            Dim risp As objStato = proxy.getStatoByUid("325E2295-92B9-4E7C-9A49-0E71EE08DF50")
            MsgBox("Stato: " & risp.descrizione)
        End If
    End Sub
    ' ******************************************* GET FATTURA By uud
    Private Sub cmdgetFatturaByUid_Click(sender As Object, e As EventArgs) Handles cmdgetFatturaByUid.Click
        If lbConnect.Text <> "Connesso" Then
            Dim msgout = "Attenzione! Eseguire connessione al Servizio. Impossibile Procedere"
            MsgBox(msgout)
        Else

            ' Path.GetFileName strips any directory part the service puts in nomefile, so the
            ' bytes can only land in the current working directory.
            Dim risp As objFile = proxy.getFatturaByUid("325E2295-92B9-4E7C-9A49-0E71EE08DF50", True)
            Dim f As String = Path.GetFileName(risp.nomefile)

            If System.IO.File.Exists("V:\" & f) = True Then
                System.IO.File.Delete("V:\" & f)
            End If
            System.IO.File.WriteAllBytes(f, risp.dati)
            MsgBox("File: " & f)
        End If
    End Sub
    ' ******************************************* GET FATTURA PDF By uud
    Private Sub cmdgetFatturaPDFByUid_Click(sender As Object, e As EventArgs) Handles cmdgetFatturaPDFByUid.Click
        If lbConnect.Text <> "Connesso" Then
            Dim msgout = "Attenzione! Eseguire connessione al Servizio. Impossibile Procedere"
            MsgBox(msgout)
        Else
            Dim risp As objFile = proxy.getFatturaPDFByUid("325E2295-92B9-4E7C-9A49-0E71EE08DF50")
            Dim f As String = Path.GetFileName(risp.nomefile)
            If System.IO.File.Exists("V:\" & f) = True Then
                System.IO.File.Delete("V:\" & f)
            End If
            ' Writes the PDF locally and then opens it with the shell's default handler for its
            ' extension.
            System.IO.File.WriteAllBytes(f, risp.dati)
            System.Diagnostics.Process.Start(f)
            MsgBox("File: " & f)
        End If
    End Sub
    ' ******************************************* GET Lista Fatture
    Private Sub cmdgetListaFatture_Click(sender As Object, e As EventArgs) Handles cmdgetListaFatture.Click

        Dim risp As WsFat.objFattura()
        Dim msgout As String = ""
        Dim ii As Integer
        ' In VB, cp(1) declares two slots, indices 0 and 1, filled below with the min/max date
        ' filter.
        Dim cp(1) As getListaFattureEntry
        Dim v_ft_xml As WsFat.objFile
        Dim cpe As getListaFattureEntry

        If lbConnect.Text <> "Connesso" Then
            msgout = "Attenzione! Eseguire connessione al Servizio. Impossibile Procedere"
            MsgBox(msgout)
        Else
            cpe = New getListaFattureEntry()
            cpe.key = "DataFattura_min"
            ' Dates are sent as day/month/year strings, and the whole filter is a list of
            ' key/value pairs.
            cpe.value = "01/01/2018"
            cp(0) = cpe
            cpe = New getListaFattureEntry()
            cpe.key = "DataFattura_max"
            cpe.value = "31/12/2018"
            cp(1) = cpe

            msgout = ""
            risp = proxy.getListaFatture(v_produttore, "CA", 0, 100, cp)
            If IsNothing(risp) Then
                MsgBox("Nessuna Fattura trovata", MsgBoxStyle.Information, "Lista Fatture")
            Else
                For ii = 0 To risp.Length - 1
                    ' Each listed invoice costs one more service call to learn its file name, so
                    ' 100 results mean 101 round trips.
                    v_ft_xml = proxy.getFatturaByUid((risp(ii).Uid), True)
                    msgout = msgout & "Fattura Num: " & risp(ii).numero & " Del: " & risp(ii).data & " file: " & v_ft_xml.nomefile & " " & vbCrLf
                Next
                MsgBox(msgout)
            End If

        End If
    End Sub
    ' ******************************************* PUSH SYNCHRONOUS REMOTE ITEM
    Private Sub cmdpushSynchronousRemoteItem_Click(sender As Object, e As EventArgs) Handles cmdpushSynchronousRemoteItem.Click
        Dim risp As WsFat.objItem
        Dim cp As New WsFat.objFile

        If lbConnect.Text <> "Connesso" Then
            Dim msgout = "Attenzione! Eseguire connessione al Servizio. Impossibile Procedere"
            MsgBox(msgout)
        Else
            cp = New WsFat.objFile()
            Dim DIR_INV As String = "C:\Users\cyrolor\Documents\Visual Studio 2010\Projects\FatElettronica\bin\Debug\"
            Dim FileName As String = "IT01836010890_0000001.xml"
            cp.nomefile = FileName
            ' The file content and the hash below come from two separate reads of the same file.
            cp.dati = System.IO.File.ReadAllBytes(DIR_INV & FileName)

            Dim sha256Obj As SHA256Managed = New SHA256Managed()
            Dim bytesToHash() As Byte = System.IO.File.ReadAllBytes(DIR_INV & FileName)

            Dim TheHash() As Byte = sha256Obj.ComputeHash(bytesToHash)
            ' The hash is sent as a lowercase hex string of the SHA-256 digest, 64 characters for
            ' its 32 bytes.
            cp.hash = ByteArrayToString(TheHash)
            risp = proxy.pushSynchronousRemoteItem("GALNONIA-01597840899", "CA-B2B12-GALNONIA-01597840899", cp)
        End If
    End Sub
    ''' <summary>
    ''' Each byte becomes two uppercase hex digits, and the whole string is then lowercased. For
    ''' example, bytes {&amp;H0A, &amp;HFF} give "0AFF" and then "0aff". An empty array yields an
    ''' empty string.
    ''' </summary>
    Private Function ByteArrayToString(ByVal arrInput() As Byte) As String
        Dim sb As New System.Text.StringBuilder(arrInput.Length * 2)
        For i As Integer = 0 To arrInput.Length - 1
            sb.Append(arrInput(i).ToString("X2"))
        Next
        Return sb.ToString().ToLower
    End Function

    ' *********************************************** CONF
    Private Sub Bt_configurazione_Click(sender As Object, e As EventArgs) Handles Bt_configurazione.Click
        FrmConfigurazione.Show()
    End Sub


    ''' <summary>
    ''' Runs once when the form loads, before any button can be clicked.
    ''' </summary>
    Private Sub INIT_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' ********************** per lettura configurazione
        LibFat.leggi_configurazione()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Overwrites the shared producer and credential variables. Connect must be clicked
        ' afterwards for the proxy to use them.
        v_produttore = "WELBETOSRL"
        v_utente = "wsWELBETOSRL"
        v_password = "<PASSWORD>"
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The final False replaces each file's contents with an empty string instead of appending.
        My.Computer.FileSystem.WriteAllText("C:\Users\cyrolor\Desktop\Cyrolor\Zalvazo\PROVA\PROVA1\a.txt", "", False)
        My.Computer.FileSystem.WriteAllText("C:\Users\cyrolor\Desktop\Cyrolor\Zalvazo\PROVA\PROVA2\a.txt", "", False)
    End Sub

    Private Sub FileSystemWatcher1_Created(sender As Object, e As FileSystemEventArgs) Handles FileSystemWatcher1.Created
        For i = 1 To 10
            ' Copies the new file ten times into the same folder, naming the copies with "visto1"
            ' through "visto10". The True argument overwrites copies left by an earlier run.
            My.Computer.FileSystem.CopyFile(FileSystemWatcher1.Path & "\" & e.Name, FileSystemWatcher1.Path & "\" & e.Name & "visto" & i, True)
        Next

    End Sub

    Private Sub FileSystemWatcher2_Changed(sender As Object, e As FileSystemEventArgs) Handles FileSystemWatcher2.Changed
        For i = 1 To 10
            ' Same tenfold copy as the Created handler, but triggered whenever a file in the
            ' second watched folder changes.
            My.Computer.FileSystem.CopyFile(FileSystemWatcher2.Path & "\" & e.Name, FileSystemWatcher2.Path & "\" & e.Name & "visto" & i, True)
        Next
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim doc As XmlDocument = New XmlDocument()
        ' With no resolver, the document loads without fetching any external DTD or entity.
        doc.XmlResolver = Nothing
        doc.LoadXml(My.Computer.FileSystem.ReadAllText("C:\Users\cyrolor\Documents\Visual Studio 2010\Projects\FatElettronica\bin\Debug\IT01836010890_0000001.xml"))

        ' The path is relative to the root element and uses no namespace prefixes, so it matches
        ' only un-prefixed child elements.
        Dim topM As xmlNode = doc.DocumentElement.SelectSingleNode("FatturaElettronicaHeader/DatiTrasmissione/FormatoTrasmissione")
        MsgBox(topM.InnerText)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim builder As New System.Text.StringBuilder
        Dim writer As XmlWriter = XmlWriter.Create(builder)
        ' True marks the declaration standalone. Because the writer targets a StringBuilder, the
        ' declaration reports a UTF-16 encoding.
        writer.WriteStartDocument(true)
        writer.WriteStartElement("config")
        ' Element names get a leading underscore because XML names cannot start with a digit.
        writer.WriteStartElement("_012345")
        writer.WriteString("abcde")
        writer.WriteEndElement()
        writer.WriteStartElement("_0123456")
        writer.WriteString("abcde-2")
        writer.WriteEndElement()
        writer.WriteEndElement()
        writer.WriteEndDocument()
        ' Closing flushes the writer. Without it, the builder could still be missing the closing
        ' tags when it is read below.
        writer.close()

        ' The XML is persisted as a single settings string and survives restarts after Save.
        My.Settings.config = builder.ToString
        My.Settings.Save()

        Dim doc As XmlDocument = New XmlDocument()
        doc.XmlResolver = Nothing
        doc.LoadXml(My.Settings.config)
        Dim child As XmlNode
        ' Every child of the root "config" is treated as a pair: the element name is shown as
        ' "piva" and its text as "psw".
        For Each child In doc.Item("config").ChildNodes
            MsgBox("piva " & child.Name & " - psw " & child.InnerText)
        Next child
    End Sub
    ''' <summary>
    ''' Reads back the XML stored in the config setting and shows each child name and text in the
    ''' same way as Button2. It expects a root element named "config".
    ''' </summary>
    Sub leggi()
        Dim doc As XmlDocument = New XmlDocument()
        doc.XmlResolver = Nothing
        doc.LoadXml(My.Settings.config)
        Dim child As XmlNode
        For Each child In doc.Item("config").ChildNodes
            MsgBox("piva " & child.Name & " - psw " & child.InnerText)
        Next child
    End Sub
End Class
