Imports FatElettronica

Public Class ServizioTests

    ''' <summary>
    ''' Shows the main window with the stand-in's ACME account and clicks its item under
    ''' Servizio > Connetti, as a user does.
    ''' </summary>
    Public Shared Function Connetti(password As String, cartella As String) As FrmMenu
        ' The only account's own Path equals the common folder, so v_pathxml is the same whichever
        ' of the two folders the program picks.
        Configura("ACME", cartella, "<config><IT01234567890><RagSoc>ACME S.r.l.</RagSoc><Psw>" & password & "</Psw><Path>" & cartella & "</Path></IT01234567890></config>")
        Dim frm = FatElettronica.My.MyProject.Forms.FrmMenu
        frm.Show()
        ' Item 0 is that single account; DoEvents runs the queued messages that the click leaves
        ' behind before the caller asserts.
        frm.ConnettiToolStripMenuItem.DropDownItems(0).PerformClick()
        Application.DoEvents()
        Return frm
    End Function

    <Fact>
    Public Sub ConnettiApreLaSessioneEPrendeIFlussiDelProduttore()
        Ui.Run(Sub()
                   Using msg As New Risponditore
                       Dim frm = Connetti("AcmeProva2026", "/tmp/fe_acme")
                       ' Assert.True with a message is used so that, on failure, the texts of all
                       ' message boxes shown so far explain why the connection failed.
                       Assert.True(frm.ToolStripStatusLabel2.Text = " wsACME-01234567890", String.Join("|", msg.Testi))
                       ' The producer name joins the producer code and the number with a hyphen,
                       ' and the status label shows it after " ws".
                       Assert.Equal("ACME-01234567890", v_produttore)
                       Assert.Equal("/tmp/fe_acme", v_pathxml)
                       ' The flow whose path holds "import" is skipped.
                       Assert.Equal("CA-B2B12-ACME-01234567890", AliasFlusso)
                       Assert.Equal("CA-PA12-ACME-01234567890", AliasFlussoPA)
                       ' A company without flows keeps none of the previous one's.
                       Configura("ACME", "/tmp/fe_acme", "<config><IT03333333333><RagSoc>ACME Tre</RagSoc><Psw>AcmeTre2026</Psw></IT03333333333></config>")
                       ' leggi rebuilds the Connetti items from the new settings, so item 0 is now
                       ' the company without flows.
                       frm.leggi()
                       frm.ConnettiToolStripMenuItem.DropDownItems(0).PerformClick()
                       Assert.Equal(" wsACME-03333333333", frm.ToolStripStatusLabel2.Text)
                       ' Both aliases must be empty strings rather than the values kept from the
                       ' previous connection.
                       Assert.Equal("", AliasFlusso)
                       Assert.Equal("", AliasFlussoPA)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub UnaPasswordErrataLasciaNonConnesso()
        Ui.Run(Sub()
                   Using msg As New Risponditore
                       Dim frm = Connetti("sbagliata", "/tmp/fe_acme")
                       ' The last message box must report the failed connection.
                       Assert.StartsWith("Errore di Connessione", msg.Testi.Last())
                       Assert.Equal(" Non Connesso", frm.ToolStripStatusLabel2.Text)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub InvioFattureInviaLeBuoneELasciaLaErrata()
        ' The folder starts empty except for INVIATI, one valid invoice copied from the test data
        ' and one file that is not an invoice.
        Dim cartella = Path.Combine(Path.GetTempPath(), "fe_invio")
        If Directory.Exists(cartella) Then Directory.Delete(cartella, True)
        Directory.CreateDirectory(Path.Combine(cartella, "INVIATI"))
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "IT01234567890_T0001.xml"), Path.Combine(cartella, "IT01234567890_T0001.xml"))
        File.WriteAllText(Path.Combine(cartella, "errata.xml"), "non è una fattura")
        Ui.Run(Sub()
                   ' Risposta Yes accepts the confirmation that the send asks for.
                   Using msg As New Risponditore With {.Risposta = DialogResult.Yes}
                       Dim frm = Connetti("AcmeProva2026", cartella)
                       frm.InvioFattureToolStripMenuItem.PerformClick()
                       ' The progress closes with the last file; the log is written after it.
                       Attendi(Function() Not frm.BackgroundWorker1.IsBusy)
                       ' The confirmation is the last message box, so no further box was opened
                       ' while files were sent.
                       Assert.Equal("Confermi invio fatture?", msg.Testi.Last())
                   End Using
               End Sub)
        ' The sent invoice is moved into INVIATI, while the file that failed stays where it was.
        Assert.True(File.Exists(Path.Combine(cartella, "INVIATI", "IT01234567890_T0001.xml")))
        Assert.False(File.Exists(Path.Combine(cartella, "IT01234567890_T0001.xml")))
        Assert.True(File.Exists(Path.Combine(cartella, "errata.xml")))
        ' The newest FE_*.txt in the temp folder is taken as the log of this run.
        Dim log = New DirectoryInfo(Path.GetTempPath()).GetFiles("FE_*.txt").OrderBy(Function(f) f.LastWriteTime).Last()
        Dim testo = File.ReadAllText(log.FullName)
        Assert.Contains("IT01234567890_T0001.xml - Inviato con successo.", testo)
        Assert.Contains("errata.xml - ", testo)
        Assert.DoesNotContain("errata.xml - Inviato", testo)
        ' The log must have been handed to the system to open, as recorded in the Aperti file.
        Assert.Contains(log.FullName, File.ReadAllLines(Aperti))
    End Sub

End Class
