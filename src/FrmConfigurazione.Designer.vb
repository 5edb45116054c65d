<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConfigurazione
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BT_conferma = New System.Windows.Forms.Button()
        Me.BtCancel = New System.Windows.Forms.Button()
        Me.BtConferma = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ProdTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Password = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Percorso = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.PathLabel = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Bt_path = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(325, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Password"
        Me.Label3.Visible = False
        '
        'BT_conferma
        '
        Me.BT_conferma.Location = New System.Drawing.Point(328, 156)
        Me.BT_conferma.Name = "BT_conferma"
        Me.BT_conferma.Size = New System.Drawing.Size(75, 23)
        Me.BT_conferma.TabIndex = 6
        Me.BT_conferma.Text = "Conferma"
        Me.BT_conferma.UseVisualStyleBackColor = True
        Me.BT_conferma.Visible = False
        '
        'BtCancel
        '
        Me.BtCancel.Location = New System.Drawing.Point(726, 315)
        Me.BtCancel.Name = "BtCancel"
        Me.BtCancel.Size = New System.Drawing.Size(60, 23)
        Me.BtCancel.TabIndex = 7
        Me.BtCancel.Text = "Annulla"
        Me.BtCancel.UseVisualStyleBackColor = True
        '
        'BtConferma
        '
        Me.BtConferma.Location = New System.Drawing.Point(611, 315)
        Me.BtConferma.Name = "BtConferma"
        Me.BtConferma.Size = New System.Drawing.Size(75, 23)
        Me.BtConferma.TabIndex = 9
        Me.BtConferma.Text = "Conferma"
        Me.BtConferma.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Percorso files Xml"
        '
        'ProdTextBox
        '
        Me.ProdTextBox.Location = New System.Drawing.Point(176, 28)
        Me.ProdTextBox.Name = "ProdTextBox"
        Me.ProdTextBox.Size = New System.Drawing.Size(122, 20)
        Me.ProdTextBox.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(19, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(151, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Software house o Capogruppo"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 108)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(792, 201)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Account"
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.Column1, Me.Password, Me.Percorso})
        Me.DataGridView1.Location = New System.Drawing.Point(31, 33)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(735, 150)
        Me.DataGridView1.TabIndex = 9
        '
        'Column2
        '
        Me.Column2.HeaderText = "Ragione Sociale"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 155
        '
        'Column1
        '
        Me.Column1.HeaderText = "Partita Iva"
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Password
        '
        Me.Password.HeaderText = "Password"
        Me.Password.Name = "Password"
        Me.Password.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Password.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Percorso
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Percorso.DefaultCellStyle = DataGridViewCellStyle1
        Me.Percorso.HeaderText = "Percorso"
        Me.Percorso.Name = "Percorso"
        Me.Percorso.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Percorso.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Percorso.Width = 320
        '
        'PathLabel
        '
        Me.PathLabel.AutoEllipsis = True
        Me.PathLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PathLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PathLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PathLabel.ForeColor = System.Drawing.Color.Black
        Me.PathLabel.Location = New System.Drawing.Point(176, 66)
        Me.PathLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PathLabel.Name = "PathLabel"
        Me.PathLabel.Size = New System.Drawing.Size(482, 21)
        Me.PathLabel.TabIndex = 132
        Me.PathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Bt_path
        '
        Me.Bt_path.AutoSize = True
        Me.Bt_path.CausesValidation = False
        Me.Bt_path.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt_path.Image = Global.FatElettronica.My.Resources.Resources.ico_search
        Me.Bt_path.Location = New System.Drawing.Point(662, 65)
        Me.Bt_path.Margin = New System.Windows.Forms.Padding(0)
        Me.Bt_path.Name = "Bt_path"
        Me.Bt_path.Size = New System.Drawing.Size(26, 24)
        Me.Bt_path.TabIndex = 15
        Me.Bt_path.TabStop = False
        Me.Bt_path.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(19, 315)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(123, 23)
        Me.Button1.TabIndex = 133
        Me.Button1.Text = "Importa configurazione"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'FrmConfigurazione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(837, 370)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PathLabel)
        Me.Controls.Add(Me.Bt_path)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ProdTextBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.BtConferma)
        Me.Controls.Add(Me.BtCancel)
        Me.Controls.Add(Me.BT_conferma)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FrmConfigurazione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Configurazione"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BT_conferma As System.Windows.Forms.Button
    Friend WithEvents BtCancel As System.Windows.Forms.Button
    Friend WithEvents BtConferma As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ProdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Bt_path As System.Windows.Forms.Button
    Friend WithEvents PathLabel As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Password As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Percorso As System.Windows.Forms.DataGridViewButtonColumn
End Class
