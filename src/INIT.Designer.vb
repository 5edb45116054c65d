<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class INIT
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Label13 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Me.cmdConnect = New System.Windows.Forms.Button()
        Me.lbConnect = New System.Windows.Forms.Label()
        Me.cmdgetSoggettoProduttoreList = New System.Windows.Forms.Button()
        Me.cmdgetFlussoList = New System.Windows.Forms.Button()
        Me.cmdgetStatoByUid = New System.Windows.Forms.Button()
        Me.cmdgetFatturaByUid = New System.Windows.Forms.Button()
        Me.cmdgetFatturaPDFByUid = New System.Windows.Forms.Button()
        Me.cmdgetListaFatture = New System.Windows.Forms.Button()
        Me.cmdpushSynchronousRemoteItem = New System.Windows.Forms.Button()
        Me.Bt_configurazione = New System.Windows.Forms.Button()
        Me.Orm_dfinMTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Orm_diniMTextBox = New System.Windows.Forms.MaskedTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher()
        Me.FileSystemWatcher2 = New System.IO.FileSystemWatcher()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Label13 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileSystemWatcher2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.ForeColor = System.Drawing.Color.Black
        Label13.Location = New System.Drawing.Point(420, 259)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(59, 15)
        Label13.TabIndex = 218
        Label13.Text = "Alla Data "
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.ForeColor = System.Drawing.Color.Black
        Label16.Location = New System.Drawing.Point(199, 258)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(68, 15)
        Label16.TabIndex = 217
        Label16.Text = "Dalla Data "
        '
        'cmdConnect
        '
        Me.cmdConnect.Location = New System.Drawing.Point(11, 72)
        Me.cmdConnect.Name = "cmdConnect"
        Me.cmdConnect.Size = New System.Drawing.Size(75, 25)
        Me.cmdConnect.TabIndex = 3
        Me.cmdConnect.Text = "Connect"
        Me.cmdConnect.UseVisualStyleBackColor = True
        '
        'lbConnect
        '
        Me.lbConnect.AutoSize = True
        Me.lbConnect.Location = New System.Drawing.Point(99, 71)
        Me.lbConnect.Name = "lbConnect"
        Me.lbConnect.Size = New System.Drawing.Size(16, 13)
        Me.lbConnect.TabIndex = 4
        Me.lbConnect.Text = "..."
        '
        'cmdgetSoggettoProduttoreList
        '
        Me.cmdgetSoggettoProduttoreList.Location = New System.Drawing.Point(11, 116)
        Me.cmdgetSoggettoProduttoreList.Name = "cmdgetSoggettoProduttoreList"
        Me.cmdgetSoggettoProduttoreList.Size = New System.Drawing.Size(161, 23)
        Me.cmdgetSoggettoProduttoreList.TabIndex = 5
        Me.cmdgetSoggettoProduttoreList.Text = "getSoggettoProduttoreList"
        Me.cmdgetSoggettoProduttoreList.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdgetSoggettoProduttoreList.UseVisualStyleBackColor = True
        '
        'cmdgetFlussoList
        '
        Me.cmdgetFlussoList.Location = New System.Drawing.Point(11, 145)
        Me.cmdgetFlussoList.Name = "cmdgetFlussoList"
        Me.cmdgetFlussoList.Size = New System.Drawing.Size(160, 21)
        Me.cmdgetFlussoList.TabIndex = 6
        Me.cmdgetFlussoList.Text = "getFlussoList"
        Me.cmdgetFlussoList.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdgetFlussoList.UseVisualStyleBackColor = True
        '
        'cmdgetStatoByUid
        '
        Me.cmdgetStatoByUid.Location = New System.Drawing.Point(12, 172)
        Me.cmdgetStatoByUid.Name = "cmdgetStatoByUid"
        Me.cmdgetStatoByUid.Size = New System.Drawing.Size(159, 22)
        Me.cmdgetStatoByUid.TabIndex = 7
        Me.cmdgetStatoByUid.Text = "getStatoByUid"
        Me.cmdgetStatoByUid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdgetStatoByUid.UseVisualStyleBackColor = True
        '
        'cmdgetFatturaByUid
        '
        Me.cmdgetFatturaByUid.Location = New System.Drawing.Point(13, 200)
        Me.cmdgetFatturaByUid.Name = "cmdgetFatturaByUid"
        Me.cmdgetFatturaByUid.Size = New System.Drawing.Size(159, 22)
        Me.cmdgetFatturaByUid.TabIndex = 7
        Me.cmdgetFatturaByUid.Text = "getFatturaByUid"
        Me.cmdgetFatturaByUid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdgetFatturaByUid.UseVisualStyleBackColor = True
        '
        'cmdgetFatturaPDFByUid
        '
        Me.cmdgetFatturaPDFByUid.Location = New System.Drawing.Point(13, 228)
        Me.cmdgetFatturaPDFByUid.Name = "cmdgetFatturaPDFByUid"
        Me.cmdgetFatturaPDFByUid.Size = New System.Drawing.Size(159, 22)
        Me.cmdgetFatturaPDFByUid.TabIndex = 7
        Me.cmdgetFatturaPDFByUid.Text = "getFatturaPDFByUid"
        Me.cmdgetFatturaPDFByUid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdgetFatturaPDFByUid.UseVisualStyleBackColor = True
        '
        'cmdgetListaFatture
        '
        Me.cmdgetListaFatture.Location = New System.Drawing.Point(13, 256)
        Me.cmdgetListaFatture.Name = "cmdgetListaFatture"
        Me.cmdgetListaFatture.Size = New System.Drawing.Size(159, 22)
        Me.cmdgetListaFatture.TabIndex = 7
        Me.cmdgetListaFatture.Text = "getListaFatture"
        Me.cmdgetListaFatture.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdgetListaFatture.UseVisualStyleBackColor = True
        '
        'cmdpushSynchronousRemoteItem
        '
        Me.cmdpushSynchronousRemoteItem.Location = New System.Drawing.Point(13, 284)
        Me.cmdpushSynchronousRemoteItem.Name = "cmdpushSynchronousRemoteItem"
        Me.cmdpushSynchronousRemoteItem.Size = New System.Drawing.Size(159, 22)
        Me.cmdpushSynchronousRemoteItem.TabIndex = 7
        Me.cmdpushSynchronousRemoteItem.Text = "pushSynchronousRemoteItem"
        Me.cmdpushSynchronousRemoteItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdpushSynchronousRemoteItem.UseVisualStyleBackColor = True
        '
        'Bt_configurazione
        '
        Me.Bt_configurazione.Location = New System.Drawing.Point(158, 12)
        Me.Bt_configurazione.Name = "Bt_configurazione"
        Me.Bt_configurazione.Size = New System.Drawing.Size(114, 27)
        Me.Bt_configurazione.TabIndex = 8
        Me.Bt_configurazione.Text = "Configurazione"
        Me.Bt_configurazione.UseVisualStyleBackColor = True
        '
        'Orm_dfinMTextBox
        '
        Me.Orm_dfinMTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Orm_dfinMTextBox.Location = New System.Drawing.Point(487, 256)
        Me.Orm_dfinMTextBox.Mask = "00/00/0000"
        Me.Orm_dfinMTextBox.Name = "Orm_dfinMTextBox"
        Me.Orm_dfinMTextBox.Size = New System.Drawing.Size(70, 21)
        Me.Orm_dfinMTextBox.TabIndex = 216
        Me.Orm_dfinMTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Orm_dfinMTextBox.ValidatingType = GetType(Date)
        '
        'Orm_diniMTextBox
        '
        Me.Orm_diniMTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Orm_diniMTextBox.Location = New System.Drawing.Point(279, 257)
        Me.Orm_diniMTextBox.Mask = "00/00/0000"
        Me.Orm_diniMTextBox.Name = "Orm_diniMTextBox"
        Me.Orm_diniMTextBox.Size = New System.Drawing.Size(70, 21)
        Me.Orm_diniMTextBox.TabIndex = 215
        Me.Orm_diniMTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Orm_diniMTextBox.ValidatingType = GetType(Date)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(296, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(114, 51)
        Me.Button1.TabIndex = 219
        Me.Button1.Text = "Configurazione welbeto"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FileSystemWatcher1
        '
        Me.FileSystemWatcher1.EnableRaisingEvents = True
        Me.FileSystemWatcher1.Filter = "*.txt"
        Me.FileSystemWatcher1.IncludeSubdirectories = True
        Me.FileSystemWatcher1.SynchronizingObject = Me
        '
        'FileSystemWatcher2
        '
        Me.FileSystemWatcher2.EnableRaisingEvents = True
        Me.FileSystemWatcher2.Filter = "*.txt"
        Me.FileSystemWatcher2.IncludeSubdirectories = True
        Me.FileSystemWatcher2.SynchronizingObject = Me
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(279, 92)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 221
        Me.Button3.Text = "PROVA1/2"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(482, 116)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(86, 50)
        Me.Button4.TabIndex = 222
        Me.Button4.Text = "Leggi Trasmissione"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(335, 130)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 223
        Me.Button2.Text = "config"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'INIT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(595, 551)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Label13)
        Me.Controls.Add(Me.Orm_dfinMTextBox)
        Me.Controls.Add(Label16)
        Me.Controls.Add(Me.Orm_diniMTextBox)
        Me.Controls.Add(Me.Bt_configurazione)
        Me.Controls.Add(Me.cmdpushSynchronousRemoteItem)
        Me.Controls.Add(Me.cmdgetListaFatture)
        Me.Controls.Add(Me.cmdgetFatturaPDFByUid)
        Me.Controls.Add(Me.cmdgetFatturaByUid)
        Me.Controls.Add(Me.cmdgetStatoByUid)
        Me.Controls.Add(Me.cmdgetFlussoList)
        Me.Controls.Add(Me.cmdgetSoggettoProduttoreList)
        Me.Controls.Add(Me.lbConnect)
        Me.Controls.Add(Me.cmdConnect)
        Me.Name = "INIT"
        Me.Text = "INIT"
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileSystemWatcher2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdConnect As System.Windows.Forms.Button
    Friend WithEvents lbConnect As System.Windows.Forms.Label
    Friend WithEvents cmdgetSoggettoProduttoreList As System.Windows.Forms.Button
    Friend WithEvents cmdgetFlussoList As System.Windows.Forms.Button
    Friend WithEvents cmdgetStatoByUid As System.Windows.Forms.Button
    Friend WithEvents cmdgetFatturaByUid As System.Windows.Forms.Button
    Friend WithEvents cmdgetFatturaPDFByUid As System.Windows.Forms.Button
    Friend WithEvents cmdgetListaFatture As System.Windows.Forms.Button
    Friend WithEvents cmdpushSynchronousRemoteItem As System.Windows.Forms.Button
    Friend WithEvents Bt_configurazione As System.Windows.Forms.Button
    Friend WithEvents Orm_dfinMTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Orm_diniMTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents FileSystemWatcher1 As System.IO.FileSystemWatcher
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents FileSystemWatcher2 As System.IO.FileSystemWatcher
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
