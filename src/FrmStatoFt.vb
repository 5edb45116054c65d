Imports System.Xml
Imports System.IO
Imports System.Xml.Xsl
Imports TuesPechkin


''' <summary>
''' Windows Forms window that asks the invoice web service, through proxy, for active or passive
''' invoices in a date range and lists them in DataGridView1. From the list it can open a rendered
''' PDF with its attachments, write a status report text file, or export passive invoices to a
''' semicolon-separated file on BackgroundWorker1. Each grid row keeps a UID object in the Tag of
''' cell 5, and the click handlers and the export read it back. The list must therefore be loaded
''' through BtConferma_Click before any of them can work.
''' </summary>
Public Class FrmStatoFt
    Private Sub BtCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the search: builds the date filters, calls one of two service methods depending on
    ''' RbAttive, then rebuilds the grid. Columns are filled by position: 0 holds the number, 1 the
    ''' date, 2 the state code and 3 the description. Columns 4 and 5 get no value and are drawn as
    ''' icons by DataGridView1_CellPainting.
    ''' </summary>
    Private Sub BtConferma_Click(sender As Object, e As EventArgs) Handles BtConferma.Click

        Dim lista_ft() As WsFat.objFattura
        Dim i As Integer
        Dim lstf(1) As WsFat.getListaFattureEntry

        ' Start bound for passive invoices is the chosen day at 00:01. It is built as text and
        ' converted implicitly to DateTime, so the conversion follows the current culture's date
        ' format.
        Dim vl_data_inizio As DateTime = CType(DallaData.Value, String) & " 00:01"

        ' End bound for passive invoices is midnight at the start of the day after AllaData, so
        ' the whole last day is included; AllaData on day 15 gives day 16 at 00:00.
        Dim vl_data_fine As DateTime = CType(DateAdd(DateInterval.Day, 1, AllaData.Value), String) & " 00:00"

        Dim DataInizio As New WsFat.getListaFattureEntry

        Dim DataFine As New WsFat.getListaFattureEntry

        ' Active invoices use a key/value filter instead. Its minimum is one day before DallaData,
        ' so DallaData on day 10 sends day 9 as DataFattura_min, while the maximum is AllaData
        ' itself.
        Dim DataPrec As Date = DateAdd("d", -1, DallaData.Value)

        DataInizio.key = "DataFattura_min"

        DataInizio.value = DataPrec

        lstf(0) = DataInizio

        DataFine.key = "DataFattura_max"

        DataFine.value = AllaData.Value

        lstf(1) = DataFine

        With v_azienda

            Try

                If RbAttive.Checked = True Then '***  FATTURE ATTIVE

                    ' Both service calls ask for offset 0 and at most 1000 items; the warning
                    ' after the loop depends on this limit.
                    lista_ft = proxy.getListaFatture(v_produttore, "CA", 0, 1000, lstf)

                    ' Export only handles passive invoices, so the button follows the list type
                    ' that was requested.
                    btExportFatturePassive.Enabled = False
                Else '*** FATTURE PASSIVE

                    lista_ft = proxy.getListaFattureCP(v_produttore, vl_data_inizio, vl_data_fine, 0, 1000)

                    btExportFatturePassive.Enabled = True

                End If
            Catch ex As Exception
                ' Any service failure ends the search here and leaves the previous grid contents
                ' in place.
                MsgBox("Impossibile effettuare la richiesta", MsgBoxStyle.Critical, "Stato Fatture")
                Exit Sub
            End Try

            ' A Nothing result is read as "no invoices" unless the network is down. In that case
            ' the grid is left as it was and an error is shown.
            If IsNothing(lista_ft) Then

                If My.Computer.Network.IsAvailable = False Then
                    MsgBox("Impossibile effettuare la richiesta", MsgBoxStyle.Critical, "Stato Fatture")
                Else
                    DataGridView1.Rows.Clear()
                    MsgBox("Nessuna Fattura trovata", MsgBoxStyle.Information, "Stato Fatture")
                End If

            Else
                ' Clearing first keeps row index i equal to the array index, since each Rows.Add
                ' appends at the end. Sorting waits until after the loop for the same reason.
                DataGridView1.Rows.Clear()

                For i = 0 To lista_ft.Length - 1

                    DataGridView1.Rows.Add()
                    DataGridView1.Rows(i).Cells(0).Value = lista_ft(i).numero
                    Dim vl_data As String = lista_ft(i).data.ToShortDateString
                    DataGridView1.Rows(i).Cells(1).Value = vl_data
                    DataGridView1.Rows(i).Cells(2).Value = lista_ft(i).stato

                    ' The service identifiers are kept on the row in cell 5's Tag rather than in
                    ' visible columns. The cell click handler and the export cast the Tag back to
                    ' UID.
                    Dim vuid As New UID

                    vuid.UID = lista_ft(i).Uid
                    vuid.UIDSDI = lista_ft(i).UidSdI

                    DataGridView1.Rows(i).Cells(5).Tag = vuid

                    ' Active invoices get a colour on the state cell plus a description. A code
                    ' not listed here leaves the description empty and the default colour.
                    If RbAttive.Checked = True Then
                        Select Case lista_ft(i).stato

                            Case "ACCEPT"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Green
                                DataGridView1.Rows(i).Cells(3).Value = "Documento accettato"

                            Case "LAPSED"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Yellow
                                DataGridView1.Rows(i).Cells(3).Value = "Notifica decorrenza termini"

                            Case "LDERR"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Red
                                DataGridView1.Rows(i).Cells(3).Value = "La fattura non può essere presa in carico"

                            Case "LOAD"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Blue
                                DataGridView1.Rows(i).Cells(3).Value = "Stato iniziale. Fattura presa in carico dal sistema di invio"

                            Case "MODU"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.RoyalBlue
                                DataGridView1.Rows(i).Cells(3).Value = "Possibile stato iniziale. Fattura editata o modificata manualmente dall’operatore e non ancora inviata alla PA"

                            Case "NOTDEL"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Yellow
                                DataGridView1.Rows(i).Cells(3).Value = "Avvenuta trasmissione alla PA con impossibilità di recapito"

                            Case "NOTPA"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Yellow
                                DataGridView1.Rows(i).Cells(3).Value = "Fattura elaborata correttamente ma da non inviare alla PA"

                            Case "NPAERR"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Red
                                DataGridView1.Rows(i).Cells(3).Value = "Errore nella copia dei file legati a fatture da non inviare alla PA"

                            Case "REJECT"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Red
                                DataGridView1.Rows(i).Cells(3).Value = "Notifica di scarto"

                            Case "REJPA"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Red
                                DataGridView1.Rows(i).Cells(3).Value = "Notifica di esito: documento rifiutato dalla PA"

                            Case "SENDIN"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Blue
                                DataGridView1.Rows(i).Cells(3).Value = "La fattura è in fase di invio"

                            Case "SENT"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Blue
                                DataGridView1.Rows(i).Cells(3).Value = "Ricevuta di consegna: messaggio validato da SOGEI e inoltrato alla PA"

                            Case "SIGERR"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Red
                                DataGridView1.Rows(i).Cells(3).Value = "Impossibile eseguire la firma della fattura"

                            Case "SIGNED"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Blue
                                DataGridView1.Rows(i).Cells(3).Value = "La fattura è stata firmata"

                            Case "SNDERR"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Red
                                DataGridView1.Rows(i).Cells(3).Value = "Impossibile inviare la fattura"

                            Case "TRAD"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.RoyalBlue
                                DataGridView1.Rows(i).Cells(3).Value = "Fattura tradotta da formato legacy (solo nel caso di attivazione dei traduttori)"

                            Case "TRDERR"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.DarkOrange
                                DataGridView1.Rows(i).Cells(3).Value = "Impossibile eseguire la traduzione nel formato XML (solo nel caso di attivazione dei traduttori)"

                            Case "UNDEL"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Yellow
                                DataGridView1.Rows(i).Cells(3).Value = "Notifica di mancata consegna"

                            Case "VALERR"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Red
                                DataGridView1.Rows(i).Cells(3).Value = "La fattura non ha superato i controlli di validazione"

                            Case "VALID"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Blue
                                DataGridView1.Rows(i).Cells(3).Value = "La fattura ha superato i controlli di validazione con lo schema fatturapa_v1.2.xsd"

                            Case "WAITRS"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Blue
                                DataGridView1.Rows(i).Cells(3).Value = "In attesa di risposta dopo aver inviato la fattura"

                            Case "WAITU"
                                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.RoyalBlue
                                DataGridView1.Rows(i).Cells(3).Value = "Fattura che attende la conferma manuale dell’operatore per procedere con l’invio alla PA"
                        End Select
                    Else
                        ' Passive invoices get only a description, with no colour; an unknown code
                        ' again leaves column 3 empty.
                        Select Case lista_ft(i).stato

                            Case "RECSDI"
                                DataGridView1.Rows(i).Cells(3).Value = "La fattura passiva è stata ricevuta dal canale SDIFTP e verificata. In  attesa di essere presa in carico per essere processata"

                            Case "ATTPRO"
                                DataGridView1.Rows(i).Cells(3).Value = "La fattura passiva è in attesa di essere protocollata"

                            Case "ATEPRO"
                                DataGridView1.Rows(i).Cells(3).Value = "La fattura è in attesa della conferma di ricezione di un numero protocollo."

                            Case "ATOP"
                                DataGridView1.Rows(i).Cells(3).Value = "La fattura è in attesa di essere presa in carico per essere Approvata o Rifiutata"

                            Case "LAPSED"
                                DataGridView1.Rows(i).Cells(3).Value = "Stato che può intervenire da parte di SOGEI nel momento in cui non è stata inviata, entro i 15 giorni, nessuna comunicazione di approvazione o rifiuto a SOGEI."

                            Case "CONFOP"
                                DataGridView1.Rows(i).Cells(3).Value = "La fattura è stata approvata da un utente."

                            Case "REJOP"
                                DataGridView1.Rows(i).Cells(3).Value = "La fattura è stata rifiutata da un utente. In questo stato è obbligatorio inserire il motivo del rifiuto."

                            Case "ATINV"
                                DataGridView1.Rows(i).Cells(3).Value = "Non appena la fattura è stata approvata/rifiutata da un utente, Invoice Channel deve preparare il supporto da inviare a Sogei."

                            Case "ESERR"
                                DataGridView1.Rows(i).Cells(3).Value = "Non è stato possibile inviare il supporto a Sogei. Invoice Channel tenterà a tempo indeterminato l'invio a Sogei."

                            Case "ESSENT"
                                DataGridView1.Rows(i).Cells(3).Value = "Il supporto di notifica è stato inviato a Sogei."

                            Case "REJESI"
                                DataGridView1.Rows(i).Cells(3).Value = "È pervenuta da SOGEI la notifica che l'esito di approvazione/rifiuto inviato è stato rigettato"

                            Case "CONS"
                                DataGridView1.Rows(i).Cells(3).Value = "La fattura passiva è stata conservata da Legal Archive."
                        End Select
                    End If

                    DataGridView1.Rows(i).Cells(4).ToolTipText = "Visualizza Esito Invio"
                    DataGridView1.Rows(i).Cells(5).ToolTipText = "Fattura in formato Pdf"

                Next
                If RbAttive.Checked = True Then
                    ' Active lists are ordered by invoice number, passive ones by the date column,
                    ' comparing the cell values set above.
                    DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                Else
                    DataGridView1.Sort(DataGridView1.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
                End If

                DataGridView1.Columns(1).HeaderText = IIf(RbAttive.Checked = True, "Data", "Data Ricezione")
                ' These header fonts and the blank header of column 4 only show because
                ' EnableHeadersVisualStyles is turned off below. With visual styles on, the grid
                ' ignores header cell styles.
                DataGridView1.Columns(1).HeaderCell.Style.Font = New Font("Segoe UI", 12, FontStyle.Bold, GraphicsUnit.Pixel)
                DataGridView1.Columns(2).HeaderCell.Style.Font = New Font("Segoe UI", 12, FontStyle.Bold, GraphicsUnit.Pixel)
                DataGridView1.Columns(3).HeaderCell.Style.Font = New Font("Segoe UI", 12, FontStyle.Bold, GraphicsUnit.Pixel)
                DataGridView1.Columns(0).HeaderCell.Style.Font = New Font("Segoe UI", 12, FontStyle.Bold, GraphicsUnit.Pixel)
                DataGridView1.Columns(4).HeaderCell.Style.Font = New Font("Microsoft Sans Serif", 20, FontStyle.Bold, GraphicsUnit.Pixel)
                DataGridView1.Columns(4).HeaderText = " "
                DataGridView1.EnableHeadersVisualStyles = False
                ' The results group is hidden at load and becomes visible only after a search
                ' returns a list.
                GroupBox2.Visible = True
                ' Exactly 1000 rows means the service filled the requested page size, so more
                ' invoices may exist beyond the list.
                If lista_ft.Length = 1000 Then
                    MsgBox("Attenzione!" & vbCr & "Elenco incompleto, è stato raggiunto il limite massimo di fatture visualizzate.", MsgBoxStyle.Exclamation, "Stato Fatture")
                End If

            End If

        End With

    End Sub

    ''' <summary>
    ''' Initial range runs from the first day of the current month to the last day of the year. Both
    ''' values are assigned from day-first text, which the implicit conversion reads with the
    ''' current culture.
    ''' </summary>
    Private Sub FrmStatoFt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GroupBox2.Visible = False
        DallaData.Value = "01/" & Now.Month & "/" & Now.Year
        AllaData.Value = "31/12/" & Now.Year
    End Sub
    Private Sub BtCancelsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtCancelsearch.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Shows a hand cursor over the two icon columns of data rows only. The header row has RowIndex
    ''' -1 and keeps the arrow.
    ''' </summary>
    Private Sub DataGridView1_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellMouseEnter

        If e.ColumnIndex = 5 Or e.ColumnIndex = 4 Then
            If Not e.RowIndex < 0 Then
                DataGridView1.Cursor = Cursors.Hand
            Else
                DataGridView1.Cursor = Cursors.Arrow
            End If
        Else
            DataGridView1.Cursor = Cursors.Arrow
        End If

    End Sub

    ''' <summary>
    ''' Draws icons in place of cell content. The cell is painted fully first, then the image goes
    ''' on top, and Handled stops the grid from painting the cell again over it.
    ''' </summary>
    Private Sub DataGridView1_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridView1.CellPainting
        If e.ColumnIndex = 5 Then

            If Not e.RowIndex < 0 Then
                'prima ridisegna la cella. Con "DataGridViewPaintParts.All" ci mette anche lo sfondo, 
                'quindi la stampa di dx viene sovrapposta
                e.Paint(e.CellBounds, DataGridViewPaintParts.All)
                'imposta l'immagine
                Dim immagine = My.Resources.pdf
                'Setta la posizione
                Dim paddingDallAlto = CType(((e.CellBounds.Height - 14) / 2) - 1, Int32)
                ' Column 5's PDF icon is 26x14, placed 2 px from the left and centred vertically
                ' one pixel high. For a 22 px cell, (22 - 14) / 2 - 1 = 3 px from the top. CType
                ' rounds half to even, so a 21 px cell gives 2.5, rounded to 2.
                e.Graphics.DrawImage(immagine, e.CellBounds.Left + 2, e.CellBounds.Top + paddingDallAlto, 26, 14)
                'dice che ha già formattato la cella e lo prende per buono senza formattare quella originale
                e.Handled = True
            End If

        End If
        If e.ColumnIndex = 4 Then

            If Not e.RowIndex < 0 Then
                'prima ridisegna la cella. Con "DataGridViewPaintParts.All" ci mette anche lo sfondo, 
                'quindi la stampa di dx viene sovrapposta
                e.Paint(e.CellBounds, DataGridViewPaintParts.All)
                'imposta l'immagine
                Dim immagine = My.Resources.LookEsito
                'Setta la posizione
                Dim paddingDallAlto = CType(((e.CellBounds.Height - 18) / 2) - 1, Int32)
                Dim paddingDaSinistra = CType(((e.CellBounds.Width - 18) / 2) - 1, Int32)
                ' Column 4's 18x18 icon is centred both ways, shifted one pixel up and left. A
                ' 40x22 cell gives left (40 - 18) / 2 - 1 = 10 and top (22 - 18) / 2 - 1 = 1.
                e.Graphics.DrawImage(immagine, e.CellBounds.Left + paddingDaSinistra, e.CellBounds.Top + paddingDallAlto, 18, 18)
                'dice che ha già formattato la cella e lo prende per buono senza formattare quella originale
                e.Handled = True
            End If

        End If

    End Sub
    ''' <summary>
    ''' Handles clicks on the icon columns and ignores the header row (RowIndex -1). Column 5
    ''' renders the invoice to PDF and opens its attachments; column 4 builds the status report
    ''' through Esito_Fattura.
    ''' </summary>
    Private Sub dataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        If e.ColumnIndex = 5 And e.RowIndex >= 0 Then
            Dim v_uid = CType(DataGridView1.Rows(e.RowIndex).Cells(5).Tag, UID).UID
            Dim v_uidsdi = CType(DataGridView1.Rows(e.RowIndex).Cells(5).Tag, UID).UIDSDI
            Dim lista_allegati(1) As WsFat.objFile

            Dim v_ft_pdf As WsFat.objFile = proxy.getFatturaPDFByUid(v_uid)
            Dim vl_nome_file_pdf As String = v_ft_pdf.nomefile

            ' get_xml writes the invoice XML into the temp folder, and the HTML and PDF go next to
            ' it under the same name: "abc.xml" gives "abc.html" and "abc.pdf". Replace changes
            ' every ".xml" in the path, not only the extension.
            Dim path_xml As String = get_xml(v_uid)
            Dim path_html As String = Replace(path_xml, ".xml", ".html")
            Dim path_pdf As String = Replace(path_xml, ".xml", ".pdf")
            Dim xslt As New XslCompiledTransform()

            ' The stylesheet is loaded by relative name, so it is looked up in the process's
            ' current directory. The transform reads the XML file and writes the HTML file.
            xslt.Load("FoglioStileAssoSoftware.xsl")
            xslt.Transform(path_xml, path_html)
            Dim doc As HtmlToPdfDocument = New HtmlToPdfDocument() With _
            {
            .GlobalSettings = New GlobalSettings() With _
            {
            .OutputFile = path_pdf,
            .PaperSize = System.Drawing.Printing.PaperKind.A4
            }
            }

            ' TuesPechkin produces an A4 PDF from the HTML text. The PDF is then opened with the
            ' program registered for .pdf, and Process.Start returns without waiting.
            doc.Objects.Clear()
            doc.Objects.Add(New ObjectSettings() With {.HtmlText = File.ReadAllText(path_html)})

            ' The embedded deployment unpacks the converter's native toolset into a temp folder
            ' before converting.
            Dim conv As StandardConverter = New StandardConverter(New PdfToolset(New WinAnyCPUEmbeddedDeployment(New TempFolderDeployment())))
            conv.Convert(doc)
            Process.Start(path_pdf)

            Dim risultato As Boolean
            ' A failed attachment request is only recorded in risultato, so the PDF already opened
            ' remains the outcome of the click.
            Try

                lista_allegati = proxy.getAllegatiByUid(v_uid, v_uidsdi)
                risultato = True
            Catch ex As Exception
                risultato = False
            End Try

            If risultato AndAlso lista_allegati IsNot Nothing Then
                ' Each attachment is written into the temp folder and opened. Names that
                ' PercorsoTemp refuses and files that can't be written are skipped, so one bad
                ' attachment does not stop the others.
                For r As Integer = 0 To lista_allegati.Count - 1
                    Dim percorso_allegato As String = PercorsoTemp(lista_allegati(r).nomefile)
                    If percorso_allegato Is Nothing Then Continue For
                    Try
                        File.WriteAllBytes(percorso_allegato, lista_allegati(r).dati)
                    Catch ex As Exception
                        Continue For
                    End Try
                    Process.Start(percorso_allegato)
                Next
            End If

        End If

        If e.ColumnIndex = 4 And e.RowIndex >= 0 Then

            ' Column 4 reads the UID from column 5 of the same row, since only that cell carries
            ' the Tag.
            Dim v_uid = CType(DataGridView1.Rows(e.RowIndex).Cells(5).Tag, UID).UID

            Esito_Fattura(v_uid, e.RowIndex)

        End If

    End Sub
    ''' <summary>
    ''' Downloads the invoice XML through getFatturaByUid, writes it into the temp folder and opens
    ''' it with the shell. Unlike get_xml, a refused name just ends the method, and errors while
    ''' deleting or writing are ignored.
    ''' </summary>
    Private Sub prova_xml(vv_uid)
        Dim nome_file_xml As String
        Dim v_ft_xml As WsFat.objFile = proxy.getFatturaByUid(vv_uid, True)
        nome_file_xml = v_ft_xml.nomefile
        Dim percorso_xml As String = PercorsoTemp(nome_file_xml)
        If percorso_xml Is Nothing Then Exit Sub
        If System.IO.File.Exists(percorso_xml) Then
            Try
                System.IO.File.Delete(percorso_xml)
            Catch ex As Exception

            End Try

        End If
        Try
            File.WriteAllBytes(percorso_xml, v_ft_xml.dati)
        Catch ex As Exception

        End Try
        Process.Start(percorso_xml)
    End Sub
    ''' <summary>
    ''' Writes the invoice XML for vv_uid into the temp folder and returns its full path; callers
    ''' then read the file by that path. A name that resolves outside the temp folder raises
    ''' IOException, which reaches the caller.
    ''' </summary>
    Function get_xml(vv_uid)
        Dim nome_file_xml As String
        Dim v_ft_xml As WsFat.objFile = proxy.getFatturaByUid(vv_uid, True)
        nome_file_xml = v_ft_xml.nomefile
        Dim percorso_xml As String = PercorsoTemp(nome_file_xml)
        If percorso_xml Is Nothing Then
            Throw New IOException("Nome file non valido: " & nome_file_xml)
        End If
        ' Any older copy is removed first. Delete and write errors are swallowed, so the returned
        ' path is returned whether or not the new bytes landed there.
        If System.IO.File.Exists(percorso_xml) Then
            Try
                System.IO.File.Delete(percorso_xml)
            Catch ex As Exception

            End Try

        End If
        Try
            File.WriteAllBytes(percorso_xml, v_ft_xml.dati)
        Catch ex As Exception

        End Try

        Return percorso_xml


    End Function
    ''' <summary>
    ''' Maps a file name from the service to a full path inside the user's temp folder, or returns
    ''' Nothing. GetFullPath resolves ".." and rooted names before the prefix test, so "..\x.xml"
    ''' and "C:\x.xml" are refused while "x.xml" and "sub\x.xml" are accepted. Invalid characters or
    ''' a Nothing name raise exceptions, which also lead to Nothing.
    ''' </summary>
    Private Function PercorsoTemp(ByVal nome_file As String) As String
        Try
            ' The trailing separator makes the prefix test exact, so a sibling folder such as
            ' "Temp2" does not pass as "Temp".
            Dim cartella As String = Path.GetFullPath(My.Computer.FileSystem.SpecialDirectories.Temp).TrimEnd(Path.DirectorySeparatorChar) & Path.DirectorySeparatorChar
            Dim percorso As String = Path.GetFullPath(Path.Combine(cartella, nome_file))
            ' The length check refuses a path equal to the folder itself.
            If percorso.Length > cartella.Length AndAlso percorso.StartsWith(cartella, StringComparison.OrdinalIgnoreCase) Then
                Return percorso
            End If
        Catch ex As Exception
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Builds one CSV line for a passive invoice, with 92 fields joined by semicolons. It holds the
    ''' file name, 20 fields from the header and general data, 7 fields for each of the first 10 VAT
    ''' summary blocks, and the receipt date. Missing elements become empty fields, so every line
    ''' has the same column count.
    ''' </summary>
    Private Function xml_a_csv(nome As String, contenuto As String, data As String) As String
        Dim campi As New List(Of String)
        campi.Add(nome) 'NomeFile

        Dim oxml As New XmlDataDocument
        ' With no resolver, the parser does not fetch external resources while loading.
        oxml.XmlResolver = Nothing
        Try
            oxml.LoadXml(contenuto)
        Catch ex As Exception
            ' On a parse failure the text makes a round trip through a temp file. A leading U+FEFF
            ' character is written out as the UTF-8 byte order mark, and File.ReadAllText's
            ' encoding detection then drops it. If the second LoadXml also fails, the exception
            ' ends the export.
            Dim tmpfile As String = System.IO.Path.GetTempFileName
            System.IO.File.WriteAllText(tmpfile, contenuto)
            contenuto = System.IO.File.ReadAllText(tmpfile)
            System.IO.File.Delete(tmpfile)
            oxml.LoadXml(contenuto)
        End Try

        ' Only the first header and the first body are read, so a file with several bodies
        ' contributes just the first.
        Dim rootHeader As XmlNode = oxml.GetElementsByTagName("FatturaElettronicaHeader")(0)
        Dim rootBody As XmlNode = oxml.GetElementsByTagName("FatturaElettronicaBody")(0)
        campi.Add(campoxml(rootHeader, "CedentePrestatore\DatiAnagrafici\IdFiscaleIVA\IdPaese"))
        campi.Add(campoxml(rootHeader, "CedentePrestatore\DatiAnagrafici\IdFiscaleIVA\IdCodice"))
        campi.Add(campoxml(rootHeader, "CedentePrestatore\DatiAnagrafici\CodiceFiscale"))


        campi.Add(campoxml(rootHeader, "CedentePrestatore\DatiAnagrafici\Anagrafica\Denominazione"))
        campi.Add(campoxml(rootHeader, "CedentePrestatore\DatiAnagrafici\Anagrafica\Nome"))
        campi.Add(campoxml(rootHeader, "CedentePrestatore\DatiAnagrafici\Anagrafica\Cognome"))
        campi.Add(campoxml(rootHeader, "CedentePrestatore\Sede\Indirizzo"))
        campi.Add(campoxml(rootHeader, "CedentePrestatore\Sede\CAP"))
        campi.Add(campoxml(rootHeader, "CedentePrestatore\Sede\Comune"))
        campi.Add(campoxml(rootHeader, "CedentePrestatore\Sede\Provincia"))
        campi.Add(campoxml(rootHeader, "CedentePrestatore\Sede\Nazione"))
        campi.Add(campoxml(rootBody, "DatiGenerali\DatiGeneraliDocumento\TipoDocumento"))
        campi.Add(campoxml(rootBody, "DatiGenerali\DatiGeneraliDocumento\Data"))
        campi.Add(campoxml(rootBody, "DatiGenerali\DatiGeneraliDocumento\Numero"))
        campi.Add(campoxml(rootBody, "DatiGenerali\DatiGeneraliDocumento\DatiRitenuta\ImportoRitenuta"))
        campi.Add(campoxml(rootBody, "DatiGenerali\DatiGeneraliDocumento\DatiRitenuta\AliquotaRitenuta"))
        campi.Add(campoxml(rootBody, "DatiGenerali\DatiGeneraliDocumento\DatiBollo\ImportoBollo"))
        campi.Add(campoxml(rootBody, "DatiGenerali\DatiGeneraliDocumento\DatiCassaPrevidenziale\AlCassa"))
        campi.Add(campoxml(rootBody, "DatiGenerali\DatiGeneraliDocumento\DatiCassaPrevidenziale\ImportoContributoCassa"))
        campi.Add(campoxml(rootBody, "DatiGenerali\DatiGeneraliDocumento\ImportoTotaleDocumento"))
        ' Exactly 10 summary slots are always emitted. A missing block gives seven empty fields,
        ' and blocks after the tenth are left out. If DatiBeniServizi is absent, the indexer
        ' returns Nothing, the call on it throws, and the catch keeps the blanks.
        For riepiloghi = 0 To 9

            Dim AliquotaIVA = "", Natura = "", SpeseAccessorie = "", Arrotondamento = "", ImponibileImporto = "", Imposta = "", EsigibilitaIVA = ""

            Try
                Dim rootLineaRiepilogo As XmlNode = rootBody("DatiBeniServizi").GetElementsByTagName("DatiRiepilogo")(riepiloghi)

                AliquotaIVA = campoxml(rootLineaRiepilogo, "AliquotaIVA")
                Natura = campoxml(rootLineaRiepilogo, "Natura")
                SpeseAccessorie = campoxml(rootLineaRiepilogo, "SpeseAccessorie")
                Arrotondamento = campoxml(rootLineaRiepilogo, "Arrotondamento")
                ImponibileImporto = campoxml(rootLineaRiepilogo, "ImponibileImporto")
                Imposta = campoxml(rootLineaRiepilogo, "Imposta")
                EsigibilitaIVA = campoxml(rootLineaRiepilogo, "EsigibilitaIVA")

            Catch ex As Exception

            End Try

            campi.Add(AliquotaIVA)
            campi.Add(Natura)
            campi.Add(SpeseAccessorie)
            campi.Add(Arrotondamento)
            campi.Add(ImponibileImporto)
            campi.Add(Imposta)
            campi.Add(EsigibilitaIVA)

        Next

        campi.Add(data)
        For c = 0 To campi.Count - 1
            ' Semicolons inside values become spaces so they can't shift columns; "A;B" is written
            ' as "A B".
            campi(c) = campi(c).Replace(";", " ")
        Next

        Dim s As String = String.Join(";", campi.ToArray)
        Return s
    End Function

    ''' <summary>
    ''' Walks a backslash-separated path of child element names from root, taking the first child
    ''' element with each name, and returns the last one's InnerText. A missing step yields Nothing,
    ''' so the next index or InnerText throws. Any missing element, or a Nothing root, therefore
    ''' gives an empty value.
    ''' </summary>
    Private Function campoxml(ByVal root As XmlNode, ByVal percorsonodi As String) As String

        Dim valorenodo As String = ""

        Dim nodifiglio As New List(Of String)
        nodifiglio.AddRange(percorsonodi.Split("\"c))
        Try
            Dim nuovaradice As XmlNode = root
            Do While nodifiglio.Count > 0
                nuovaradice = nuovaradice(nodifiglio(0))
                nodifiglio.RemoveAt(0)

            Loop
            valorenodo = nuovaradice.InnerText


        Catch ex As Exception
            valorenodo = ""
        End Try

        Return valorenodo

    End Function
    ''' <summary>
    ''' Writes a text report of the invoice's status into the temp folder and opens it. Number and
    ''' date are read from the grid row, so the row must still match the invoice whose UID was
    ''' passed.
    ''' </summary>
    Private Sub Esito_Fattura(v_uid, riga_elenco)
        Dim v_numero, v_data, v_nomefile_txt As String
        Dim listareport As WsFat.objStato
        Dim codice As Integer
        Dim testo_file As String
        listareport = proxy.getStatoByUid(v_uid)
        v_numero = DataGridView1.Rows(riga_elenco).Cells(0).Value
        v_data = DataGridView1.Rows(riga_elenco).Cells(1).Value

        v_nomefile_txt = "Esito_FT_" & v_numero.Trim & ".txt"
        Try
            ' Removes an earlier report for the same invoice. If deleting fails, the loop below
            ' moves to the next free name, such as "Esito_FT_12(2).txt", then "(3)" and so on.
            If System.IO.File.Exists(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & v_nomefile_txt) Then
                System.IO.File.Delete(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & v_nomefile_txt)
            End If


        Catch ex As Exception

        End Try
        codice = 1
        While System.IO.File.Exists(My.Computer.FileSystem.SpecialDirectories.Temp & "\" & v_nomefile_txt)
            codice = codice + 1
            v_nomefile_txt = "Esito_FT_" & v_numero.Trim & "(" & codice.ToString.Trim & ").txt"
        End While

        ' Slashes in the invoice number would act as folder separators, so they become dashes:
        ' "12/A" gives "Esito_FT_12-A.txt". PercorsoTemp then returns the full path, or Nothing to
        ' abandon the report.
        v_nomefile_txt = PercorsoTemp(Replace(v_nomefile_txt.Trim, "/", "-"))
        If v_nomefile_txt Is Nothing Then Exit Sub
        System.IO.File.Create(v_nomefile_txt).Close()

        testo_file = "ESITO INVIO FATTURA N. " & v_numero.Trim & " DEL " & v_data.Trim & vbCrLf & vbCrLf
        System.IO.File.AppendAllText(v_nomefile_txt, testo_file)
        ' ACCEPT gets a fixed text; every other state writes the service's description.
        If listareport.valore = "ACCEPT" Then
            System.IO.File.AppendAllText(v_nomefile_txt, "Documento Accettato")
        Else
            System.IO.File.AppendAllText(v_nomefile_txt, listareport.descrizione)
        End If

        Process.Start(v_nomefile_txt)

    End Sub

    ''' <summary>
    ''' Collects each row's UID and receipt date for the export. The date cell holds the short date
    ''' text from the search; it is parsed back with the current culture and rewritten as
    ''' yyyy-MM-dd.
    ''' </summary>
    Private Sub btExportFatturePassive_Click(sender As Object, e As EventArgs) Handles btExportFatturePassive.Click

        Dim righe As New List(Of List(Of String))
        For number = 0 To DataGridView1.Rows.Count - 1
            Dim elementi As New List(Of String)
            elementi.Add(CType(DataGridView1.Rows(number).Cells(5).Tag, UID).UID)
            Dim data_ricezione As Date = CType(DataGridView1.Rows(number).Cells(1).Value, Date)
            elementi.Add(data_ricezione.ToString("yyyy-MM-dd"))
            righe.Add(elementi)
        Next

        ' False means the worker is still running an earlier export.
        If Not fatture_a_csv(righe) Then
            MsgBox("Il processo è già in corso", MsgBoxStyle.Exclamation, "Export fatture passive")
        End If

    End Sub

    ''' <summary>
    ''' Starts the export on BackgroundWorker1 and shows FrmProgressBar modally, with max set to the
    ''' invoice count. ShowDialog keeps this call, and the window, waiting until that form closes.
    ''' Returns False without starting anything if the worker is busy.
    ''' </summary>
    Private Function fatture_a_csv(args As List(Of List(Of String))) As Boolean

        Dim risultato As Boolean = Not BackgroundWorker1.IsBusy
        If risultato = True Then
            Me.BackgroundWorker1.RunWorkerAsync(args)
            BackgroundWorker1.WorkerReportsProgress = True
            Dim vbarra As New FrmProgressBar
            vbarra.max = args.Count
            vbarra.BackgroundWorker1 = BackgroundWorker1
            vbarra.ShowDialog()
        End If
        Return risultato


    End Function

    ''' <summary>
    ''' Returns the second line of configurazione.txt in the user's local application data folder.
    ''' The first line is read and discarded, and reading stops before the third. A missing or
    ''' unreadable file, or one with fewer than two lines, gives an empty result.
    ''' </summary>
    Private Function PercorsoConfigurazione() As String

        Dim PathConfig As String = ""

        Try

            Dim oStreamReader As New System.IO.StreamReader(Application.LocalUserAppDataPath & "\" & "configurazione.txt")

            Dim i As Integer = 0

            Do While oStreamReader.Peek >= 0

                i = i + 1

                Select Case i

                    Case 1

                        oStreamReader.ReadLine()

                    Case 2

                        PathConfig = oStreamReader.ReadLine()

                    Case 3

                        Exit Do

                End Select

            Loop
            oStreamReader.Close()
        Catch ex As Exception

        End Try


        Return PathConfig

    End Function
    ''' <summary>
    ''' Runs off the UI thread. It fetches each invoice XML by UID, turns it into a CSV line and
    ''' appends it to a new file under v_pathxml\CSV. The file name carries the start time as day,
    ''' month, year, then hours, minutes, seconds, so two exports only share a file if they start in
    ''' the same second.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim percorso_csv As String = v_pathxml & "\CSV"
        If Not System.IO.Directory.Exists(percorso_csv) Then
            System.IO.Directory.CreateDirectory(percorso_csv)
        End If
        Dim Nome_file_csv As String = "FatturePassive_" & Now.ToString("ddMMyyyy") & Now.ToString("HHmmss") & ".csv"
        Dim percorso_file_csv As String = percorso_csv & "\" & Nome_file_csv
        Dim lista_uid As New List(Of String)
        Dim lista_data As New List(Of String)
        ' UID and date lists are built in parallel, so index numero_UID pairs each UID with its
        ' own receipt date.
        For Each UID_data As List(Of String) In CType(e.Argument, List(Of List(Of String)))
            lista_uid.Add(UID_data(0))
            lista_data.Add(UID_data(1))
        Next
        For numero_UID = 0 To lista_uid.Count - 1
            Dim v_uid As String = lista_uid(numero_UID)
            Dim Data_ricezione As String = lista_data(numero_UID)
            Dim xml() As String = UID_a_xml(v_uid)
            Dim nome_file_xml As String = xml(0)
            Dim contenuto_xml As String = xml(1)
            Dim riga_csv As String = xml_a_csv(nome_file_xml, contenuto_xml, Data_ricezione)
            ' Lines are appended one at a time. If a download or parse throws, the lines already
            ' written stay in the file, the remaining invoices are skipped, and the error reaches
            ' RunWorkerCompleted.
            System.IO.File.AppendAllText(percorso_file_csv, riga_csv & vbCrLf)
            ' Progress reports the 1-based count of invoices done, so the last report equals
            ' args.Count, the bar's max.
            BackgroundWorker1.ReportProgress(numero_UID + 1)

        Next
        e.Result = percorso_file_csv


    End Sub

    ''' <summary>
    ''' Returns a two-element array: the service's file name, then the XML bytes decoded as UTF-8. A
    ''' leading byte order mark survives as a U+FEFF character.
    ''' </summary>
    Private Function UID_a_xml(UID As String) As String()

        Dim v_ft_xml As WsFat.objFile = proxy.getFatturaByUid(UID, True)

        Dim Risultato As New List(Of String)
        Risultato.Add(v_ft_xml.nomefile)
        Risultato.Add(System.Text.Encoding.UTF8.GetString(v_ft_xml.dati))

        Return Risultato.ToArray

    End Function

    ''' <summary>
    ''' Runs on the UI thread after DoWork ends. e.Result is read only when no error occurred,
    ''' because reading it after a failure throws.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            MsgBox("Errore durante l'export" & vbCr & e.Error.Message, MsgBoxStyle.Critical, "Export fatture passive")
            Exit Sub
        End If
        MsgBox("Il file " & CStr(e.Result) & " è stato creato con successo!", MsgBoxStyle.Information, "Export fatture passive")
    End Sub
End Class
