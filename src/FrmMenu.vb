' Main menu of an electronic invoice client: it restores per-user settings, builds one Connect
' submenu entry per account found in the XML held in the config setting, and opens a SOAP
' connection for the chosen account. Load restores settings from the newest earlier settings
' folder when the current ones are blank, then calls leggi, which first upgrades an older XML
' layout through verifica_compatibilita and conversione. Clicking an account runs click_piva and
' then connetti_piva, which set the shared proxy, producer and flow aliases that sending relies
' on. Sending pushes each top-level XML file of the chosen folder on a background worker, moves
' accepted ones to an INVIATI subfolder and opens a text log of outcomes.
Imports System.ServiceModel
Imports System.Xml
Imports System.Text
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography

Public Class FrmMenu

    ''' <summary>
    ''' Filled by leggi with the password text of each account node, in menu order; cleared and
    ''' rebuilt on every leggi call.
    ''' </summary>
    Public pwd_piva As New List(Of String)

    Private Sub ConfiguazioneToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConfiguazioneToolStripMenuItem.Click
        FrmConfigurazione.ShowDialog()
        ' Rebuilds the account menu after the dialog closes, so changes saved there show up.
        leggi()

    End Sub

    Private Sub ConfiguazioneToolStripMenuItem_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConfiguazioneToolStripMenuItem.MouseHover

    End Sub

    ''' <summary>
    ''' se il config è vuota provo a recuperarlo dall'ultima sessione di utilizzo
    ''' </summary>
    ''' <returns></returns>
    Private Function ultima_config_settings() As String
        ' Two levels above the per-user data path is the folder scanned for subfolders whose name
        ' begins with the executable name followed by _Url_.
        Dim path_user As String = Application.LocalUserAppDataPath
        Dim prev As String = Path.GetDirectoryName(Path.GetDirectoryName(path_user))
        Dim lastDate As DateTime = Date.MinValue
        Dim lastFolder As String = ""

        For Each fld As String In Directory.GetDirectories(prev)
            If Not fld.StartsWith(prev & "\FatElettronica.exe_Url_") Then
                Continue For
            End If
            ' Keeps the match with the latest creation time; since lastDate starts at MinValue,
            ' the first match with any real creation time wins its comparison.
            If Date.Compare(lastDate, Directory.GetCreationTime(fld)) < 0 Then
                lastFolder = fld
                lastDate = Directory.GetCreationTime(fld)
            End If
        Next fld

        If Not String.IsNullOrEmpty(lastFolder) Then
            ' Returns the first file of the first subfolder of the newest match; the caller treats
            ' it as a settings file. An empty subfolder or file list throws here.
            Return Directory.GetFiles(Directory.GetDirectories(lastFolder)(0))(0)
        Else
            ' The caller's empty Catch absorbs this, so with no match the settings stay as they
            ' are.
            Throw New Exception
        End If

    End Function

    Private Sub FrmMenu_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        Try
            ' When config is blank, f is the newest existing settings file; saving the blank value
            ' makes this run write its own file, which the second lookup then finds as newest.
            ' Equal paths mean there is nothing older to restore; otherwise the current file is
            ' replaced by the older one and Reload picks up its values.
            If String.IsNullOrWhiteSpace(My.Settings.config) Then
                Dim f As String = ultima_config_settings()

                My.Settings.config = ""
                My.Settings.Save()

                Dim n As String = ultima_config_settings()
                If n = f Then Exit Try
                File.Delete(n)

                File.Copy(f, n)

                My.Settings.Reload()

            End If
        Catch
        End Try


        Dim testbatch As String() = Environment.GetCommandLineArgs
        For i As Integer = 1 To testbatch.GetUpperBound(0)
            MsgBox(testbatch(i))
        Next


        ' Other handlers compare this exact label text to detect the disconnected state, so the
        ' string must stay identical everywhere.
        ToolStripStatusLabel2.Text = " Non Connesso"
        ToolStripStatusLabel3.Image = My.Resources.Pallino_rosso
        leggi() 'leggo configurazione e costruisco i pulsanti
    End Sub

    Public Sub click_piva(sender As Object, e As EventArgs)

        ' The Tag set by leggi carries the user, password and folder for this account.
        If sender.GetType() Is GetType(ToolStripMenuItem) Then
            Dim item As ToolStripMenuItem = CType(sender, ToolStripMenuItem)

            ToolStripStatusLabel2.Text = " Connessione ... "
            ToolStripStatusLabel3.Image = My.Resources.Pallino_grigio

            Dim n As utente_psw = CType(item.Tag, utente_psw)

            ' Sets the folder that sending scans; an empty path falls back to the shared folder
            ' read from configurazione.txt.
            If n.path = "" Then
                v_pathxml = v_pathcomune
            Else
                v_pathxml = n.path
            End If

            connetti_piva(n.user, n.psw)
        End If

    End Sub

    ''' <summary>
    ''' Rewrites the old layout, where each child of config held only the password as text, into the
    ''' layout with RagSoc and Psw children. Company names are generated and numbered from 1 in
    ''' document order, e.g. the second account gets Ragione sociale 2. The result replaces the
    ''' setting and is also passed to FrmConfigurazione.salva_config.
    ''' </summary>
    Sub conversione()
        Dim document As New XmlDocument
        document.LoadXml(My.Settings.config)
        Dim sb As New StringBuilder
        Dim w As XmlWriter = XmlWriter.Create(sb)
        w.WriteStartDocument(True)
        w.WriteStartElement("config")

        Dim c As Integer = 1
        For Each el As XmlNode In document("config").ChildNodes
            Dim nome As String = el.Name
            Dim psw As String = el.InnerText
            Dim ragsoc As String = "Ragione sociale " & CStr(c)
            w.WriteStartElement(nome)
            w.WriteStartElement("RagSoc")
            w.WriteString(ragsoc)
            w.WriteEndElement()
            w.WriteStartElement("Psw")
            w.WriteString(psw)
            w.WriteEndElement()
            w.WriteEndElement()
            c = c + 1
        Next

        w.WriteEndElement()
        w.WriteEndDocument()
        w.Close()

        My.Settings.config = sb.ToString()
        My.Settings.Save()

        FrmConfigurazione.salva_config(sb.ToString())

    End Sub

    ''' <summary>
    ''' Detects the old layout from the first account: an old text-only node has one child, so
    ''' ChildNodes(1) is Nothing and reading InnerText throws, which triggers conversione. An
    ''' unparsable config leaves everything untouched.
    ''' </summary>
    Sub verifica_compatibilita()

        Dim document As New XmlDocument

        Try
            document.LoadXml(My.Settings.config)
        Catch ex As Exception
            Exit Sub
        End Try


        If document("config").ChildNodes.Count > 0 Then
            Try
                Dim s As String = document("config").ChildNodes(0).ChildNodes(1).InnerText
            Catch ex As Exception
                conversione()
            End Try

        End If

    End Sub

    Sub leggi()

        verifica_compatibilita()

        ' configurazione.txt supplies the company code on its first line and the shared invoice
        ' folder on its second; further lines are ignored. A missing file or any read error opens
        ' the configuration dialog instead.
        Dim sr As StreamReader
        Try
            sr = New StreamReader(Application.LocalUserAppDataPath & "\configurazione.txt")

            Dim counter As Integer = 0
            Do While sr.Peek >= 0
                counter = counter + 1
                Select Case counter
                    Case 1
                        v_azienda = sr.ReadLine()
                    Case 2
                        v_pathcomune = sr.ReadLine()
                    Case 3
                        Exit Do
                End Select
            Loop

            ' Prefix for the service user name, e.g. company ABC gives wsABC-, so account 123 logs
            ' in as wsABC-123 in connetti_piva.
            ws_azienda = "ws" & v_azienda.trim & "-"

            sr.Close()
        Catch ex As Exception
            FrmConfigurazione.ShowDialog()
        End Try


        Dim document As New XmlDocument

        Try
            document.LoadXml(My.Settings.config)
        Catch ex As Exception
            Exit Sub
        End Try

        ' Both the submenu and pwd_piva are cleared first, so repeated calls rebuild rather than
        ' append.
        ConnettiToolStripMenuItem.DropDownItems.Clear()
        pwd_piva.Clear()

        For Each el As XmlNode In document("config").ChildNodes
            ' Account children are positional: 0 is the company name, 1 the password, 2 an
            ' optional folder.
            pwd_piva.Add(el.ChildNodes(1).InnerText) 'la passwrd e nella 2° pos


            'creo il menu
            Dim tmp_path As String

            ' A missing or empty third child falls back to the shared folder.
            If IsNothing(el.ChildNodes(2)) Then
                tmp_path = v_pathcomune
            Else
                If el.ChildNodes(2).InnerText = "" Then
                    tmp_path = v_pathcomune
                Else
                    tmp_path = el.ChildNodes(2).InnerText
                End If

            End If
            Dim voce As New ToolStripMenuItem
            With voce
                ' Doubling & stops the menu from reading it as a mnemonic marker, so names
                ' containing & display as written.
                .Text = el.ChildNodes(0).InnerText.Replace("&", "&&")
                ' The element name is decoded from XmlConvert encoding and its first two
                ' characters dropped by Mid(..., 3), e.g. a decoded name AB123 gives user 123.
                .Tag = New utente_psw With {.user = Mid(XmlConvert.DecodeName(el.Name), 3), .psw = el.ChildNodes(1).InnerText, .path = tmp_path}
                AddHandler .Click, AddressOf click_piva


                ConnettiToolStripMenuItem.DropDownItems.Add(voce)
            End With
        Next

    End Sub

    ''' <summary>
    ''' Builds a binding with MTOM encoding, HTTPS transport with Basic credentials, a 25 second
    ''' send timeout and size limits at Integer.MaxValue, then replaces the shared proxy. The
    ''' parameters are untyped, so Trim and the comparisons are resolved at run time.
    ''' </summary>
    Private Sub connetti_piva(v_utente, v_password)
        Dim basicHttpBinding As New System.ServiceModel.BasicHttpBinding
        basicHttpBinding.MessageEncoding = WSMessageEncoding.Mtom
        basicHttpBinding.SendTimeout = TimeSpan.FromSeconds(25)
        basicHttpBinding.Security.Mode = BasicHttpSecurityMode.Transport
        basicHttpBinding.Security.Transport.ClientCredentialType = HttpClientCredentialType.Basic
        basicHttpBinding.MaxReceivedMessageSize = Integer.MaxValue
        basicHttpBinding.MaxBufferSize = Integer.MaxValue

        'necessario per connettersi ai webservice
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

        Dim v_endpoint As String
        ' One fixed user value selects the first address; every other user goes to the second.
        If v_utente = "12345678901" Then
            v_endpoint = "https://invoice-test.demoifin.it/InvoiceChannel-soap/soap02"
        Else
            v_endpoint = "https://fatturapa.ifin.it/InvoiceChannel-soap/soap02"
        End If

        Dim endpointAddress As New System.ServiceModel.EndpointAddress(v_endpoint)
        proxy = New WsFat.InvoiceChannelWebServiceClient(basicHttpBinding, endpointAddress)
        proxy.Endpoint.Behaviors.Add(New WsFat.ContestoMono)
        proxy.ClientCredentials.UserName.UserName = ws_azienda.trim() & v_utente.trim()
        proxy.ClientCredentials.UserName.Password = v_password.trim

        Try
            ' echoIC serves as the connection test: only when it returns are the label and
            ' producer set. Any exception restores the disconnected state and exits before the
            ' flow aliases are touched.
            proxy.echoIC()
            ToolStripStatusLabel2.Text = " " & (proxy.ClientCredentials.UserName.UserName)
            ToolStripStatusLabel3.Image = My.Resources.Pallino_verde

            ' Producer is company and user joined by a dash, e.g. ABC-123.
            v_produttore = v_azienda.trim() & "-" & v_utente.trim
            v_utente = ws_azienda.trim() & v_utente.trim

        Catch ex As Exception
            MsgBox("Errore di Connessione" & vbCr & ex.Message, MsgBoxStyle.Critical, "Connect")
            ToolStripStatusLabel2.Text = " Non Connesso"
            ToolStripStatusLabel3.Image = My.Resources.Pallino_rosso
            Exit Sub
        End Try

        ' One fixed producer gets aliases built from fixed prefixes instead of querying the
        ' service.
        If v_produttore = "GALNONIA-12345678901" Then
            AliasFlusso = "CA-B2B12-" & v_produttore
            AliasFlussoPA = "CA-PA12-" & v_produttore

        Else
            Dim riepilogo = proxy.getFlussoList(v_produttore)
            Dim flusso As New WsFat.objFlusso

            ' Flows whose path contains import are skipped. When several match, the last one in
            ' the list wins; a kind the producer lacks stays empty.
            AliasFlusso = ""
            AliasFlussoPA = ""
            ' A Nothing list is replaced by an empty array, so a producer with no flows leaves
            ' both aliases empty.
            For Each flusso In If(riepilogo, New WsFat.objFlusso() {})
                ' Case-insensitive: attivo feeds AliasFlussoPA, used for non-FPR12 files;
                ' attivo_b2b feeds AliasFlusso, used for FPR12 files.
                If flusso.ciclo.ToLower = "attivo" Then   'normale
                    If Not flusso.path.ToLower.Contains("import") Then AliasFlussoPA = flusso.aliasFlusso
                End If
                If flusso.ciclo.ToLower = "attivo_b2b" Then   'b2b
                    If Not flusso.path.ToLower.Contains("import") Then AliasFlusso = flusso.aliasFlusso
                End If
            Next
        End If

    End Sub

   
    Private Sub UscitaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UscitaToolStripMenuItem.Click
        End
    End Sub
  
    Private Sub StatoFattureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatoFattureToolStripMenuItem.Click

        Dim messaggio As String = ""

        ' Connection state is read from the label text set in connetti_piva.
        If ToolStripStatusLabel2.Text = " Non Connesso" Then
            messaggio = "Attenzione! Eseguire connessione al Servizio. Impossibile Procedere"
            MsgBox(messaggio, MsgBoxStyle.Critical, "Fattura Elettronica")
            Exit Sub
        End If

        FrmStatoFt.Show()

    End Sub
    Private Sub InvioFattureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvioFattureToolStripMenuItem.Click
 
        If ToolStripStatusLabel2.Text = " Non Connesso" Then
            Dim messaggio As Object = "Attenzione! Eseguire connessione al Servizio. Impossibile Procedere"
            MsgBox(messaggio, MsgBoxStyle.Critical, "Fattura Elettronica")
            Exit Sub
        End If

        'controllo se c'e almeno un file
        If Directory.GetFiles(v_pathxml & "\", "*.xml", SearchOption.TopDirectoryOnly).Count = 0 Then
            MsgBox("Nessuna fattura da inviare", MsgBoxStyle.Information, "Invio Fatture")
            Exit Sub
        End If

        'conferma invio
        Dim MsgButton As MsgBoxResult = MsgBox("Confermi invio fatture?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Invio Fatture")
        If MsgButton = MsgBoxResult.No Then
            Exit Sub
        End If


        ' Checks for any network before the worker starts.
        If Not My.Computer.Network.IsAvailable Then
            MsgBox("Impossibile effettuare la richiesta", MsgBoxStyle.Critical, "Invio Fatture")
            Exit Sub
        End If


        If ToolStripStatusLabel2.Text = " Non Connesso" Then
            Dim messaggio As Object = "Attenzione! Eseguire connessione al Servizio. Impossibile Procedere"
            MsgBox(messaggio, MsgBoxStyle.Critical, "Fattura Elettronica")
            Exit Sub
        End If

        ' The worker runs BackgroundWorker1_DoWork while the modal progress form, which receives
        ' the same worker, blocks this form.
        BackgroundWorker1.RunWorkerAsync()
        BackgroundWorker1.WorkerReportsProgress = True

        Dim frm = New FrmProgressBar
        ' The progress maximum is the number of top-level .xml files; DoWork reports once for each
        ' file it handles.
        frm.max = Directory.GetFiles(v_pathxml & "\", "*.xml", SearchOption.TopDirectoryOnly).Count
        frm.BackgroundWorker1 = BackgroundWorker1
        frm.ShowDialog()

    End Sub


    ''' <summary>
    ''' Hex-encodes each byte as two digits and lowercases the result, e.g. bytes 0A FF give 0aff; a
    ''' 32-byte SHA-256 digest becomes 64 characters.
    ''' </summary>
    Private Function ByteArrayToString(ByVal arrInput() As Byte) As String
        Dim sb As New System.Text.StringBuilder(arrInput.Length * 2)
        For i As Integer = 0 To arrInput.Length - 1
            sb.Append(arrInput(i).ToString("X2"))
        Next
        Return sb.ToString().ToLower
    End Function

    ''' <summary>
    ''' For each .xml file: picks the flow alias from its FormatoTrasmissione, sends name, bytes and
    ''' SHA-256 hash, records the outcome in esito, and reports progress after the file whether it
    ''' failed, was rejected or succeeded.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        Dim esito As New StringBuilder
        ' The log name carries day, month, year, hour and minute, so runs in the same minute share
        ' one name.
        Dim logname = "FE_" & Now.ToString("ddMMyyyy_HHmm") & ".txt"

        ' One objFile instance serves every file; each iteration overwrites its name, data and
        ' hash before the push.
        Dim v_file As Object = New WsFat.objFile
        Dim v_ritorno

        Dim produttore As Object = v_produttore
        Dim alias_flusso As Object = AliasFlusso.trim
        Dim v_path = (v_pathxml & "\")

        Dim count As Integer = 0

        For Each f As String In Directory.GetFiles(v_path)

            If Path.GetExtension(f).ToLower = ".xml" Then

                Dim formatoTrasm As Object = LeggiFormatoTrasmissione(f)
                ' FPR12 files, and files that fail to parse because LeggiFormatoTrasmissione then
                ' returns FPR12, use AliasFlusso; any other value, including empty, uses
                ' AliasFlussoPA.
                If formatoTrasm = "FPR12" Then
                    alias_flusso = AliasFlusso.trim
                Else
                    alias_flusso = AliasFlussoPA.trim
                End If

                Dim v_nomefile = Path.GetFileName(f)
                v_file.nomefile = v_nomefile
                v_file.dati = IO.File.ReadAllBytes(v_path & v_nomefile)

                Dim sha256Managed As SHA256Managed = New SHA256Managed
                Dim bytes() As Byte = IO.File.ReadAllBytes(v_path & v_nomefile)
                Dim Hash() As Byte = sha256Managed.ComputeHash(bytes)
                Dim hashString As String = ByteArrayToString(Hash)
                v_file.hash = hashString

                Try
                    v_ritorno = proxy.pushSynchronousRemoteItem(produttore, alias_flusso, v_file)
                Catch ex As Exception
                    MsgBox("1 - " & ex.Message)
                    esito.AppendLine(v_nomefile & " - " & ex.Message)
                    esito.AppendLine()
                    count += 1
                    BackgroundWorker1.ReportProgress(count)
                    Continue For
                End Try

                ' No validation errors counts as success and the file goes on to be moved;
                ' otherwise the first error, plus the second when exactly two exist, is logged and
                ' the file stays in place.
                If IsNothing(v_ritorno.validationErrors) Then
                    esito.AppendLine(v_nomefile & " - Inviato con successo.")
                    esito.AppendLine()
                Else
                    esito.AppendLine(v_nomefile & " - " & v_ritorno.validationErrors.GetValue(0).ToString)
                    If CType(v_ritorno, WsFat.objItem).validationErrors.Count = 2 Then
                        esito.AppendLine(v_ritorno.validationErrors.GetValue(1).ToString)
                    End If
                    esito.AppendLine()

                    count += 1

                    BackgroundWorker1.ReportProgress(count)
                    Continue For
                End If

                'cancello il vecchio file se già presente in  inviarti
                Try
                    ' Removing an earlier copy lets File.Move succeed, as Move fails when the
                    ' target exists; File.Delete on a missing file does not throw.
                    File.Delete(v_pathxml.trim & "\" & "INVIATI\" & v_nomefile)
                Catch ex As Exception
                    MsgBox("2 - " & ex.Message)
                End Try

                'sposto file inviato
                Try
                    File.Move(f, v_pathxml.trim & "\" & "INVIATI\" & v_nomefile)
                Catch ex As Exception
                    MsgBox("3 - " & ex.Message)
                End Try

                count += 1
                BackgroundWorker1.ReportProgress(count)

            End If

        Next

        ' The log is written to the temp folder and opened with the program associated with .txt.
        File.WriteAllText(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & logname, esito.ToString)
        Process.Start(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & logname)

    End Sub

    Private Sub InfoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        ' Reuses the splash form as an about window by giving it a border, control box and title.
        SplashScreen1.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
        SplashScreen1.ControlBox = True
        SplashScreen1.Text = "Info"
        SplashScreen1.Show()  
    End Sub

    ''' <summary>
    ''' Reads DatiTrasmissione/FormatoTrasmissione under the first FatturaElettronicaHeader element.
    ''' A file that cannot be opened or parsed returns FPR12; a missing header or element returns an
    ''' empty string.
    ''' </summary>
    Private Function LeggiFormatoTrasmissione(f_nomefilexml) As Object
        Dim OBJxml As New XmlDataDocument()
        Dim fs As FileStream
        Dim header As XmlNode

        Try
            fs = New FileStream(f_nomefilexml, FileMode.Open, FileAccess.Read)
            OBJxml.Load(fs)
        Catch
            If Not IsNothing(fs) Then fs.Close()
            Return "FPR12"
        End Try

        header = OBJxml.GetElementsByTagName("FatturaElettronicaHeader")(0)

        Dim v_element As String = "DatiTrasmissione\FormatoTrasmissione"
        Dim v_valore As String = ""
        Dim pathTxml As New List(Of String)

        ' The path is split on backslash and walked one child at a time; the element indexer takes
        ' the first child with that name, and a missing step yields Nothing, so the next access
        ' throws into the Catch.
        pathTxml.AddRange(v_element.Split("\"))

        Try
            Dim xmlnode_ As XmlNode = header
            While pathTxml.Count > 0
                xmlnode_ = xmlnode_(pathTxml(0))
                pathTxml.RemoveAt(0)
            End While
            v_valore = xmlnode_.InnerText

        Catch ex As Exception
            v_valore = ""
        End Try


        fs.Close()
        Return v_valore

    End Function

End Class
