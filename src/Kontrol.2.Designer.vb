Partial Class Kontrol
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Kontrol))
        Dim DesignerSettings1 As FastReport.Design.DesignerSettings = New FastReport.Design.DesignerSettings
        Dim EmailSettings1 As FastReport.Export.Email.EmailSettings = New FastReport.Export.Email.EmailSettings
        Dim PreviewSettings1 As FastReport.PreviewSettings = New FastReport.PreviewSettings
        Dim ReportSettings1 As FastReport.ReportSettings = New FastReport.ReportSettings
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet11 = New REGISTR.DataSet1
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SNPOLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FAMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SNDOCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CDOCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OKATOOMSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QMOGRNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet21 = New REGISTR.DataSet2
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ПодробноToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ФильтрToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ПоискToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.РезультатыКонтроляToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ПечатьРеестраToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ПринятьToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.MaskedTextBox4 = New System.Windows.Forms.MaskedTextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.MaskedTextBox5 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox6 = New System.Windows.Forms.MaskedTextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.MaskedTextBox3 = New System.Windows.Forms.MaskedTextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FAMDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IMDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OTDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ERR_TYPE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ERR1_TYPE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ERR2_TYPE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STATUS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.W = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C_KAT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SN_POL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C_OGRN = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MCOD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PCOD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DATE_VR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C_FINL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PR_LR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.A_COD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DOZ_ME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DATE_OBR = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.D_TYPE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C_PFS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet3 = New REGISTR.DataSet3
        Me.BindingNavigator2 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.Button10 = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter
        Me.Report1 = New FastReport.Report
        Me.EnvironmentSettings1 = New FastReport.EnvironmentSettings
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection2 = New System.Data.OleDb.OleDbConnection
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource7 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator2.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(410, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(311, 16)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Реестр рецептов фарморганизации исходный"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(426, 294)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(277, 16)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Результаты контроля реестра рецептов "
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27})
        Me.DataGridView1.DataSource = Me.BindingSource3
        Me.DataGridView1.Location = New System.Drawing.Point(516, 31)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(701, 173)
        Me.DataGridView1.TabIndex = 25
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "SS"
        Me.DataGridViewTextBoxColumn5.HeaderText = "SS"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "OKATO_REG"
        Me.DataGridViewTextBoxColumn6.HeaderText = "OKATO_REG"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "C_OGRN"
        Me.DataGridViewTextBoxColumn7.HeaderText = "C_OGRN"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "MCOD"
        Me.DataGridViewTextBoxColumn8.HeaderText = "MCOD"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "PCOD"
        Me.DataGridViewTextBoxColumn9.HeaderText = "PCOD"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "DS"
        Me.DataGridViewTextBoxColumn10.HeaderText = "DS"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "SN_LR"
        Me.DataGridViewTextBoxColumn11.HeaderText = "SN_LR"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "DATE_VR"
        Me.DataGridViewTextBoxColumn12.HeaderText = "DATE_VR"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "C_FINL"
        Me.DataGridViewTextBoxColumn13.HeaderText = "C_FINL"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "PR_LR"
        Me.DataGridViewTextBoxColumn14.HeaderText = "PR_LR"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "A_COD"
        Me.DataGridViewTextBoxColumn15.HeaderText = "A_COD"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "NOMK_LS"
        Me.DataGridViewTextBoxColumn16.HeaderText = "NOMK_LS"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "KO_ALL"
        Me.DataGridViewTextBoxColumn17.HeaderText = "KO_ALL"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "DOZ_ME"
        Me.DataGridViewTextBoxColumn18.HeaderText = "DOZ_ME"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "C_PFS"
        Me.DataGridViewTextBoxColumn19.HeaderText = "C_PFS"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "DATE_OBR"
        Me.DataGridViewTextBoxColumn20.HeaderText = "DATE_OBR"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "DATE_OTP"
        Me.DataGridViewTextBoxColumn21.HeaderText = "DATE_OTP"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "SL_ALL"
        Me.DataGridViewTextBoxColumn22.HeaderText = "SL_ALL"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "TYPE_SCHET"
        Me.DataGridViewTextBoxColumn23.HeaderText = "TYPE_SCHET"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "FO_OGRN"
        Me.DataGridViewTextBoxColumn24.HeaderText = "FO_OGRN"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "P_KEK"
        Me.DataGridViewTextBoxColumn25.HeaderText = "P_KEK"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "D_TYPE"
        Me.DataGridViewTextBoxColumn26.HeaderText = "D_TYPE"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "GUID"
        Me.DataGridViewTextBoxColumn27.HeaderText = "GUID"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'BindingSource3
        '
        Me.BindingSource3.DataMember = "Table"
        Me.BindingSource3.DataSource = Me.DataSet11
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        Me.DataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.SNPOLDataGridViewTextBoxColumn, Me.FAMDataGridViewTextBoxColumn, Me.IMDataGridViewTextBoxColumn, Me.OTDataGridViewTextBoxColumn, Me.WDataGridViewTextBoxColumn, Me.DRDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn2, Me.SNDOCDataGridViewTextBoxColumn, Me.CDOCDataGridViewTextBoxColumn, Me.OKATOOMSDataGridViewTextBoxColumn, Me.QMOGRNDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.DataGridView2.DataSource = Me.BindingSource4
        Me.DataGridView2.Location = New System.Drawing.Point(0, 31)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.Size = New System.Drawing.Size(510, 173)
        Me.DataGridView2.TabIndex = 26
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SS"
        Me.DataGridViewTextBoxColumn1.HeaderText = "SS"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'SNPOLDataGridViewTextBoxColumn
        '
        Me.SNPOLDataGridViewTextBoxColumn.DataPropertyName = "SN_POL"
        Me.SNPOLDataGridViewTextBoxColumn.HeaderText = "SN_POL"
        Me.SNPOLDataGridViewTextBoxColumn.Name = "SNPOLDataGridViewTextBoxColumn"
        Me.SNPOLDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FAMDataGridViewTextBoxColumn
        '
        Me.FAMDataGridViewTextBoxColumn.DataPropertyName = "FAM"
        Me.FAMDataGridViewTextBoxColumn.HeaderText = "FAM"
        Me.FAMDataGridViewTextBoxColumn.Name = "FAMDataGridViewTextBoxColumn"
        Me.FAMDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IMDataGridViewTextBoxColumn
        '
        Me.IMDataGridViewTextBoxColumn.DataPropertyName = "IM"
        Me.IMDataGridViewTextBoxColumn.HeaderText = "IM"
        Me.IMDataGridViewTextBoxColumn.Name = "IMDataGridViewTextBoxColumn"
        Me.IMDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OTDataGridViewTextBoxColumn
        '
        Me.OTDataGridViewTextBoxColumn.DataPropertyName = "OT"
        Me.OTDataGridViewTextBoxColumn.HeaderText = "OT"
        Me.OTDataGridViewTextBoxColumn.Name = "OTDataGridViewTextBoxColumn"
        Me.OTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WDataGridViewTextBoxColumn
        '
        Me.WDataGridViewTextBoxColumn.DataPropertyName = "W"
        Me.WDataGridViewTextBoxColumn.HeaderText = "W"
        Me.WDataGridViewTextBoxColumn.Name = "WDataGridViewTextBoxColumn"
        Me.WDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DRDataGridViewTextBoxColumn
        '
        Me.DRDataGridViewTextBoxColumn.DataPropertyName = "DR"
        Me.DRDataGridViewTextBoxColumn.HeaderText = "DR"
        Me.DRDataGridViewTextBoxColumn.Name = "DRDataGridViewTextBoxColumn"
        Me.DRDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "C_KAT"
        Me.DataGridViewTextBoxColumn2.HeaderText = "C_KAT"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'SNDOCDataGridViewTextBoxColumn
        '
        Me.SNDOCDataGridViewTextBoxColumn.DataPropertyName = "SN_DOC"
        Me.SNDOCDataGridViewTextBoxColumn.HeaderText = "SN_DOC"
        Me.SNDOCDataGridViewTextBoxColumn.Name = "SNDOCDataGridViewTextBoxColumn"
        Me.SNDOCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CDOCDataGridViewTextBoxColumn
        '
        Me.CDOCDataGridViewTextBoxColumn.DataPropertyName = "C_DOC"
        Me.CDOCDataGridViewTextBoxColumn.HeaderText = "C_DOC"
        Me.CDOCDataGridViewTextBoxColumn.Name = "CDOCDataGridViewTextBoxColumn"
        Me.CDOCDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OKATOOMSDataGridViewTextBoxColumn
        '
        Me.OKATOOMSDataGridViewTextBoxColumn.DataPropertyName = "OKATO_OMS"
        Me.OKATOOMSDataGridViewTextBoxColumn.HeaderText = "OKATO_OMS"
        Me.OKATOOMSDataGridViewTextBoxColumn.Name = "OKATOOMSDataGridViewTextBoxColumn"
        Me.OKATOOMSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QMOGRNDataGridViewTextBoxColumn
        '
        Me.QMOGRNDataGridViewTextBoxColumn.DataPropertyName = "QM_OGRN"
        Me.QMOGRNDataGridViewTextBoxColumn.HeaderText = "QM_OGRN"
        Me.QMOGRNDataGridViewTextBoxColumn.Name = "QMOGRNDataGridViewTextBoxColumn"
        Me.QMOGRNDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "OKATO_REG"
        Me.DataGridViewTextBoxColumn3.HeaderText = "OKATO_REG"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "D_TYPE"
        Me.DataGridViewTextBoxColumn4.HeaderText = "D_TYPE"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'BindingSource4
        '
        Me.BindingSource4.DataMember = "Table"
        Me.BindingSource4.DataSource = Me.DataSet21
        '
        'DataSet21
        '
        Me.DataSet21.DataSetName = "DataSet2"
        Me.DataSet21.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПодробноToolStripMenuItem, Me.ФильтрToolStripMenuItem1, Me.ПоискToolStripMenuItem, Me.РезультатыКонтроляToolStripMenuItem, Me.ToolStripSeparator3, Me.ПечатьРеестраToolStripMenuItem, Me.ToolStripSeparator1, Me.ПринятьToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(247, 148)
        '
        'ПодробноToolStripMenuItem
        '
        Me.ПодробноToolStripMenuItem.Image = Global.REGISTR.My.Resources.Resources.Panel_Setting
        Me.ПодробноToolStripMenuItem.Name = "ПодробноToolStripMenuItem"
        Me.ПодробноToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.ПодробноToolStripMenuItem.Text = "Рецепт подробно"
        '
        'ФильтрToolStripMenuItem1
        '
        Me.ФильтрToolStripMenuItem1.Image = Global.REGISTR.My.Resources.Resources.one_page48x48_24_bit1
        Me.ФильтрToolStripMenuItem1.Name = "ФильтрToolStripMenuItem1"
        Me.ФильтрToolStripMenuItem1.Size = New System.Drawing.Size(246, 22)
        Me.ФильтрToolStripMenuItem1.Text = "Фильтр"
        '
        'ПоискToolStripMenuItem
        '
        Me.ПоискToolStripMenuItem.Image = Global.REGISTR.My.Resources.Resources.find48x48_24_bit
        Me.ПоискToolStripMenuItem.Name = "ПоискToolStripMenuItem"
        Me.ПоискToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.ПоискToolStripMenuItem.Text = "Поиск"
        '
        'РезультатыКонтроляToolStripMenuItem
        '
        Me.РезультатыКонтроляToolStripMenuItem.Image = Global.REGISTR.My.Resources.Resources.MSGBOX04
        Me.РезультатыКонтроляToolStripMenuItem.Name = "РезультатыКонтроляToolStripMenuItem"
        Me.РезультатыКонтроляToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.РезультатыКонтроляToolStripMenuItem.Text = "Результаты контроля"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(243, 6)
        '
        'ПечатьРеестраToolStripMenuItem
        '
        Me.ПечатьРеестраToolStripMenuItem.Image = Global.REGISTR.My.Resources.Resources.print48x48_24_bit
        Me.ПечатьРеестраToolStripMenuItem.Name = "ПечатьРеестраToolStripMenuItem"
        Me.ПечатьРеестраToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.ПечатьРеестраToolStripMenuItem.Text = "Печать реестра"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(243, 6)
        '
        'ПринятьToolStripMenuItem
        '
        Me.ПринятьToolStripMenuItem.Image = Global.REGISTR.My.Resources.Resources.yes48x48_24_bit
        Me.ПринятьToolStripMenuItem.Name = "ПринятьToolStripMenuItem"
        Me.ПринятьToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.ПринятьToolStripMenuItem.Text = "Принять RP вручную/Отменить"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.MaskedTextBox4)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.MaskedTextBox5)
        Me.GroupBox3.Controls.Add(Me.MaskedTextBox6)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.Button6)
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 28)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1220, 50)
        Me.GroupBox3.TabIndex = 28
        Me.GroupBox3.TabStop = False
        '
        'MaskedTextBox4
        '
        Me.MaskedTextBox4.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox4.Location = New System.Drawing.Point(599, 21)
        Me.MaskedTextBox4.Name = "MaskedTextBox4"
        Me.MaskedTextBox4.ReadOnly = True
        Me.MaskedTextBox4.Size = New System.Drawing.Size(146, 20)
        Me.MaskedTextBox4.TabIndex = 28
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(523, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 13)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Тип реестра"
        '
        'MaskedTextBox5
        '
        Me.MaskedTextBox5.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox5.Location = New System.Drawing.Point(395, 22)
        Me.MaskedTextBox5.Name = "MaskedTextBox5"
        Me.MaskedTextBox5.ReadOnly = True
        Me.MaskedTextBox5.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox5.TabIndex = 26
        '
        'MaskedTextBox6
        '
        Me.MaskedTextBox6.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox6.Location = New System.Drawing.Point(194, 22)
        Me.MaskedTextBox6.Name = "MaskedTextBox6"
        Me.MaskedTextBox6.ReadOnly = True
        Me.MaskedTextBox6.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox6.TabIndex = 23
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(312, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 13)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Дата реестра"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(6, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(181, 13)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Номер реестра фарморганизации"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(1114, 19)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 23)
        Me.Button4.TabIndex = 14
        Me.Button4.Text = "Акт"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(892, 19)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(110, 23)
        Me.Button6.TabIndex = 13
        Me.Button6.Text = "Обнулить реестр"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(776, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Считать реестр"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.ForeColor = System.Drawing.Color.Green
        Me.Button2.Location = New System.Drawing.Point(1008, 19)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 23)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Контроль"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.MaskedTextBox3)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.MaskedTextBox2)
        Me.GroupBox1.Controls.Add(Me.MaskedTextBox1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 313)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1219, 50)
        Me.GroupBox1.TabIndex = 29
        Me.GroupBox1.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.REGISTR.My.Resources.Resources.one_page48x48_24_bit
        Me.PictureBox1.Location = New System.Drawing.Point(1130, 15)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(31, 24)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox3.Location = New System.Drawing.Point(598, 16)
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.ReadOnly = True
        Me.MaskedTextBox3.Size = New System.Drawing.Size(146, 20)
        Me.MaskedTextBox3.TabIndex = 22
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(522, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 13)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Тип реестра"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(992, 16)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(110, 23)
        Me.Button9.TabIndex = 20
        Me.Button9.Text = "Обнулить реестр"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox2.Location = New System.Drawing.Point(394, 17)
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.ReadOnly = True
        Me.MaskedTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox2.TabIndex = 17
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox1.Location = New System.Drawing.Point(193, 17)
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.ReadOnly = True
        Me.MaskedTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox1.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(311, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Дата реестра"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(5, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(181, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Номер реестра фарморганизации"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(775, 15)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(211, 23)
        Me.Button5.TabIndex = 12
        Me.Button5.Text = "Просмотр обработанных реестров"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.DataGridView1)
        Me.Panel1.Controls.Add(Me.DataGridView2)
        Me.Panel1.Location = New System.Drawing.Point(6, 84)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1220, 207)
        Me.Panel1.TabIndex = 30
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(513, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(350, 16)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Файл L - реестр отпущенных лекарственных средств"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(6, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(185, 16)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Файл P - реестр пациентов"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.DataGridView3)
        Me.Panel2.Controls.Add(Me.BindingNavigator2)
        Me.Panel2.Location = New System.Drawing.Point(7, 369)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1219, 357)
        Me.Panel2.TabIndex = 31
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.FAMDataGridViewTextBoxColumn1, Me.IMDataGridViewTextBoxColumn1, Me.OTDataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.TNDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.ERR_TYPE, Me.ERR1_TYPE, Me.ERR2_TYPE, Me.STATUS, Me.SS, Me.W, Me.DR, Me.C_KAT, Me.SN_POL, Me.C_OGRN, Me.MCOD, Me.PCOD, Me.DATE_VR, Me.C_FINL, Me.PR_LR, Me.A_COD, Me.DOZ_ME, Me.DATE_OBR, Me.D_TYPE, Me.C_PFS})
        Me.DataGridView3.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView3.DataSource = Me.BindingSource5
        Me.DataGridView3.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.RowHeadersDefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridView3.Size = New System.Drawing.Size(1216, 329)
        Me.DataGridView3.TabIndex = 27
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "SN_LR"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Серия и № рецепта"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "DATE_OTP"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Дата отпуска"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Width = 80
        '
        'FAMDataGridViewTextBoxColumn1
        '
        Me.FAMDataGridViewTextBoxColumn1.DataPropertyName = "FAM"
        Me.FAMDataGridViewTextBoxColumn1.HeaderText = "Фамилия"
        Me.FAMDataGridViewTextBoxColumn1.Name = "FAMDataGridViewTextBoxColumn1"
        Me.FAMDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'IMDataGridViewTextBoxColumn1
        '
        Me.IMDataGridViewTextBoxColumn1.DataPropertyName = "IM"
        Me.IMDataGridViewTextBoxColumn1.HeaderText = "Имя"
        Me.IMDataGridViewTextBoxColumn1.Name = "IMDataGridViewTextBoxColumn1"
        Me.IMDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'OTDataGridViewTextBoxColumn1
        '
        Me.OTDataGridViewTextBoxColumn1.DataPropertyName = "OT"
        Me.OTDataGridViewTextBoxColumn1.HeaderText = "Отчество"
        Me.OTDataGridViewTextBoxColumn1.Name = "OTDataGridViewTextBoxColumn1"
        Me.OTDataGridViewTextBoxColumn1.ReadOnly = True
        Me.OTDataGridViewTextBoxColumn1.Width = 110
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "DS"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn30.HeaderText = "Диагноз"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Width = 60
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "NOMK_LS"
        Me.DataGridViewTextBoxColumn31.HeaderText = "NOMK_LS"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Visible = False
        '
        'TNDataGridViewTextBoxColumn
        '
        Me.TNDataGridViewTextBoxColumn.DataPropertyName = "TN"
        Me.TNDataGridViewTextBoxColumn.HeaderText = "Торговое наименование лекарственного средства"
        Me.TNDataGridViewTextBoxColumn.Name = "TNDataGridViewTextBoxColumn"
        Me.TNDataGridViewTextBoxColumn.ReadOnly = True
        Me.TNDataGridViewTextBoxColumn.Width = 370
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "KO_ALL"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "N3"
        DataGridViewCellStyle28.NullValue = Nothing
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn32.HeaderText = "Кол-во (уп.)"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 60
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "SL_ALL"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "N2"
        DataGridViewCellStyle29.NullValue = Nothing
        Me.DataGridViewTextBoxColumn33.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn33.HeaderText = "Сумма (руб.)"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Width = 80
        '
        'ERR_TYPE
        '
        Me.ERR_TYPE.DataPropertyName = "ERR_TYPE"
        Me.ERR_TYPE.HeaderText = "E0"
        Me.ERR_TYPE.Name = "ERR_TYPE"
        Me.ERR_TYPE.ReadOnly = True
        Me.ERR_TYPE.Width = 30
        '
        'ERR1_TYPE
        '
        Me.ERR1_TYPE.DataPropertyName = "ERR1_TYPE"
        Me.ERR1_TYPE.HeaderText = "E1"
        Me.ERR1_TYPE.Name = "ERR1_TYPE"
        Me.ERR1_TYPE.ReadOnly = True
        Me.ERR1_TYPE.Width = 30
        '
        'ERR2_TYPE
        '
        Me.ERR2_TYPE.DataPropertyName = "ERR2_TYPE"
        Me.ERR2_TYPE.HeaderText = "E2"
        Me.ERR2_TYPE.Name = "ERR2_TYPE"
        Me.ERR2_TYPE.ReadOnly = True
        Me.ERR2_TYPE.Width = 30
        '
        'STATUS
        '
        Me.STATUS.DataPropertyName = "STATUS"
        Me.STATUS.HeaderText = "STATUS"
        Me.STATUS.Name = "STATUS"
        Me.STATUS.ReadOnly = True
        Me.STATUS.Visible = False
        '
        'SS
        '
        Me.SS.DataPropertyName = "SS"
        Me.SS.HeaderText = "SS"
        Me.SS.Name = "SS"
        Me.SS.ReadOnly = True
        Me.SS.Visible = False
        '
        'W
        '
        Me.W.DataPropertyName = "W"
        Me.W.HeaderText = "W"
        Me.W.Name = "W"
        Me.W.ReadOnly = True
        Me.W.Visible = False
        '
        'DR
        '
        Me.DR.DataPropertyName = "DR"
        Me.DR.HeaderText = "DR"
        Me.DR.Name = "DR"
        Me.DR.ReadOnly = True
        Me.DR.Visible = False
        '
        'C_KAT
        '
        Me.C_KAT.DataPropertyName = "C_KAT"
        Me.C_KAT.HeaderText = "C_KAT"
        Me.C_KAT.Name = "C_KAT"
        Me.C_KAT.ReadOnly = True
        Me.C_KAT.Visible = False
        '
        'SN_POL
        '
        Me.SN_POL.DataPropertyName = "SN_POL"
        Me.SN_POL.HeaderText = "SN_POL"
        Me.SN_POL.Name = "SN_POL"
        Me.SN_POL.ReadOnly = True
        Me.SN_POL.Visible = False
        '
        'C_OGRN
        '
        Me.C_OGRN.DataPropertyName = "C_OGRN"
        Me.C_OGRN.HeaderText = "C_OGRN"
        Me.C_OGRN.Name = "C_OGRN"
        Me.C_OGRN.ReadOnly = True
        Me.C_OGRN.Visible = False
        '
        'MCOD
        '
        Me.MCOD.DataPropertyName = "MCOD"
        Me.MCOD.HeaderText = "MCOD"
        Me.MCOD.Name = "MCOD"
        Me.MCOD.ReadOnly = True
        Me.MCOD.Visible = False
        '
        'PCOD
        '
        Me.PCOD.DataPropertyName = "PCOD"
        Me.PCOD.HeaderText = "PCOD"
        Me.PCOD.Name = "PCOD"
        Me.PCOD.ReadOnly = True
        Me.PCOD.Visible = False
        '
        'DATE_VR
        '
        Me.DATE_VR.DataPropertyName = "DATE_VR"
        Me.DATE_VR.HeaderText = "DATE_VR"
        Me.DATE_VR.Name = "DATE_VR"
        Me.DATE_VR.ReadOnly = True
        Me.DATE_VR.Visible = False
        '
        'C_FINL
        '
        Me.C_FINL.DataPropertyName = "C_FINL"
        Me.C_FINL.HeaderText = "C_FINL"
        Me.C_FINL.Name = "C_FINL"
        Me.C_FINL.ReadOnly = True
        Me.C_FINL.Visible = False
        '
        'PR_LR
        '
        Me.PR_LR.DataPropertyName = "PR_LR"
        Me.PR_LR.HeaderText = "PR_LR"
        Me.PR_LR.Name = "PR_LR"
        Me.PR_LR.ReadOnly = True
        Me.PR_LR.Visible = False
        '
        'A_COD
        '
        Me.A_COD.DataPropertyName = "A_COD"
        Me.A_COD.HeaderText = "A_COD"
        Me.A_COD.Name = "A_COD"
        Me.A_COD.ReadOnly = True
        Me.A_COD.Visible = False
        '
        'DOZ_ME
        '
        Me.DOZ_ME.DataPropertyName = "DOZ_ME"
        Me.DOZ_ME.HeaderText = "DOZ_ME"
        Me.DOZ_ME.Name = "DOZ_ME"
        Me.DOZ_ME.ReadOnly = True
        Me.DOZ_ME.Visible = False
        '
        'DATE_OBR
        '
        Me.DATE_OBR.DataPropertyName = "DATE_OBR"
        Me.DATE_OBR.HeaderText = "DATE_OBR"
        Me.DATE_OBR.Name = "DATE_OBR"
        Me.DATE_OBR.ReadOnly = True
        Me.DATE_OBR.Visible = False
        '
        'D_TYPE
        '
        Me.D_TYPE.DataPropertyName = "D_TYPE"
        Me.D_TYPE.HeaderText = "D_TYPE"
        Me.D_TYPE.Name = "D_TYPE"
        Me.D_TYPE.ReadOnly = True
        Me.D_TYPE.Visible = False
        '
        'C_PFS
        '
        Me.C_PFS.DataPropertyName = "C_PFS"
        Me.C_PFS.HeaderText = "C_PFS"
        Me.C_PFS.Name = "C_PFS"
        Me.C_PFS.ReadOnly = True
        Me.C_PFS.Visible = False
        '
        'BindingSource5
        '
        Me.BindingSource5.DataMember = "DataTable1"
        Me.BindingSource5.DataSource = Me.DataSet3
        '
        'DataSet3
        '
        Me.DataSet3.DataSetName = "DataSet3"
        Me.DataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigator2
        '
        Me.BindingNavigator2.AddNewItem = Nothing
        Me.BindingNavigator2.BindingSource = Me.BindingSource5
        Me.BindingNavigator2.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigator2.DeleteItem = Nothing
        Me.BindingNavigator2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.ToolStripSeparator2, Me.ToolStripButton8, Me.ToolStripSeparator4, Me.ToolStripButton6, Me.ToolStripSeparator6, Me.ToolStripButton7, Me.ToolStripSeparator7})
        Me.BindingNavigator2.Location = New System.Drawing.Point(0, 332)
        Me.BindingNavigator2.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigator2.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigator2.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigator2.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigator2.Name = "BindingNavigator2"
        Me.BindingNavigator2.PositionItem = Me.BindingNavigatorPositionItem1
        Me.BindingNavigator2.Size = New System.Drawing.Size(1219, 25)
        Me.BindingNavigator2.TabIndex = 21
        Me.BindingNavigator2.Text = "BindingNavigator2"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem1.Text = "of {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem1.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem1.Text = "Move previous"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem1.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem1.Text = "Move last"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ToolStripButton8.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripButton8.Image = Global.REGISTR.My.Resources.Resources.Panel_Setting
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripButton8.Text = "Протокол"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ToolStripButton6.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripButton6.Image = Global.REGISTR.My.Resources.Resources.yes48x48_24_bit
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(236, 22)
        Me.ToolStripButton6.Text = "Утверждение результатов контроля"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ToolStripButton7.ForeColor = System.Drawing.Color.Blue
        Me.ToolStripButton7.Image = Global.REGISTR.My.Resources.Resources.save_as48x48_24_bit
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(149, 22)
        Me.ToolStripButton7.Text = "Вывод файла отказов"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "select * from l.dbf"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\;Persist Security Info=False;Ext" & _
            "ended Properties=""dbase 5.0"""
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'Button10
        '
        Me.Button10.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button10.Location = New System.Drawing.Point(567, 732)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 32
        Me.Button10.Text = "Выход"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "dbf"
        Me.OpenFileDialog1.Filter = "Файлы DBASE|*.dbf"
        Me.OpenFileDialog1.InitialDirectory = "c:/"
        Me.OpenFileDialog1.Multiselect = True
        Me.OpenFileDialog1.Title = "   Контроль"
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "select * from p.dbf"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        '
        'OleDbDataAdapter2
        '
        Me.OleDbDataAdapter2.DeleteCommand = Me.OleDbDeleteCommand2
        Me.OleDbDataAdapter2.InsertCommand = Me.OleDbInsertCommand2
        Me.OleDbDataAdapter2.SelectCommand = Me.OleDbSelectCommand2
        Me.OleDbDataAdapter2.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'Report1
        '
        Me.Report1.ReportResourceString = resources.GetString("Report1.ReportResourceString")
        '
        'EnvironmentSettings1
        '
        DesignerSettings1.DefaultFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DesignerSettings1.Icon = CType(resources.GetObject("DesignerSettings1.Icon"), System.Drawing.Icon)
        Me.EnvironmentSettings1.DesignerSettings = DesignerSettings1
        EmailSettings1.Address = ""
        EmailSettings1.Host = ""
        EmailSettings1.MessageTemplate = ""
        EmailSettings1.Name = ""
        EmailSettings1.Password = ""
        EmailSettings1.UserName = ""
        Me.EnvironmentSettings1.EmailSettings = EmailSettings1
        PreviewSettings1.Buttons = CType(3251, FastReport.PreviewButtons)
        PreviewSettings1.Icon = CType(resources.GetObject("PreviewSettings1.Icon"), System.Drawing.Icon)
        PreviewSettings1.Text = ""
        Me.EnvironmentSettings1.PreviewSettings = PreviewSettings1
        ReportSettings1.DefaultLanguage = FastReport.Language.Vb
        Me.EnvironmentSettings1.ReportSettings = ReportSettings1
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.Connection = Me.OleDbConnection2
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "Выберете или создайте папку для записи файлов :"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "APT_RP_P"
        Me.BindingSource1.DataSource = GetType(REGISTR.localhost18.APT_RP1)
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "APT_RP_L"
        Me.BindingSource2.DataSource = GetType(REGISTR.localhost18.APT_RP1)
        '
        'Kontrol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1238, 767)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Kontrol"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "    Контроль отпущенных рецептов"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator2.ResumeLayout(False)
        Me.BindingNavigator2.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
