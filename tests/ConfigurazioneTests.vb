Imports System.Xml
Imports FatElettronica

Public Class ConfigurazioneTests

    ''' <summary>
    ''' Comune is the folder shared by accounts that have none of their own; Beta is given
    ''' explicitly to two of the rows below.
    ''' </summary>
    Private Shared ReadOnly Comune As String = Path.Combine(Path.GetTempPath(), "fe_conf")
    Private Shared ReadOnly Beta As String = Path.Combine(Path.GetTempPath(), "fe_conf_beta")

    <Fact>
    Public Sub ConfermaSalvaGliAccountELaConfigurazione()
        ' Both folders are emptied and recreated, so the INVIATI checks at the end can only pass
        ' if confirming created those subfolders again.
        For Each d In {Comune, Beta}
            If Directory.Exists(d) Then Directory.Delete(d, True)
            Directory.CreateDirectory(d)
        Next
        ' Removing the file and clearing the stored XML and v_pathcomune leaves no configuration
        ' from an earlier test for the program to find.
        File.Delete(Path.Combine(Application.LocalUserAppDataPath, "configurazione.txt"))
        FatElettronica.My.MySettings.Default.config = ""
        v_pathcomune = Nothing
        Ui.Run(Sub()
                   ' A first start, with no configurazione.txt, opens the configuration from the main window.
                   Dim frm = FatElettronica.My.MyProject.Forms.FrmConfigurazione
                   ' The form is filled and confirmed from its Shown handler because the main
                   ' window opens it inside menu.Show, so the test has no other point at which to
                   ' act on it.
                   AddHandler frm.Shown, Sub()
                                             frm.ProdTextBox.Text = "ACME"
                                             frm.PathLabel.Text = Comune
                                             ' Grid columns are company name, number, password and
                                             ' an optional folder; this row has no folder, so it
                                             ' is expected to take Comune.
                                             frm.DataGridView1.Rows.Add("ACME S.r.l.", "01234567890", "AcmeProva2026")
                                             frm.DataGridView1.Rows.Add("Beta", "11111111111", "x", Beta)
                                             ' A number with a space is kept as typed.
                                             frm.DataGridView1.Rows.Add("Gamma", "333 33", "z", Beta)
                                             ' A row with no company name is skipped.
                                             frm.DataGridView1.Rows.Add(Nothing, "22222222222", "y")
                                             ' Confirming is expected to store the XML, write
                                             ' configurazione.txt, back up the old settings and
                                             ' close the form, as the checks after Ui.Run show.
                                             frm.BtConferma.PerformClick()
                                         End Sub
                   Dim menu = FatElettronica.My.MyProject.Forms.FrmMenu
                   ' Risponditore answers with OK any message box raised while the main window and
                   ' the nested configuration form run.
                   Using msg As New Risponditore
                       menu.Show()
                   End Using
                   Assert.False(frm.Visible)
                   ' The account with no folder of its own connects to the common one, without a restart.
                   Assert.Equal(Comune, CType(menu.ConnettiToolStripMenuItem.DropDownItems(0).Tag, utente_psw).path)
                   ' Disposing the default instance makes My.Forms build a new one, so the
                   ' reopened form reads the saved settings back, not the grid left in memory.
                   frm.Dispose()
                   Dim riaperto = FatElettronica.My.MyProject.Forms.FrmConfigurazione
                   riaperto.Show()
                   ' Index 2 is the third saved row, so the nameless row left no entry that would
                   ' shift the order.
                   Assert.Equal("333 33", riaperto.DataGridView1.Rows(2).Cells(1).Value)
               End Sub)
        Dim config As New XmlDocument
        config.LoadXml(FatElettronica.My.MySettings.Default.config)
        ' Element names are the number with an IT prefix, in grid order; a space cannot stand in
        ' an XML name, so XmlConvert.DecodeName is needed to read "333 33" back.
        Assert.Equal({"IT01234567890", "IT11111111111", "IT333 33"}, config("config").ChildNodes.Cast(Of XmlNode)().Select(Function(n) XmlConvert.DecodeName(n.Name)))
        Assert.Equal("AcmeProva2026", config("config")("IT01234567890")("Psw").InnerText)
        Assert.Equal(Beta, config("config")("IT11111111111")("Path").InnerText)
        ' configurazione.txt holds two lines: the producer code, then the common folder.
        Assert.Equal({"ACME", Comune}, File.ReadAllLines(Path.Combine(Application.LocalUserAppDataPath, "configurazione.txt")))
        ' At least one timestamped backup of the stored XML is written in the user's data folder.
        Assert.NotEmpty(Directory.GetFiles(Application.LocalUserAppDataPath, "config_bak_*.xml"))
        Assert.True(Directory.Exists(Path.Combine(Comune, "INVIATI")))
        Assert.True(Directory.Exists(Path.Combine(Beta, "INVIATI")))
    End Sub

    <Fact>
    Public Sub LaConfigurazioneSalvataTornaNellaGriglia()
        ' The first account has no Path element and the second has one, so both cases of the
        ' folder column are covered.
        Configura("ACME", Comune, "<config><IT01234567890><RagSoc>Acme S.r.l.</RagSoc><Psw>pw1</Psw></IT01234567890>" &
                  "<IT11111111111><RagSoc>Beta</RagSoc><Psw>pw2</Psw><Path>" & Beta & "</Path></IT11111111111></config>")
        Ui.Run(Sub()
                   Dim frm = FatElettronica.My.MyProject.Forms.FrmConfigurazione
                   frm.Show()
                   Assert.Equal("ACME", frm.ProdTextBox.Text)
                   Assert.Equal(Comune, frm.PathLabel.Text)
                   Dim acme = frm.DataGridView1.Rows(0)
                   Assert.Equal("01234567890", acme.Cells(1).Value)
                   Assert.Equal("pw1", acme.Cells(2).Value)
                   ' With no folder of its own the account shows the common one.
                   Assert.Equal(Comune, acme.Cells(3).Value)
                   Assert.Equal(Beta, frm.DataGridView1.Rows(1).Cells(3).Value)
                   ' Names are upper-cased on screen only.
                   Assert.Equal("Acme S.r.l.", acme.Cells(0).Value)
                   ' Value keeps the stored text, while FormattedValue is what the cell displays.
                   Assert.Equal("ACME S.R.L.", acme.Cells(0).FormattedValue)
                   ' Cancelling the folder dialog keeps the common folder, whatever the dialog held.
                   frm.FolderBrowserDialog1.SelectedPath = Beta
                   ' With Risposta set to Cancel, Risponditore closes the folder dialog as
                   ' cancelled, so the preset SelectedPath must not reach the label.
                   Using msg As New Risponditore With {.Risposta = DialogResult.Cancel}
                       frm.Bt_path.PerformClick()
                   End Using
                   Assert.Equal(Comune, frm.PathLabel.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub UnaConfigurazioneDelVecchioFormatoVieneConvertita()
        ' In the old format each account element holds only the password as text, with no RagSoc,
        ' Psw or Path children.
        Configura("ACME", Comune, "<config><IT01234567890>pw1</IT01234567890><IT11111111111>pw2</IT11111111111></config>")
        Ui.Run(Sub()
                   Using msg As New Risponditore
                       Dim frm = FatElettronica.My.MyProject.Forms.FrmMenu
                       frm.Show()
                       Dim voci = frm.ConnettiToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem)().ToList()
                       ' Converted accounts get placeholder names numbered from 1, in document
                       ' order.
                       Assert.Equal({"Ragione sociale 1", "Ragione sociale 2"}, voci.Select(Function(v) v.Text))
                       Dim acme = CType(voci(0).Tag, utente_psw)
                       Assert.Equal("pw1", acme.psw)
                       Assert.Equal(Comune, acme.path)
                   End Using
               End Sub)
        ' The conversion is written back to the settings, so the second account now has separate
        ' RagSoc and Psw elements.
        Dim config As New XmlDocument
        config.LoadXml(FatElettronica.My.MySettings.Default.config)
        Assert.Equal("Ragione sociale 2", config("config")("IT11111111111")("RagSoc").InnerText)
        Assert.Equal("pw2", config("config")("IT11111111111")("Psw").InnerText)
    End Sub

End Class
