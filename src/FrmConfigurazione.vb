' Edits a per-user list of accounts and a base folder, and stores them in two places. The accounts
' are XML in the config user setting, with one element per VAT number holding RagSoc, Psw and Path
' children. The company code and the base folder are the first two lines of configurazione.txt in
' the local app-data folder. Loading reads the text file, then leggi_piva fills the grid from the
' setting; BtConferma rebuilds the XML from the grid, saves it with a timestamped backup, rewrites
' the text file, sets shared variables and creates INVIATI folders.
Imports System.IO
Imports System.Xml
Imports System.Text

Public Class FrmConfigurazione

    ''' <summary>
    ''' Reads at most the first two lines. A missing or unreadable file is ignored, so the fields
    ''' keep their designer values, and the grid is filled from the setting either way.
    ''' </summary>
    Private Sub FrmConfigurazione_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            Dim sr As New StreamReader(Application.LocalUserAppDataPath & "\configurazione.txt")
            Dim n As Integer = 0

            Do While sr.Peek >= 0
                n += 1
                Select Case n
                    Case 1
                        ProdTextBox.Text = sr.ReadLine()
                    Case 2
                        PathLabel.Text = sr.ReadLine()
                    Case 3
                        ' The third line ends the loop without being read, so any later lines are
                        ' ignored.
                        Exit Do
                End Select
            Loop
            sr.Close()

        Catch ex As Exception

        End Try

        leggi_piva()

    End Sub

    Private Sub BtCancel_Click(sender As Object, e As EventArgs) Handles BtCancel.Click


        Me.Close()


    End Sub

    ''' <summary>
    ''' Rebuilds the grid from My.Settings.config, with column 0 RagSoc, 1 VAT number, 2 Psw and 3
    ''' folder. Children are read by position, not by name, so the RagSoc, Psw, Path order that
    ''' BtConferma writes must be kept.
    ''' </summary>
    Public Sub leggi_piva()

        Dim a_doc As New System.Xml.XmlDocument
        a_doc.XmlResolver = Nothing


        Try
            a_doc.LoadXml(My.Settings.config)
        Catch ex As Exception
            ' An empty or malformed setting returns before the grid is cleared, so the grid keeps
            ' whatever rows it already had.
            Exit Sub
        End Try

        Dim n As Integer = 0


        DataGridView1.Rows.Clear()
        ' n counts the rows added since the clear, so Rows(n) is always the row just added.
        For Each el As XmlNode In a_doc("config").ChildNodes

            DataGridView1.Rows.Add()
            ' Element names are "IT" plus the VAT number, encoded where it holds characters a name
            ' can't, so the first two characters are dropped: "IT01234567890" shows as "01234567890".
            DataGridView1.Rows(n).Cells(1).Value = Mid(XmlConvert.DecodeName(el.Name()), 3)
            DataGridView1.Rows(n).Cells(0).Value = el.ChildNodes(0).InnerText
            DataGridView1.Rows(n).Cells(2).Value = el.ChildNodes(1).InnerText

            ' The node list gives Nothing past its end, so an entry with only two children, as
            ' importa_settings writes, shows the base folder. An empty Path element from a save
            ' still exists and shows as an empty folder.
            If IsNothing(el.ChildNodes(2)) Then
                DataGridView1.Rows(n).Cells(3).Value = PathLabel.Text
                DataGridView1.Rows(n).Cells(3).ToolTipText = PathLabel.Text
            Else
                DataGridView1.Rows(n).Cells(3).Value = el.ChildNodes(2).InnerText
                DataGridView1.Rows(n).Cells(3).ToolTipText = el.ChildNodes(2).InnerText
            End If
            n += 1



        Next



    End Sub

    ''' <summary>
    ''' Saves in a fixed order: the setting, a backup, the text file, the shared variables, then the
    ''' folders. Rows whose name cell is Nothing are skipped both here and in the folder loop below.
    ''' </summary>
    Private Sub BtConferma_Click(sender As Object, e As EventArgs) Handles BtConferma.Click

        Dim p_int As Integer
        Dim sBuilder As New StringBuilder()
        Dim xmlout As XmlWriter = XmlWriter.Create(sBuilder)
        'write opening tag  
        xmlout.WriteStartDocument(True)
        xmlout.WriteStartElement("config")
        For p_int = 0 To DataGridView1.RowCount - 1
            If IsNothing(DataGridView1.Rows(p_int).Cells(0).Value) Then
                Continue For
            End If
            'write tag and value  
            xmlout.WriteStartElement(XmlConvert.EncodeLocalName("IT" & DataGridView1.Rows(p_int).Cells(1).Value))
            xmlout.WriteStartElement("RagSoc")
            xmlout.WriteString(DataGridView1.Rows(p_int).Cells(0).Value)
            xmlout.WriteEndElement()
            xmlout.WriteStartElement("Psw")
            xmlout.WriteString(DataGridView1.Rows(p_int).Cells(2).Value)
            xmlout.WriteEndElement()
            xmlout.WriteStartElement("Path")
            ' An empty cell writes an empty Path element, which a later load shows as an empty
            ' folder rather than the base one.
            xmlout.WriteString(DataGridView1.Rows(p_int).Cells(3).Value)
            xmlout.WriteEndElement()
            xmlout.WriteEndElement()
        Next
        'close  
        xmlout.WriteEndElement()
        xmlout.WriteEndDocument()
        xmlout.Close()


        My.Settings.config = sBuilder.ToString
        My.Settings.Save()



        salva_config(sBuilder.ToString)

        Try
            Dim config_file As String = Application.LocalUserAppDataPath & "\configurazione.txt"
            ' Creating and closing the file first truncates it, so the appends below start from
            ' nothing. Only steps 1 and 2 write a line.
            System.IO.File.Create(config_file).Close()
            For p_int = 1 To 3

                Select Case p_int
                    Case 1
                        System.IO.File.AppendAllText(config_file, ProdTextBox.Text & vbCrLf)
                    Case 2
                        System.IO.File.AppendAllText(config_file, PathLabel.Text & vbCrLf)
                End Select

            Next

        Catch ex As Exception
            MsgBox("Impossibile salvare la configurazione", MsgBoxStyle.Critical, "Configurazione")
        End Try

        v_azienda = ProdTextBox.Text
        v_pathcomune = PathLabel.Text
        ' Only this copy is trimmed, so " ABC " gives "wsABC-" while v_azienda keeps the spaces.
        ws_azienda = "ws" & v_azienda.trim & "-"

        Dim pathradice


        pathradice = PathLabel.Text
        ' Errors from creating the folder are swallowed, and CreateDirectory leaves an existing
        ' folder as it is.
        Try

            My.Computer.FileSystem.CreateDirectory(pathradice & "\INVIATI")

        Catch ex As Exception

        End Try

        For p_int = 0 To DataGridView1.RowCount - 1


            If IsNothing(DataGridView1.Rows(p_int).Cells(0).Value) Then
                Continue For
            End If

            Dim pathradice_temp As String = DataGridView1.Rows(p_int).Cells(3).Value
            ' An account without its own folder uses the base one, made above.
            If pathradice_temp = "" Then Continue For

            Try

                My.Computer.FileSystem.CreateDirectory(pathradice_temp & "\INVIATI")

            Catch ex As Exception

            End Try

        Next



        Me.Close()

    End Sub

    ''' <summary>
    ''' The name carries the date and time to the minute, so two saves in the same minute overwrite
    ''' one backup. A failure only warns, and the save carries on.
    ''' </summary>
    Public Sub salva_config(str_conf As String)


        Try
            Dim bak_file As String = Application.LocalUserAppDataPath & "\config_bak_" & Now.ToString("ddMMyyyy_HHmm") & ".xml"

            System.IO.File.WriteAllText(bak_file, str_conf)
        Catch ex As Exception
            MsgBox("Impossibile salvare una copia di backup", MsgBoxStyle.Critical, "Configurazione")
        End Try

    End Sub

    Private Sub Bt_path_Click(sender As Object, e As EventArgs) Handles Bt_path.Click



        ' Cancelling keeps the base folder as it was.
        If FolderBrowserDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        Dim path_radice As String = FolderBrowserDialog1.SelectedPath

        ' A confirmed dialog can still return an empty path; in that case the old base folder is
        ' kept.
        If path_radice = "" Then

            MsgBox("Nessuna cartella selezionata, impossibile proseguire", MsgBoxStyle.Critical, "Configurazione")
            Exit Sub

        End If

        PathLabel.Text = path_radice
        ToolTip1.SetToolTip(PathLabel, path_radice)

    End Sub

    Private Sub PathLabel_MouseHover(sender As Object, e As EventArgs) Handles PathLabel.MouseHover


    End Sub

    Private Sub PathLabel_MouseUp(sender As Object, e As MouseEventArgs) Handles PathLabel.MouseUp


    End Sub

    ''' <summary>
    ''' Only clicks on the folder column of a row that has a name open the picker; the header has
    ''' row index -1.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick


        If e.ColumnIndex = 3 And e.RowIndex >= 0 Then
            If IsNothing(DataGridView1.Rows(e.RowIndex).Cells(0).Value) Then
                Exit Sub
            End If

            Dim dialog As System.Windows.Forms.DialogResult


            ' The picker starts at v_pathcomune, which BtConferma sets from the base folder, or
            ' else at the desktop. Cancelling leaves the cell unchanged.
            If v_pathcomune <> "" Then
                FolderBrowserDialog1.SelectedPath = v_pathcomune
                dialog = FolderBrowserDialog1.ShowDialog

            Else

                FolderBrowserDialog1.SelectedPath = My.Computer.FileSystem.SpecialDirectories.Desktop
                dialog = FolderBrowserDialog1.ShowDialog

            End If

            Dim path_radice As String = FolderBrowserDialog1.SelectedPath


            If dialog = Windows.Forms.DialogResult.OK Then
                DataGridView1.Rows(e.RowIndex).Cells(3).Value = path_radice
                DataGridView1.Rows(e.RowIndex).Cells(3).ToolTipText = path_radice

            End If

        End If


    End Sub

    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting


        ' Only the displayed text is uppercased; the stored value, and so the saved RagSoc, keeps
        ' its case. Nothing equals "" in VB, so empty cells are skipped.
        If e.ColumnIndex = 0 And e.Value <> "" Then
            e.Value = e.Value.ToString.ToUpper
        End If

    End Sub


    ''' <summary>
    ''' Rewrites the setting from an XML file with the same layout. Each element name is copied as
    ''' it stands, with RagSoc and Psw only, so Path is dropped and leggi_piva later falls back to
    ''' the base folder. The grid is not reloaded here.
    ''' </summary>
    Private Function importa_settings(indirizzo As String) As Boolean

        If IO.File.Exists(indirizzo) Then

            Try


                Dim a_doc As New System.Xml.XmlDocument
                a_doc.XmlResolver = Nothing
                a_doc.Load(indirizzo)

                Dim sBuilder As New StringBuilder()
                Dim xmlout As XmlWriter = XmlWriter.Create(sBuilder)

                xmlout.WriteStartDocument(True)
                xmlout.WriteStartElement("config")

                For Each el As XmlNode In a_doc("config").ChildNodes

                    Dim nome As String = el.Name
                    Dim psw As String = el.ChildNodes(1).InnerText
                    Dim ragsoc As String = el.ChildNodes(0).InnerText

                    xmlout.WriteStartElement(nome)
                    xmlout.WriteStartElement("RagSoc")
                    xmlout.WriteString(ragsoc)
                    xmlout.WriteEndElement()
                    xmlout.WriteStartElement("Psw")
                    xmlout.WriteString(psw)
                    xmlout.WriteEndElement()
                    xmlout.WriteEndElement()

                Next

                xmlout.WriteEndElement()
                xmlout.WriteEndDocument()
                xmlout.Close()

                My.Settings.config = sBuilder.ToString
                My.Settings.Save()


            Catch ex As Exception
                MsgBox("Impossibile importare gli account", MsgBoxStyle.Critical, "Importazione configurazione")
            End Try

        End If

    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        ' The dialog opens one level above the app-data folder where salva_config writes its
        ' backups.
        OpenFileDialog1 = New OpenFileDialog() With {
            .Filter = "File di backup|*.xml",
            .Title = "Importa configurazione",
            .InitialDirectory = IO.Directory.GetParent(Application.LocalUserAppDataPath).ToString
        }
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            Dim file_selezionato As String = OpenFileDialog1.FileName

            ' The import runs only when configurazione.txt sits beside the chosen file. The copy
            ' overwrites the local one, and the XML is still imported if the copy fails.
            If System.IO.File.Exists(IO.Directory.GetParent(file_selezionato).ToString & "\configurazione.txt") Then

                Try
                    System.IO.File.Copy(IO.Directory.GetParent(file_selezionato).ToString & "\configurazione.txt", Application.LocalUserAppDataPath & "\configurazione.txt", True)
                Catch ex As Exception
                    MsgBox("Impossibile copiare il file di configurazione." & vbCrLf & ex.Message, MsgBoxStyle.Critical, "Importazione configurazione")
                End Try


                Me.importa_settings(file_selezionato)

            Else


            End If

        End If


    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
