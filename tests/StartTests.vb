Imports FatElettronica

Public Class StartTests

    <Fact>
    Public Sub LaFinestraPrincipaleSiApreNonConnessaConIDueAccount()
        Ui.Run(Sub()
                   ' The first name holds an escaped ampersand and its Path element is empty; the
                   ' second account has its own folder.
                   Configura("ACME", Path.Combine(Path.GetTempPath(), "fe_start"),
                             "<config><IT01234567890><RagSoc>Acme &amp; C.</RagSoc><Psw>pw1</Psw><Path></Path></IT01234567890>" &
                             "<IT11111111111><RagSoc>Beta</RagSoc><Psw>pw2</Psw><Path>/tmp/beta</Path></IT11111111111></config>")
                   Dim app = FatElettronica.My.MyProject.Application
                   ' OnCreateMainForm is called as the application framework would call it at
                   ' start, and the protected MainForm is then read by reflection to get the form
                   ' it created.
                   Chiama(app, "OnCreateMainForm")
                   Dim frm = Assert.IsType(Of FrmMenu)(GetType(ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(app))
                   Using msg As New Risponditore
                       frm.Show()
                       ' Each command-line argument has a message of its own: here the runner's one, the test assembly.
                       Assert.Equal(Environment.GetCommandLineArgs().Skip(1), msg.Testi)
                   End Using
                   Assert.Equal(" Non Connesso", frm.ToolStripStatusLabel2.Text)
                   Dim voci = frm.ConnettiToolStripMenuItem.DropDownItems
                   Assert.Equal(2, voci.Count)
                   ' An ampersand in a menu item's text marks a mnemonic, so a literal one is
                   ' shown doubled.
                   Assert.Equal("Acme && C.", voci(0).Text)
                   Dim beta = CType(voci(1).Tag, utente_psw)
                   ' user holds the number without the IT prefix.
                   Assert.Equal("11111111111", beta.user)
                   Assert.Equal("/tmp/beta", beta.path)
                   ' v_azienda comes from the first line of configurazione.txt.
                   Assert.Equal("ACME", v_azienda)
                   frm.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub InfoMostraTitoloVersioneECopyright()
        Ui.Run(Sub()
                   Using msg As New Risponditore
                       Dim frm = FatElettronica.My.MyProject.Forms.FrmMenu
                       frm.Show()
                       ' Info shows SplashScreen1 as a fixed-border window titled "Info", not as a
                       ' startup splash.
                       frm.InfoToolStripMenuItem.PerformClick()
                       Dim info = FatElettronica.My.MyProject.Forms.SplashScreen1
                       Assert.True(info.Visible)
                       Assert.Equal("Info", info.Text)
                       Assert.Equal(FormBorderStyle.FixedSingle, info.FormBorderStyle)
                       Assert.Equal("Fattura Elettronica", info.ApplicationTitle.Text)
                       Assert.Equal("Versione 1.0.0.0", info.Version.Text)
                       Assert.Equal("© GALNONIA S.r.l.", info.Copyright.Text)
                   End Using
               End Sub)
    End Sub

End Class
