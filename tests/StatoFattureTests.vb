Imports FatElettronica

Public Class StatoFattureTests

    ''' <summary>Connects to the stand-in's ACME account and opens Stato Fatture on a range.</summary>
    Private Shared Function Elenca(passive As Boolean, dal As Date, al As Date) As FrmStatoFt
        ' The list needs a connected account, so the connection is made first, with the same
        ' folder the export test cleans.
        ServizioTests.Connetti("AcmeProva2026", "/tmp/fe_acme")
        Dim frm = FatElettronica.My.MyProject.Forms.FrmStatoFt
        frm.Show()
        frm.DallaData.Value = dal
        frm.AllaData.Value = al
        ' Both radio buttons are set explicitly, so the choice does not depend on which one the
        ' form checks by default.
        frm.RbPassive.Checked = passive
        frm.RbAttive.Checked = Not passive
        frm.BtConferma.PerformClick()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>
    ''' Rows are found by the number in column 0; Single throws if no row, or more than one, has
    ''' that number.
    ''' </summary>
    Private Shared Function Riga(frm As FrmStatoFt, numero As String) As DataGridViewRow
        Return frm.DataGridView1.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = numero)
    End Function

    <Fact>
    Public Sub LeFattureAttiveDelPeriodoConStatoEDescrizione()
        Ui.Run(Sub()
                   Using msg As New Risponditore
                       ' Active invoices over one month; column 1 shows the date, 2 the status
                       ' code, 3 its description, and 4 and 5 take clicks.
                       Dim frm = Elenca(False, #12/1/2026#, #12/31/2026#)
                       Dim numeri = frm.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToList()
                       Assert.Contains("FT-2026-118", numeri)
                       ' An invoice dated outside the range must not be listed.
                       Assert.DoesNotContain("FT-2026-041", numeri)
                       Dim accettata = Riga(frm, "FT-2026-118")
                       Assert.Equal("01/12/2026", accettata.Cells(1).Value)
                       Assert.Equal("ACCEPT", accettata.Cells(2).Value)
                       ' An accepted status is also shown in green.
                       Assert.Equal(Drawing.Color.Green, accettata.Cells(2).Style.ForeColor)
                       Assert.Equal("Documento accettato", accettata.Cells(3).Value)
                       Assert.Equal("Notifica di scarto", Riga(frm, "FT-2026-119").Cells(3).Value)
                       Assert.Equal("Data", frm.DataGridView1.Columns(1).HeaderText)
                       ' The header leaves room for the rows.
                       Assert.InRange(frm.DataGridView1.ColumnHeadersHeight, 1, frm.DataGridView1.ClientSize.Height \ 2)
                       ' Export applies only to passive invoices, so the button is disabled for
                       ' the active list.
                       Assert.False(frm.btExportFatturePassive.Enabled)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub LeFatturePassiveConLaDataDiRicezione()
        Ui.Run(Sub()
                   Using msg As New Risponditore
                       Dim frm = Elenca(True, #12/1/2026#, #12/31/2026#)
                       ' The count is exactly the invoices found, so the grid adds no empty new
                       ' row.
                       Assert.Equal(2, frm.DataGridView1.Rows.Count)
                       Assert.Equal("La fattura è stata approvata da un utente.", Riga(frm, "V-2026/8841").Cells(3).Value)
                       ' For passive invoices column 1 is the date of reception, as its header
                       ' says.
                       Assert.Equal("11/12/2026", Riga(frm, "V-2026/8841").Cells(1).Value)
                       Assert.StartsWith("La fattura passiva è stata ricevuta", CStr(Riga(frm, "12/2026").Cells(3).Value))
                       Assert.Equal("Data Ricezione", frm.DataGridView1.Columns(1).HeaderText)
                       Assert.True(frm.btExportFatturePassive.Enabled)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub UnPeriodoSenzaFattureLoDice()
        Ui.Run(Sub()
                   Using msg As New Risponditore
                       Dim frm = Elenca(False, #1/1/2025#, #1/31/2025#)
                       ' An empty range ends with a message box and leaves the grid with no rows.
                       Assert.Equal("Nessuna Fattura trovata", msg.Testi.Last())
                       Assert.Equal(0, frm.DataGridView1.Rows.Count)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub LEsitoScriveLoStatoEApreIlFile()
        Ui.Run(Sub()
                   Using msg As New Risponditore
                       Dim frm = Elenca(False, #12/1/2026#, #12/31/2026#)
                       For Each numero In {"FT-2026-118", "FT-2026-119"}
                           ' The private CellClick handler is called with column 4 and the row's
                           ' index, as a click on the outcome cell would call it.
                           Chiama(frm, "dataGridView1_CellClick", frm.DataGridView1, New DataGridViewCellEventArgs(4, Riga(frm, numero).Index))
                       Next
                       Dim accettata = Path.Combine(Path.GetTempPath(), "Esito_FT_FT-2026-118.txt")
                       ' Each outcome is written to Esito_FT_ plus the number plus .txt in the
                       ' temp folder: a heading with number and date, a blank line, then the text.
                       Assert.Equal("ESITO INVIO FATTURA N. FT-2026-118 DEL 01/12/2026" & vbCrLf & vbCrLf & "Documento Accettato", File.ReadAllText(accettata))
                       Assert.EndsWith("Notifica di scarto del Sistema di Interscambio", File.ReadAllText(Path.Combine(Path.GetTempPath(), "Esito_FT_FT-2026-119.txt")))
                       ' The outcome file is handed to the system to open.
                       Assert.Contains(accettata, File.ReadAllLines(Aperti))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub LExportScriveUnaRigaPerFatturaPassiva()
        ' The CSV folder sits inside the account's folder and is deleted so that the export must
        ' create it.
        Dim cartellaCsv = "/tmp/fe_acme/CSV"
        If Directory.Exists(cartellaCsv) Then Directory.Delete(cartellaCsv, True)
        Ui.Run(Sub()
                   Using msg As New Risponditore
                       Dim frm = Elenca(True, #12/1/2026#, #12/31/2026#)
                       frm.btExportFatturePassive.PerformClick()
                       ' The export finishes in the background, so the test waits until its
                       ' closing message appears.
                       Attendi(Function() msg.Testi.Any(Function(t) t.StartsWith("Il file ")))
                       ' The path is joined with a backslash, whatever the system's own separator
                       ' is.
                       Assert.StartsWith("Il file /tmp/fe_acme\CSV\FatturePassive_", msg.Testi.Last())
                       Assert.EndsWith(".csv è stato creato con successo!", msg.Testi.Last())
                   End Using
               End Sub)
        ' Each line is one passive invoice, its fields split on semicolons.
        Dim righe = File.ReadAllLines(Directory.GetFiles(cartellaCsv, "FatturePassive_*.csv").Single()).Select(Function(r) r.Split(";"c)).ToList()
        Assert.Equal(2, righe.Count)
        Dim legale = righe.Single(Function(c) c(0) = "IT09876543210_00R01.xml")
        ' File name, 20 fields of the header and the document, 10 summary blocks of 7, the reception date.
        Assert.Equal(1 + 20 + 70 + 1, legale.Length)
        ' The two fields after the file name are the country code and the number that also begin
        ' the file name.
        Assert.Equal({"IT", "09876543210"}, legale.Skip(1).Take(2))
        ' Field 14 holds the document number and field 15 the amount, with a point as the decimal
        ' separator.
        Assert.Equal("12/2026", legale(14))
        Assert.Equal("200.00", legale(15))
        ' The last field is the date of reception, written year-month-day.
        Assert.Equal("2026-12-04", legale.Last())
        ' An export that fails says so and closes its progress.
        Directory.Delete(cartellaCsv, True)
        ' A file where the CSV folder should be makes the folder impossible to create, so the
        ' export fails.
        File.WriteAllText(cartellaCsv, "")
        ' The file is removed even if the assertions fail, so it cannot break later exports.
        Try
            Ui.Run(Sub()
                       Using msg As New Risponditore
                           Elenca(True, #12/1/2026#, #12/31/2026#).btExportFatturePassive.PerformClick()
                           Assert.StartsWith("Errore durante l'export", msg.Testi.Last())
                       End Using
                   End Sub)
        Finally
            File.Delete(cartellaCsv)
        End Try
    End Sub

    <Fact>
    Public Sub IlPdfDellaFatturaConISuoiAllegati()
        Dim temp = Path.GetTempPath()
        ' Earlier outputs are deleted so that each check below proves this run wrote the file.
        For Each f In {"IT05555555555_00R02.html", "IT05555555555_00R02.pdf", "DDT_8841.txt", "IT09876543210_00R01.pdf"}
            File.Delete(Path.Combine(temp, f))
        Next
        Ui.Run(Sub()
                   Using msg As New Risponditore
                       Dim frm = Elenca(True, #12/1/2026#, #12/31/2026#)
                       ' A click on column 5 writes the invoice as HTML and as PDF in the temp
                       ' folder, saves its attachments there and opens them.
                       Chiama(frm, "dataGridView1_CellClick", frm.DataGridView1, New DataGridViewCellEventArgs(5, Riga(frm, "V-2026/8841").Index))
                       ' One without attachments.
                       Chiama(frm, "dataGridView1_CellClick", frm.DataGridView1, New DataGridViewCellEventArgs(5, Riga(frm, "12/2026").Index))
                   End Using
               End Sub)
        Dim html = File.ReadAllText(Path.Combine(temp, "IT05555555555_00R02.html"))
        Assert.Contains("V-2026/8841", html)
        Assert.Contains("Cartiera Gamma S.p.A.", html)
        Assert.Contains("115.90", html)
        Dim pdf = Path.Combine(temp, "IT05555555555_00R02.pdf")
        ' A PDF file begins with the four bytes "%PDF".
        Assert.Equal("%PDF", Text.Encoding.ASCII.GetString(File.ReadAllBytes(pdf), 0, 4))
        Dim allegato = Path.Combine(temp, "DDT_8841.txt")
        Assert.StartsWith("Documento di trasporto n. 8841", File.ReadAllText(allegato))
        Assert.Contains(pdf, File.ReadAllLines(Aperti))
        Assert.Contains(allegato, File.ReadAllLines(Aperti))
        ' The invoice without attachments still gets its PDF written and opened.
        Assert.Contains(Path.Combine(temp, "IT09876543210_00R01.pdf"), File.ReadAllLines(Aperti))
    End Sub

End Class
