<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFrazioni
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFrazioni))
        Me.FrazioniDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrazioniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FrazioniDataSet = New Frazioni.FrazioniDataSet()
        Me.tspRicerca = New System.Windows.Forms.ToolStrip()
        Me.lblCriterio = New System.Windows.Forms.ToolStripLabel()
        Me.txtCriterio = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.cbTipoCriterio = New System.Windows.Forms.ToolStripComboBox()
        Me.btnEsci = New System.Windows.Forms.ToolStripButton()
        Me.sprEsci = New System.Windows.Forms.ToolStripSeparator()
        Me.btnModifiche = New System.Windows.Forms.ToolStripButton()
        Me.btnCerca = New System.Windows.Forms.ToolStripButton()
        Me.sprLink = New System.Windows.Forms.ToolStripSeparator()
        Me.btnLink = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.statoFrazioni = New System.Windows.Forms.StatusStrip()
        Me.lblStatoSx = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblStatoDx = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FrazioniTableAdapter = New Frazioni.FrazioniDataSetTableAdapters.FrazioniTableAdapter()
        CType(Me.FrazioniDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.FrazioniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrazioniDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tspRicerca.SuspendLayout()
        Me.statoFrazioni.SuspendLayout()
        Me.SuspendLayout()
        '
        'FrazioniDataGridView
        '
        Me.FrazioniDataGridView.AllowUserToAddRows = False
        Me.FrazioniDataGridView.AllowUserToDeleteRows = False
        Me.FrazioniDataGridView.AllowUserToOrderColumns = True
        Me.FrazioniDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FrazioniDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.FrazioniDataGridView.AutoGenerateColumns = False
        Me.FrazioniDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.FrazioniDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.FrazioniDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FrazioniDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.FrazioniDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FrazioniDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.FrazioniDataGridView.ColumnHeadersHeight = 30
        Me.FrazioniDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.FrazioniDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.FrazioniDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.FrazioniDataGridView.DataSource = Me.FrazioniBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.FrazioniDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.FrazioniDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FrazioniDataGridView.Location = New System.Drawing.Point(0, 35)
        Me.FrazioniDataGridView.MultiSelect = False
        Me.FrazioniDataGridView.Name = "FrazioniDataGridView"
        Me.FrazioniDataGridView.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FrazioniDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.FrazioniDataGridView.RowHeadersVisible = False
        Me.FrazioniDataGridView.RowHeadersWidth = 40
        Me.FrazioniDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FrazioniDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.FrazioniDataGridView.Size = New System.Drawing.Size(799, 307)
        Me.FrazioniDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Frazione"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Frazione"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Comune"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Comune"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Provincia"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Provincia"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopiaToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(135, 26)
        '
        'CopiaToolStripMenuItem
        '
        Me.CopiaToolStripMenuItem.Name = "CopiaToolStripMenuItem"
        Me.CopiaToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.CopiaToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopiaToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.CopiaToolStripMenuItem.Text = "Copia"
        '
        'FrazioniBindingSource
        '
        Me.FrazioniBindingSource.DataMember = "Frazioni"
        Me.FrazioniBindingSource.DataSource = Me.FrazioniDataSet
        '
        'FrazioniDataSet
        '
        Me.FrazioniDataSet.DataSetName = "FrazioniDataSet"
        Me.FrazioniDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tspRicerca
        '
        Me.tspRicerca.AutoSize = False
        Me.tspRicerca.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tspRicerca.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblCriterio, Me.txtCriterio, Me.ToolStripLabel1, Me.cbTipoCriterio, Me.btnEsci, Me.sprEsci, Me.btnModifiche, Me.btnCerca, Me.sprLink, Me.btnLink, Me.ToolStripSeparator1})
        Me.tspRicerca.Location = New System.Drawing.Point(0, 0)
        Me.tspRicerca.Name = "tspRicerca"
        Me.tspRicerca.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.tspRicerca.Size = New System.Drawing.Size(799, 35)
        Me.tspRicerca.TabIndex = 0
        Me.tspRicerca.Text = "tspRicerca"
        '
        'lblCriterio
        '
        Me.lblCriterio.Name = "lblCriterio"
        Me.lblCriterio.Size = New System.Drawing.Size(42, 32)
        Me.lblCriterio.Text = "Cerca :"
        '
        'txtCriterio
        '
        Me.txtCriterio.MaxLength = 150
        Me.txtCriterio.Name = "txtCriterio"
        Me.txtCriterio.Size = New System.Drawing.Size(250, 35)
        Me.txtCriterio.ToolTipText = "Inserisci quì il testo da ricercare"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(31, 32)
        Me.ToolStripLabel1.Text = "dove"
        '
        'cbTipoCriterio
        '
        Me.cbTipoCriterio.AutoSize = False
        Me.cbTipoCriterio.Items.AddRange(New Object() {"Frazioni", "Comuni"})
        Me.cbTipoCriterio.Name = "cbTipoCriterio"
        Me.cbTipoCriterio.Size = New System.Drawing.Size(100, 21)
        Me.cbTipoCriterio.ToolTipText = "Scegli dove cercare"
        '
        'btnEsci
        '
        Me.btnEsci.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnEsci.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnEsci.Image = CType(resources.GetObject("btnEsci.Image"), System.Drawing.Image)
        Me.btnEsci.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEsci.Name = "btnEsci"
        Me.btnEsci.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnEsci.Size = New System.Drawing.Size(46, 32)
        Me.btnEsci.Text = " &Chiudi "
        Me.btnEsci.ToolTipText = "Chiudi l'applicazione"
        '
        'sprEsci
        '
        Me.sprEsci.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.sprEsci.Name = "sprEsci"
        Me.sprEsci.Size = New System.Drawing.Size(6, 35)
        '
        'btnModifiche
        '
        Me.btnModifiche.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnModifiche.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnModifiche.Image = CType(resources.GetObject("btnModifiche.Image"), System.Drawing.Image)
        Me.btnModifiche.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnModifiche.Name = "btnModifiche"
        Me.btnModifiche.Size = New System.Drawing.Size(56, 32)
        Me.btnModifiche.Text = "&Modifiche"
        Me.btnModifiche.ToolTipText = "Modifica il database delle frazioni"
        '
        'btnCerca
        '
        Me.btnCerca.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnCerca.Name = "btnCerca"
        Me.btnCerca.Size = New System.Drawing.Size(82, 32)
        Me.btnCerca.Text = "&Inizia la ricerca"
        '
        'sprLink
        '
        Me.sprLink.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.sprLink.Name = "sprLink"
        Me.sprLink.Size = New System.Drawing.Size(6, 35)
        '
        'btnLink
        '
        Me.btnLink.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnLink.AutoToolTip = True
        Me.btnLink.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLink.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnLink.IsLink = True
        Me.btnLink.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.btnLink.LinkColor = System.Drawing.Color.Blue
        Me.btnLink.Name = "btnLink"
        Me.btnLink.Size = New System.Drawing.Size(85, 32)
        Me.btnLink.Text = "PELVOTRO.it"
        Me.btnLink.ToolTipText = "Visita il sito dell'autore http://www.pelvotro.it"
        Me.btnLink.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 35)
        '
        'statoFrazioni
        '
        Me.statoFrazioni.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatoSx, Me.lblStatoDx})
        Me.statoFrazioni.Location = New System.Drawing.Point(0, 342)
        Me.statoFrazioni.Name = "statoFrazioni"
        Me.statoFrazioni.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.statoFrazioni.Size = New System.Drawing.Size(799, 22)
        Me.statoFrazioni.TabIndex = 2
        Me.statoFrazioni.Text = "statoFrazioni"
        '
        'lblStatoSx
        '
        Me.lblStatoSx.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.lblStatoSx.Name = "lblStatoSx"
        Me.lblStatoSx.Size = New System.Drawing.Size(55, 17)
        Me.lblStatoSx.Text = "lblStatoSx"
        Me.lblStatoSx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStatoDx
        '
        Me.lblStatoDx.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.lblStatoDx.Name = "lblStatoDx"
        Me.lblStatoDx.Size = New System.Drawing.Size(729, 17)
        Me.lblStatoDx.Spring = True
        Me.lblStatoDx.Text = "lblStatoDx"
        Me.lblStatoDx.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FrazioniTableAdapter
        '
        Me.FrazioniTableAdapter.ClearBeforeFill = True
        '
        'frmFrazioni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(799, 364)
        Me.Controls.Add(Me.FrazioniDataGridView)
        Me.Controls.Add(Me.tspRicerca)
        Me.Controls.Add(Me.statoFrazioni)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFrazioni"
        Me.Text = "Ricerca di una frazione   [versione 1.1]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.FrazioniDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.FrazioniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrazioniDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tspRicerca.ResumeLayout(False)
        Me.tspRicerca.PerformLayout()
        Me.statoFrazioni.ResumeLayout(False)
        Me.statoFrazioni.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FrazioniDataSet As Frazioni.FrazioniDataSet
    Friend WithEvents FrazioniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FrazioniTableAdapter As Frazioni.FrazioniDataSetTableAdapters.FrazioniTableAdapter
    Friend WithEvents FrazioniDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents tspRicerca As System.Windows.Forms.ToolStrip
    Friend WithEvents lblCriterio As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtCriterio As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents btnCerca As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEsci As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents statoFrazioni As System.Windows.Forms.StatusStrip
    Friend WithEvents lblStatoSx As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopiaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblStatoDx As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sprEsci As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnLink As System.Windows.Forms.ToolStripLabel
    Friend WithEvents sprLink As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cbTipoCriterio As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnModifiche As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator

End Class
