<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmStatoFt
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RbPassive = New System.Windows.Forms.RadioButton()
        Me.RbAttive = New System.Windows.Forms.RadioButton()
        Me.BtCancelsearch = New System.Windows.Forms.Button()
        Me.BtConferma = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AllaData = New System.Windows.Forms.DateTimePicker()
        Me.DallaData = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btExportFatturePassive = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.NumeroFt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataFT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Stato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Desc_stato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bt_Esito = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.vista = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.RbPassive)
        Me.GroupBox1.Controls.Add(Me.RbAttive)
        Me.GroupBox1.Controls.Add(Me.BtCancelsearch)
        Me.GroupBox1.Controls.Add(Me.BtConferma)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.AllaData)
        Me.GroupBox1.Controls.Add(Me.DallaData)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(35, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(711, 117)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ricerca Fatture"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(31, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Tipo Fatture"
        '
        'RbPassive
        '
        Me.RbPassive.AutoSize = True
        Me.RbPassive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbPassive.Location = New System.Drawing.Point(111, 54)
        Me.RbPassive.Name = "RbPassive"
        Me.RbPassive.Size = New System.Drawing.Size(62, 17)
        Me.RbPassive.TabIndex = 20
        Me.RbPassive.Text = "Passive"
        Me.RbPassive.UseVisualStyleBackColor = True
        '
        'RbAttive
        '
        Me.RbAttive.AutoSize = True
        Me.RbAttive.Checked = True
        Me.RbAttive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbAttive.Location = New System.Drawing.Point(111, 31)
        Me.RbAttive.Name = "RbAttive"
        Me.RbAttive.Size = New System.Drawing.Size(52, 17)
        Me.RbAttive.TabIndex = 19
        Me.RbAttive.TabStop = True
        Me.RbAttive.Text = "Attive"
        Me.RbAttive.UseVisualStyleBackColor = True
        '
        'BtCancelsearch
        '
        Me.BtCancelsearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtCancelsearch.Location = New System.Drawing.Point(609, 82)
        Me.BtCancelsearch.Name = "BtCancelsearch"
        Me.BtCancelsearch.Size = New System.Drawing.Size(75, 23)
        Me.BtCancelsearch.TabIndex = 18
        Me.BtCancelsearch.Text = "Annulla"
        Me.BtCancelsearch.UseVisualStyleBackColor = True
        '
        'BtConferma
        '
        Me.BtConferma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtConferma.Location = New System.Drawing.Point(498, 82)
        Me.BtConferma.Name = "BtConferma"
        Me.BtConferma.Size = New System.Drawing.Size(75, 23)
        Me.BtConferma.TabIndex = 17
        Me.BtConferma.Text = "Conferma"
        Me.BtConferma.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(519, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Alla Data"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(267, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Dalla Data"
        '
        'AllaData
        '
        Me.AllaData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllaData.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.AllaData.Location = New System.Drawing.Point(587, 42)
        Me.AllaData.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.AllaData.Name = "AllaData"
        Me.AllaData.Size = New System.Drawing.Size(97, 20)
        Me.AllaData.TabIndex = 13
        '
        'DallaData
        '
        Me.DallaData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DallaData.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DallaData.Location = New System.Drawing.Point(336, 42)
        Me.DallaData.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.DallaData.Name = "DallaData"
        Me.DallaData.Size = New System.Drawing.Size(97, 20)
        Me.DallaData.TabIndex = 12
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btExportFatturePassive)
        Me.GroupBox2.Controls.Add(Me.DataGridView1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(35, 147)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(711, 373)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Elenco Fatture"
        '
        'btExportFatturePassive
        '
        Me.btExportFatturePassive.Location = New System.Drawing.Point(558, 343)
        Me.btExportFatturePassive.Name = "btExportFatturePassive"
        Me.btExportFatturePassive.Size = New System.Drawing.Size(129, 23)
        Me.btExportFatturePassive.TabIndex = 14
        Me.btExportFatturePassive.Text = "Export fatture passive"
        Me.btExportFatturePassive.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumeroFt, Me.DataFT, Me.Stato, Me.Desc_stato, Me.Bt_Esito, Me.vista})
        Me.DataGridView1.Location = New System.Drawing.Point(23, 30)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.RowTemplate.Height = 40
        Me.DataGridView1.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(664, 307)
        Me.DataGridView1.TabIndex = 10
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        '
        'NumeroFt
        '
        Me.NumeroFt.HeaderText = "Numero"
        Me.NumeroFt.Name = "NumeroFt"
        Me.NumeroFt.ReadOnly = True
        Me.NumeroFt.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.NumeroFt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.NumeroFt.Width = 87
        '
        'DataFT
        '
        Me.DataFT.HeaderText = "Data"
        Me.DataFT.Name = "DataFT"
        Me.DataFT.ReadOnly = True
        Me.DataFT.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataFT.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Stato
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stato.DefaultCellStyle = DataGridViewCellStyle2
        Me.Stato.HeaderText = "Stato"
        Me.Stato.Name = "Stato"
        Me.Stato.ReadOnly = True
        Me.Stato.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Desc_stato
        '
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Desc_stato.DefaultCellStyle = DataGridViewCellStyle3
        Me.Desc_stato.HeaderText = "Descrizione"
        Me.Desc_stato.Name = "Desc_stato"
        Me.Desc_stato.ReadOnly = True
        Me.Desc_stato.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Desc_stato.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Desc_stato.Width = 250
        '
        'Bt_Esito
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Bt_Esito.DefaultCellStyle = DataGridViewCellStyle4
        Me.Bt_Esito.HeaderText = ""
        Me.Bt_Esito.Name = "Bt_Esito"
        Me.Bt_Esito.ReadOnly = True
        Me.Bt_Esito.Text = ""
        Me.Bt_Esito.Width = 32
        '
        'vista
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Transparent
        Me.vista.DefaultCellStyle = DataGridViewCellStyle5
        Me.vista.HeaderText = ""
        Me.vista.Name = "vista"
        Me.vista.ReadOnly = True
        Me.vista.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.vista.Width = 32
        '
        'FrmStatoFt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(781, 555)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmStatoFt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stato Fatture"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BtConferma As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AllaData As System.Windows.Forms.DateTimePicker
    Friend WithEvents DallaData As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BtCancelsearch As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RbPassive As System.Windows.Forms.RadioButton
    Friend WithEvents RbAttive As System.Windows.Forms.RadioButton
    Friend WithEvents btExportFatturePassive As System.Windows.Forms.Button
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents NumeroFt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataFT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Stato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Desc_stato As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bt_Esito As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents vista As System.Windows.Forms.DataGridViewButtonColumn
End Class
