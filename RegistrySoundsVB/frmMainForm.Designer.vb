<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainForm))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.selectSoundDialog = New System.Windows.Forms.OpenFileDialog()
        Me.restoreDialog = New System.Windows.Forms.OpenFileDialog()
        Me.backupDialog = New System.Windows.Forms.SaveFileDialog()
        Me.RegSound = New RegistrySoundsVB.RegSound()
        Me.RegSoundBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RegSoundDataGridView = New System.Windows.Forms.DataGridView()
        Me.btnBackup = New System.Windows.Forms.ToolStripButton()
        Me.btnRestore = New System.Windows.Forms.ToolStripButton()
        Me.txtSoundPath = New System.Windows.Forms.ToolStripTextBox()
        Me.btnSelectSound = New System.Windows.Forms.ToolStripButton()
        Me.btnApplyChanges = New System.Windows.Forms.ToolStripButton()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Play = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.RegSound, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegSoundBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegSoundDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnBackup, Me.btnRestore, Me.txtSoundPath, Me.btnSelectSound, Me.btnApplyChanges})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(679, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'selectSoundDialog
        '
        Me.selectSoundDialog.FileName = "sound.wav"
        Me.selectSoundDialog.Filter = "Sounds (*.wav)|*.wav"
        '
        'restoreDialog
        '
        Me.restoreDialog.FileName = "backup.xml"
        Me.restoreDialog.Filter = "xml file (*.xml) |*.xml"
        '
        'backupDialog
        '
        Me.backupDialog.FileName = "backup.xml"
        Me.backupDialog.Filter = "xml file (*.xml) |*.xml"
        '
        'RegSound
        '
        Me.RegSound.DataSetName = "RegSound"
        Me.RegSound.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RegSoundBindingSource
        '
        Me.RegSoundBindingSource.DataMember = "RegSound"
        Me.RegSoundBindingSource.DataSource = Me.RegSound
        '
        'RegSoundDataGridView
        '
        Me.RegSoundDataGridView.AllowUserToAddRows = False
        Me.RegSoundDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.LemonChiffon
        Me.RegSoundDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.RegSoundDataGridView.AutoGenerateColumns = False
        Me.RegSoundDataGridView.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.RegSoundDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Play})
        Me.RegSoundDataGridView.DataSource = Me.RegSoundBindingSource
        Me.RegSoundDataGridView.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.RegSoundDataGridView.Location = New System.Drawing.Point(0, 24)
        Me.RegSoundDataGridView.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RegSoundDataGridView.Name = "RegSoundDataGridView"
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FloralWhite
        Me.RegSoundDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.RegSoundDataGridView.Size = New System.Drawing.Size(679, 481)
        Me.RegSoundDataGridView.TabIndex = 2
        '
        'btnBackup
        '
        Me.btnBackup.Image = CType(resources.GetObject("btnBackup.Image"), System.Drawing.Image)
        Me.btnBackup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.Size = New System.Drawing.Size(136, 22)
        Me.btnBackup.Text = "Backup Sound Settings"
        '
        'btnRestore
        '
        Me.btnRestore.Image = CType(resources.GetObject("btnRestore.Image"), System.Drawing.Image)
        Me.btnRestore.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.Size = New System.Drawing.Size(140, 22)
        Me.btnRestore.Text = "Restore Sound Settings"
        '
        'txtSoundPath
        '
        Me.txtSoundPath.Name = "txtSoundPath"
        Me.txtSoundPath.Size = New System.Drawing.Size(116, 25)
        '
        'btnSelectSound
        '
        Me.btnSelectSound.Image = CType(resources.GetObject("btnSelectSound.Image"), System.Drawing.Image)
        Me.btnSelectSound.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSelectSound.Name = "btnSelectSound"
        Me.btnSelectSound.Size = New System.Drawing.Size(89, 22)
        Me.btnSelectSound.Text = "Select Sound"
        '
        'btnApplyChanges
        '
        Me.btnApplyChanges.Image = CType(resources.GetObject("btnApplyChanges.Image"), System.Drawing.Image)
        Me.btnApplyChanges.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnApplyChanges.Name = "btnApplyChanges"
        Me.btnApplyChanges.Size = New System.Drawing.Size(99, 22)
        Me.btnApplyChanges.Text = "Apply Changes"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SoundName"
        Me.DataGridViewTextBoxColumn1.HeaderText = "SoundName"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 104
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SoundFile"
        Me.DataGridViewTextBoxColumn2.HeaderText = "SoundFile"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 91
        '
        'Play
        '
        Me.Play.HeaderText = "Play"
        Me.Play.Image = CType(resources.GetObject("Play.Image"), System.Drawing.Image)
        Me.Play.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.Play.Name = "Play"
        Me.Play.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Play.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'frmMainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(679, 505)
        Me.Controls.Add(Me.RegSoundDataGridView)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmMainForm"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Registry Sounds Form"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.RegSound, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegSoundBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegSoundDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents selectSoundDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents restoreDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents backupDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents RegSound As RegistrySoundsVB.RegSound
    Friend WithEvents RegSoundBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RegSoundDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnBackup As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnRestore As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtSoundPath As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents btnSelectSound As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnApplyChanges As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Play As System.Windows.Forms.DataGridViewImageColumn
End Class
