Partial Class ReestrRP_podrobno
    Inherits System.Windows.Forms.Form

    'NOTE: Процедура, описанная ниже, является обязательной для конструктора форм Windows.
    'Для ее изменения используйте конструктор форм Windows. 
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle1 = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReestrRP_podrobno))
        Dim DesignerSettings1 As FastReport.Design.DesignerSettings = New FastReport.Design.DesignerSettings
        Dim EmailSettings1 As FastReport.Export.Email.EmailSettings = New FastReport.Export.Email.EmailSettings
        Dim PreviewSettings1 As FastReport.PreviewSettings = New FastReport.PreviewSettings
        Dim ReportSettings1 As FastReport.ReportSettings = New FastReport.ReportSettings
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.MaskedTextBox3 = New System.Windows.Forms.MaskedTextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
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
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ПодробноToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ФильтрToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ПоискToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.РезультатыКонтроляToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ПечатьРеестраToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ПротоколКонтроляToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet3 = New REGISTR.DataSet3
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Button1 = New System.Windows.Forms.Button
        Me.Report1 = New FastReport.Report
        Me.EnvironmentSettings1 = New FastReport.EnvironmentSettings
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.SSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FAMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CKATDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SNPOLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COGRNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MCODDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PCODDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SNLRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DATEVRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CFINLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRLRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ACODDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NOMKLSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TNDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KOALLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DOZMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CPFSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DATEOBRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DATEOTPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SLALLDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DTYPEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ERRTYPEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ERR1TYPEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ERR2TYPEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STATUSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataSet2 = New System.Data.DataSet
        Me.DataTable2 = New System.Data.DataTable
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.SSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FAMDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IMDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OTDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DRDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CKATDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SNPOLDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COGRNDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MCODDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PCODDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SNLRDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DATEVRDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CFINLDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRLRDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ACODDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NOMKLSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TNDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KOALLDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DOZMEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CPFSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DATEOBRDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DATEOTPDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SLALLDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DTYPEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ERRTYPEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ERR1TYPEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ERR2TYPEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STATUSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox3)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox2)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox1)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1219, 85)
        Me.GroupBox2.TabIndex = 30
        Me.GroupBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(223, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Label2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(157, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 16)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Фильтр:"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.ForeColor = System.Drawing.Color.Blue
        Me.TextBox1.Location = New System.Drawing.Point(511, 59)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(517, 20)
        Me.TextBox1.TabIndex = 24
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox3.Location = New System.Drawing.Point(882, 25)
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.ReadOnly = True
        Me.MaskedTextBox3.Size = New System.Drawing.Size(146, 20)
        Me.MaskedTextBox3.TabIndex = 22
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(806, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 13)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Тип реестра"
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox2.Location = New System.Drawing.Point(660, 26)
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.ReadOnly = True
        Me.MaskedTextBox2.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox2.TabIndex = 17
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox1.Location = New System.Drawing.Point(415, 26)
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.ReadOnly = True
        Me.MaskedTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.MaskedTextBox1.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(577, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Дата реестра"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(227, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(181, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Номер реестра фарморганизации"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DataGridView3)
        Me.Panel1.Controls.Add(Me.BindingNavigator1)
        Me.Panel1.Location = New System.Drawing.Point(12, 103)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1215, 503)
        Me.Panel1.TabIndex = 31
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AutoGenerateColumns = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.FAMDataGridViewTextBoxColumn1, Me.IMDataGridViewTextBoxColumn1, Me.OTDataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.TNDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.ERR_TYPE, Me.ERR1_TYPE, Me.ERR2_TYPE, Me.STATUS, Me.SS, Me.W, Me.DR, Me.C_KAT, Me.SN_POL, Me.C_OGRN, Me.MCOD, Me.PCOD, Me.DATE_VR, Me.C_FINL, Me.PR_LR, Me.A_COD, Me.DOZ_ME, Me.DATE_OBR, Me.D_TYPE, Me.C_PFS})
        Me.DataGridView3.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView3.DataSource = Me.BindingSource5
        Me.DataGridView3.Location = New System.Drawing.Point(0, 3)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView3.Size = New System.Drawing.Size(1216, 472)
        Me.DataGridView3.TabIndex = 28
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
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle2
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
        Me.TNDataGridViewTextBoxColumn.HeaderText = "Наименование лекарственного средства"
        Me.TNDataGridViewTextBoxColumn.Name = "TNDataGridViewTextBoxColumn"
        Me.TNDataGridViewTextBoxColumn.ReadOnly = True
        Me.TNDataGridViewTextBoxColumn.Width = 370
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "KO_ALL"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N3"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn32.HeaderText = "Кол-во (уп.)"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 60
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "SL_ALL"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn33.DefaultCellStyle = DataGridViewCellStyle1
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
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПодробноToolStripMenuItem, Me.ФильтрToolStripMenuItem1, Me.ПоискToolStripMenuItem, Me.ToolStripSeparator3, Me.РезультатыКонтроляToolStripMenuItem, Me.ToolStripSeparator2, Me.ПечатьРеестраToolStripMenuItem, Me.ПротоколКонтроляToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(198, 148)
        '
        'ПодробноToolStripMenuItem
        '
        Me.ПодробноToolStripMenuItem.Image = Global.REGISTR.My.Resources.Resources.Panel_Setting
        Me.ПодробноToolStripMenuItem.Name = "ПодробноToolStripMenuItem"
        Me.ПодробноToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ПодробноToolStripMenuItem.Text = "Рецепт подробно"
        '
        'ФильтрToolStripMenuItem1
        '
        Me.ФильтрToolStripMenuItem1.Image = Global.REGISTR.My.Resources.Resources.one_page48x48_24_bit1
        Me.ФильтрToolStripMenuItem1.Name = "ФильтрToolStripMenuItem1"
        Me.ФильтрToolStripMenuItem1.Size = New System.Drawing.Size(197, 22)
        Me.ФильтрToolStripMenuItem1.Text = "Фильтр"
        '
        'ПоискToolStripMenuItem
        '
        Me.ПоискToolStripMenuItem.Image = Global.REGISTR.My.Resources.Resources.find48x48_24_bit
        Me.ПоискToolStripMenuItem.Name = "ПоискToolStripMenuItem"
        Me.ПоискToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ПоискToolStripMenuItem.Text = "Поиск"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(194, 6)
        '
        'РезультатыКонтроляToolStripMenuItem
        '
        Me.РезультатыКонтроляToolStripMenuItem.Image = Global.REGISTR.My.Resources.Resources.MSGBOX04
        Me.РезультатыКонтроляToolStripMenuItem.Name = "РезультатыКонтроляToolStripMenuItem"
        Me.РезультатыКонтроляToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.РезультатыКонтроляToolStripMenuItem.Text = "Результаты контроля"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(194, 6)
        '
        'ПечатьРеестраToolStripMenuItem
        '
        Me.ПечатьРеестраToolStripMenuItem.Image = Global.REGISTR.My.Resources.Resources.print48x48_24_bit
        Me.ПечатьРеестраToolStripMenuItem.Name = "ПечатьРеестраToolStripMenuItem"
        Me.ПечатьРеестраToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ПечатьРеестраToolStripMenuItem.Text = "Печать реестра"
        '
        'ПротоколКонтроляToolStripMenuItem
        '
        Me.ПротоколКонтроляToolStripMenuItem.Image = Global.REGISTR.My.Resources.Resources.print48x48_24_bit
        Me.ПротоколКонтроляToolStripMenuItem.Name = "ПротоколКонтроляToolStripMenuItem"
        Me.ПротоколКонтроляToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ПротоколКонтроляToolStripMenuItem.Text = "Протокол контроля"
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
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.BindingSource5
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 478)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(1215, 25)
        Me.BindingNavigator1.TabIndex = 1
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Location = New System.Drawing.Point(610, 612)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "Выход"
        Me.Button1.UseVisualStyleBackColor = True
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
        PreviewSettings1.Buttons = CType(3255, FastReport.PreviewButtons)
        PreviewSettings1.Icon = CType(resources.GetObject("PreviewSettings1.Icon"), System.Drawing.Icon)
        PreviewSettings1.Text = ""
        Me.EnvironmentSettings1.PreviewSettings = PreviewSettings1
        ReportSettings1.DefaultLanguage = FastReport.Language.Vb
        Me.EnvironmentSettings1.ReportSettings = ReportSettings1
        '
        'BindingSource1
        '
        Me.BindingSource1.DataSource = Me.BindingSource5
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "C_OGRN"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "M_NAMES"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SSDataGridViewTextBoxColumn, Me.FAMDataGridViewTextBoxColumn, Me.IMDataGridViewTextBoxColumn, Me.OTDataGridViewTextBoxColumn, Me.WDataGridViewTextBoxColumn, Me.DRDataGridViewTextBoxColumn, Me.CKATDataGridViewTextBoxColumn, Me.SNPOLDataGridViewTextBoxColumn, Me.COGRNDataGridViewTextBoxColumn, Me.MCODDataGridViewTextBoxColumn, Me.PCODDataGridViewTextBoxColumn, Me.DSDataGridViewTextBoxColumn, Me.SNLRDataGridViewTextBoxColumn, Me.DATEVRDataGridViewTextBoxColumn, Me.CFINLDataGridViewTextBoxColumn, Me.PRLRDataGridViewTextBoxColumn, Me.ACODDataGridViewTextBoxColumn, Me.NOMKLSDataGridViewTextBoxColumn, Me.TNDataGridViewTextBoxColumn1, Me.KOALLDataGridViewTextBoxColumn, Me.DOZMEDataGridViewTextBoxColumn, Me.CPFSDataGridViewTextBoxColumn, Me.DATEOBRDataGridViewTextBoxColumn, Me.DATEOTPDataGridViewTextBoxColumn, Me.SLALLDataGridViewTextBoxColumn, Me.DTYPEDataGridViewTextBoxColumn, Me.ERRTYPEDataGridViewTextBoxColumn, Me.ERR1TYPEDataGridViewTextBoxColumn, Me.ERR2TYPEDataGridViewTextBoxColumn, Me.STATUSDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.BindingSource1
        Me.DataGridView1.Location = New System.Drawing.Point(110, 609)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(92, 49)
        Me.DataGridView1.TabIndex = 33
        Me.DataGridView1.Visible = False
        '
        'SSDataGridViewTextBoxColumn
        '
        Me.SSDataGridViewTextBoxColumn.DataPropertyName = "SS"
        Me.SSDataGridViewTextBoxColumn.HeaderText = "SS"
        Me.SSDataGridViewTextBoxColumn.Name = "SSDataGridViewTextBoxColumn"
        Me.SSDataGridViewTextBoxColumn.ReadOnly = True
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
        'CKATDataGridViewTextBoxColumn
        '
        Me.CKATDataGridViewTextBoxColumn.DataPropertyName = "C_KAT"
        Me.CKATDataGridViewTextBoxColumn.HeaderText = "C_KAT"
        Me.CKATDataGridViewTextBoxColumn.Name = "CKATDataGridViewTextBoxColumn"
        Me.CKATDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SNPOLDataGridViewTextBoxColumn
        '
        Me.SNPOLDataGridViewTextBoxColumn.DataPropertyName = "SN_POL"
        Me.SNPOLDataGridViewTextBoxColumn.HeaderText = "SN_POL"
        Me.SNPOLDataGridViewTextBoxColumn.Name = "SNPOLDataGridViewTextBoxColumn"
        Me.SNPOLDataGridViewTextBoxColumn.ReadOnly = True
        '
        'COGRNDataGridViewTextBoxColumn
        '
        Me.COGRNDataGridViewTextBoxColumn.DataPropertyName = "C_OGRN"
        Me.COGRNDataGridViewTextBoxColumn.HeaderText = "C_OGRN"
        Me.COGRNDataGridViewTextBoxColumn.Name = "COGRNDataGridViewTextBoxColumn"
        Me.COGRNDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MCODDataGridViewTextBoxColumn
        '
        Me.MCODDataGridViewTextBoxColumn.DataPropertyName = "MCOD"
        Me.MCODDataGridViewTextBoxColumn.HeaderText = "MCOD"
        Me.MCODDataGridViewTextBoxColumn.Name = "MCODDataGridViewTextBoxColumn"
        Me.MCODDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PCODDataGridViewTextBoxColumn
        '
        Me.PCODDataGridViewTextBoxColumn.DataPropertyName = "PCOD"
        Me.PCODDataGridViewTextBoxColumn.HeaderText = "PCOD"
        Me.PCODDataGridViewTextBoxColumn.Name = "PCODDataGridViewTextBoxColumn"
        Me.PCODDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DSDataGridViewTextBoxColumn
        '
        Me.DSDataGridViewTextBoxColumn.DataPropertyName = "DS"
        Me.DSDataGridViewTextBoxColumn.HeaderText = "DS"
        Me.DSDataGridViewTextBoxColumn.Name = "DSDataGridViewTextBoxColumn"
        Me.DSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SNLRDataGridViewTextBoxColumn
        '
        Me.SNLRDataGridViewTextBoxColumn.DataPropertyName = "SN_LR"
        Me.SNLRDataGridViewTextBoxColumn.HeaderText = "SN_LR"
        Me.SNLRDataGridViewTextBoxColumn.Name = "SNLRDataGridViewTextBoxColumn"
        Me.SNLRDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DATEVRDataGridViewTextBoxColumn
        '
        Me.DATEVRDataGridViewTextBoxColumn.DataPropertyName = "DATE_VR"
        Me.DATEVRDataGridViewTextBoxColumn.HeaderText = "DATE_VR"
        Me.DATEVRDataGridViewTextBoxColumn.Name = "DATEVRDataGridViewTextBoxColumn"
        Me.DATEVRDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CFINLDataGridViewTextBoxColumn
        '
        Me.CFINLDataGridViewTextBoxColumn.DataPropertyName = "C_FINL"
        Me.CFINLDataGridViewTextBoxColumn.HeaderText = "C_FINL"
        Me.CFINLDataGridViewTextBoxColumn.Name = "CFINLDataGridViewTextBoxColumn"
        Me.CFINLDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PRLRDataGridViewTextBoxColumn
        '
        Me.PRLRDataGridViewTextBoxColumn.DataPropertyName = "PR_LR"
        Me.PRLRDataGridViewTextBoxColumn.HeaderText = "PR_LR"
        Me.PRLRDataGridViewTextBoxColumn.Name = "PRLRDataGridViewTextBoxColumn"
        Me.PRLRDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ACODDataGridViewTextBoxColumn
        '
        Me.ACODDataGridViewTextBoxColumn.DataPropertyName = "A_COD"
        Me.ACODDataGridViewTextBoxColumn.HeaderText = "A_COD"
        Me.ACODDataGridViewTextBoxColumn.Name = "ACODDataGridViewTextBoxColumn"
        Me.ACODDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NOMKLSDataGridViewTextBoxColumn
        '
        Me.NOMKLSDataGridViewTextBoxColumn.DataPropertyName = "NOMK_LS"
        Me.NOMKLSDataGridViewTextBoxColumn.HeaderText = "NOMK_LS"
        Me.NOMKLSDataGridViewTextBoxColumn.Name = "NOMKLSDataGridViewTextBoxColumn"
        Me.NOMKLSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TNDataGridViewTextBoxColumn1
        '
        Me.TNDataGridViewTextBoxColumn1.DataPropertyName = "TN"
        Me.TNDataGridViewTextBoxColumn1.HeaderText = "TN"
        Me.TNDataGridViewTextBoxColumn1.Name = "TNDataGridViewTextBoxColumn1"
        Me.TNDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'KOALLDataGridViewTextBoxColumn
        '
        Me.KOALLDataGridViewTextBoxColumn.DataPropertyName = "KO_ALL"
        Me.KOALLDataGridViewTextBoxColumn.HeaderText = "KO_ALL"
        Me.KOALLDataGridViewTextBoxColumn.Name = "KOALLDataGridViewTextBoxColumn"
        Me.KOALLDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DOZMEDataGridViewTextBoxColumn
        '
        Me.DOZMEDataGridViewTextBoxColumn.DataPropertyName = "DOZ_ME"
        Me.DOZMEDataGridViewTextBoxColumn.HeaderText = "DOZ_ME"
        Me.DOZMEDataGridViewTextBoxColumn.Name = "DOZMEDataGridViewTextBoxColumn"
        Me.DOZMEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CPFSDataGridViewTextBoxColumn
        '
        Me.CPFSDataGridViewTextBoxColumn.DataPropertyName = "C_PFS"
        Me.CPFSDataGridViewTextBoxColumn.HeaderText = "C_PFS"
        Me.CPFSDataGridViewTextBoxColumn.Name = "CPFSDataGridViewTextBoxColumn"
        Me.CPFSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DATEOBRDataGridViewTextBoxColumn
        '
        Me.DATEOBRDataGridViewTextBoxColumn.DataPropertyName = "DATE_OBR"
        Me.DATEOBRDataGridViewTextBoxColumn.HeaderText = "DATE_OBR"
        Me.DATEOBRDataGridViewTextBoxColumn.Name = "DATEOBRDataGridViewTextBoxColumn"
        Me.DATEOBRDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DATEOTPDataGridViewTextBoxColumn
        '
        Me.DATEOTPDataGridViewTextBoxColumn.DataPropertyName = "DATE_OTP"
        Me.DATEOTPDataGridViewTextBoxColumn.HeaderText = "DATE_OTP"
        Me.DATEOTPDataGridViewTextBoxColumn.Name = "DATEOTPDataGridViewTextBoxColumn"
        Me.DATEOTPDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SLALLDataGridViewTextBoxColumn
        '
        Me.SLALLDataGridViewTextBoxColumn.DataPropertyName = "SL_ALL"
        Me.SLALLDataGridViewTextBoxColumn.HeaderText = "SL_ALL"
        Me.SLALLDataGridViewTextBoxColumn.Name = "SLALLDataGridViewTextBoxColumn"
        Me.SLALLDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DTYPEDataGridViewTextBoxColumn
        '
        Me.DTYPEDataGridViewTextBoxColumn.DataPropertyName = "D_TYPE"
        Me.DTYPEDataGridViewTextBoxColumn.HeaderText = "D_TYPE"
        Me.DTYPEDataGridViewTextBoxColumn.Name = "DTYPEDataGridViewTextBoxColumn"
        Me.DTYPEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ERRTYPEDataGridViewTextBoxColumn
        '
        Me.ERRTYPEDataGridViewTextBoxColumn.DataPropertyName = "ERR_TYPE"
        Me.ERRTYPEDataGridViewTextBoxColumn.HeaderText = "ERR_TYPE"
        Me.ERRTYPEDataGridViewTextBoxColumn.Name = "ERRTYPEDataGridViewTextBoxColumn"
        Me.ERRTYPEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ERR1TYPEDataGridViewTextBoxColumn
        '
        Me.ERR1TYPEDataGridViewTextBoxColumn.DataPropertyName = "ERR1_TYPE"
        Me.ERR1TYPEDataGridViewTextBoxColumn.HeaderText = "ERR1_TYPE"
        Me.ERR1TYPEDataGridViewTextBoxColumn.Name = "ERR1TYPEDataGridViewTextBoxColumn"
        Me.ERR1TYPEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ERR2TYPEDataGridViewTextBoxColumn
        '
        Me.ERR2TYPEDataGridViewTextBoxColumn.DataPropertyName = "ERR2_TYPE"
        Me.ERR2TYPEDataGridViewTextBoxColumn.HeaderText = "ERR2_TYPE"
        Me.ERR2TYPEDataGridViewTextBoxColumn.Name = "ERR2TYPEDataGridViewTextBoxColumn"
        Me.ERR2TYPEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'STATUSDataGridViewTextBoxColumn
        '
        Me.STATUSDataGridViewTextBoxColumn.DataPropertyName = "STATUS"
        Me.STATUSDataGridViewTextBoxColumn.HeaderText = "STATUS"
        Me.STATUSDataGridViewTextBoxColumn.Name = "STATUSDataGridViewTextBoxColumn"
        Me.STATUSDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataSet2
        '
        Me.DataSet2.DataSetName = "NewDataSet"
        Me.DataSet2.Tables.AddRange(New System.Data.DataTable() {Me.DataTable2})
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn3, Me.DataColumn4})
        Me.DataTable2.TableName = "Table1"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "FO_OGRN"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "FO_NAMES"
        '
        'BindingSource2
        '
        Me.BindingSource2.DataSource = Me.BindingSource5
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SSDataGridViewTextBoxColumn1, Me.FAMDataGridViewTextBoxColumn2, Me.IMDataGridViewTextBoxColumn2, Me.OTDataGridViewTextBoxColumn2, Me.WDataGridViewTextBoxColumn1, Me.DRDataGridViewTextBoxColumn1, Me.CKATDataGridViewTextBoxColumn1, Me.SNPOLDataGridViewTextBoxColumn1, Me.COGRNDataGridViewTextBoxColumn1, Me.MCODDataGridViewTextBoxColumn1, Me.PCODDataGridViewTextBoxColumn1, Me.DSDataGridViewTextBoxColumn1, Me.SNLRDataGridViewTextBoxColumn1, Me.DATEVRDataGridViewTextBoxColumn1, Me.CFINLDataGridViewTextBoxColumn1, Me.PRLRDataGridViewTextBoxColumn1, Me.ACODDataGridViewTextBoxColumn1, Me.NOMKLSDataGridViewTextBoxColumn1, Me.TNDataGridViewTextBoxColumn2, Me.KOALLDataGridViewTextBoxColumn1, Me.DOZMEDataGridViewTextBoxColumn1, Me.CPFSDataGridViewTextBoxColumn1, Me.DATEOBRDataGridViewTextBoxColumn1, Me.DATEOTPDataGridViewTextBoxColumn1, Me.SLALLDataGridViewTextBoxColumn1, Me.DTYPEDataGridViewTextBoxColumn1, Me.ERRTYPEDataGridViewTextBoxColumn1, Me.ERR1TYPEDataGridViewTextBoxColumn1, Me.ERR2TYPEDataGridViewTextBoxColumn1, Me.STATUSDataGridViewTextBoxColumn1})
        Me.DataGridView2.DataSource = Me.BindingSource2
        Me.DataGridView2.Location = New System.Drawing.Point(225, 612)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.Size = New System.Drawing.Size(95, 46)
        Me.DataGridView2.TabIndex = 29
        Me.DataGridView2.Visible = False
        '
        'SSDataGridViewTextBoxColumn1
        '
        Me.SSDataGridViewTextBoxColumn1.DataPropertyName = "SS"
        Me.SSDataGridViewTextBoxColumn1.HeaderText = "SS"
        Me.SSDataGridViewTextBoxColumn1.Name = "SSDataGridViewTextBoxColumn1"
        Me.SSDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'FAMDataGridViewTextBoxColumn2
        '
        Me.FAMDataGridViewTextBoxColumn2.DataPropertyName = "FAM"
        Me.FAMDataGridViewTextBoxColumn2.HeaderText = "FAM"
        Me.FAMDataGridViewTextBoxColumn2.Name = "FAMDataGridViewTextBoxColumn2"
        Me.FAMDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'IMDataGridViewTextBoxColumn2
        '
        Me.IMDataGridViewTextBoxColumn2.DataPropertyName = "IM"
        Me.IMDataGridViewTextBoxColumn2.HeaderText = "IM"
        Me.IMDataGridViewTextBoxColumn2.Name = "IMDataGridViewTextBoxColumn2"
        Me.IMDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'OTDataGridViewTextBoxColumn2
        '
        Me.OTDataGridViewTextBoxColumn2.DataPropertyName = "OT"
        Me.OTDataGridViewTextBoxColumn2.HeaderText = "OT"
        Me.OTDataGridViewTextBoxColumn2.Name = "OTDataGridViewTextBoxColumn2"
        Me.OTDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'WDataGridViewTextBoxColumn1
        '
        Me.WDataGridViewTextBoxColumn1.DataPropertyName = "W"
        Me.WDataGridViewTextBoxColumn1.HeaderText = "W"
        Me.WDataGridViewTextBoxColumn1.Name = "WDataGridViewTextBoxColumn1"
        Me.WDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DRDataGridViewTextBoxColumn1
        '
        Me.DRDataGridViewTextBoxColumn1.DataPropertyName = "DR"
        Me.DRDataGridViewTextBoxColumn1.HeaderText = "DR"
        Me.DRDataGridViewTextBoxColumn1.Name = "DRDataGridViewTextBoxColumn1"
        Me.DRDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'CKATDataGridViewTextBoxColumn1
        '
        Me.CKATDataGridViewTextBoxColumn1.DataPropertyName = "C_KAT"
        Me.CKATDataGridViewTextBoxColumn1.HeaderText = "C_KAT"
        Me.CKATDataGridViewTextBoxColumn1.Name = "CKATDataGridViewTextBoxColumn1"
        Me.CKATDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'SNPOLDataGridViewTextBoxColumn1
        '
        Me.SNPOLDataGridViewTextBoxColumn1.DataPropertyName = "SN_POL"
        Me.SNPOLDataGridViewTextBoxColumn1.HeaderText = "SN_POL"
        Me.SNPOLDataGridViewTextBoxColumn1.Name = "SNPOLDataGridViewTextBoxColumn1"
        Me.SNPOLDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'COGRNDataGridViewTextBoxColumn1
        '
        Me.COGRNDataGridViewTextBoxColumn1.DataPropertyName = "C_OGRN"
        Me.COGRNDataGridViewTextBoxColumn1.HeaderText = "C_OGRN"
        Me.COGRNDataGridViewTextBoxColumn1.Name = "COGRNDataGridViewTextBoxColumn1"
        Me.COGRNDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'MCODDataGridViewTextBoxColumn1
        '
        Me.MCODDataGridViewTextBoxColumn1.DataPropertyName = "MCOD"
        Me.MCODDataGridViewTextBoxColumn1.HeaderText = "MCOD"
        Me.MCODDataGridViewTextBoxColumn1.Name = "MCODDataGridViewTextBoxColumn1"
        Me.MCODDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PCODDataGridViewTextBoxColumn1
        '
        Me.PCODDataGridViewTextBoxColumn1.DataPropertyName = "PCOD"
        Me.PCODDataGridViewTextBoxColumn1.HeaderText = "PCOD"
        Me.PCODDataGridViewTextBoxColumn1.Name = "PCODDataGridViewTextBoxColumn1"
        Me.PCODDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DSDataGridViewTextBoxColumn1
        '
        Me.DSDataGridViewTextBoxColumn1.DataPropertyName = "DS"
        Me.DSDataGridViewTextBoxColumn1.HeaderText = "DS"
        Me.DSDataGridViewTextBoxColumn1.Name = "DSDataGridViewTextBoxColumn1"
        Me.DSDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'SNLRDataGridViewTextBoxColumn1
        '
        Me.SNLRDataGridViewTextBoxColumn1.DataPropertyName = "SN_LR"
        Me.SNLRDataGridViewTextBoxColumn1.HeaderText = "SN_LR"
        Me.SNLRDataGridViewTextBoxColumn1.Name = "SNLRDataGridViewTextBoxColumn1"
        Me.SNLRDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DATEVRDataGridViewTextBoxColumn1
        '
        Me.DATEVRDataGridViewTextBoxColumn1.DataPropertyName = "DATE_VR"
        Me.DATEVRDataGridViewTextBoxColumn1.HeaderText = "DATE_VR"
        Me.DATEVRDataGridViewTextBoxColumn1.Name = "DATEVRDataGridViewTextBoxColumn1"
        Me.DATEVRDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'CFINLDataGridViewTextBoxColumn1
        '
        Me.CFINLDataGridViewTextBoxColumn1.DataPropertyName = "C_FINL"
        Me.CFINLDataGridViewTextBoxColumn1.HeaderText = "C_FINL"
        Me.CFINLDataGridViewTextBoxColumn1.Name = "CFINLDataGridViewTextBoxColumn1"
        Me.CFINLDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'PRLRDataGridViewTextBoxColumn1
        '
        Me.PRLRDataGridViewTextBoxColumn1.DataPropertyName = "PR_LR"
        Me.PRLRDataGridViewTextBoxColumn1.HeaderText = "PR_LR"
        Me.PRLRDataGridViewTextBoxColumn1.Name = "PRLRDataGridViewTextBoxColumn1"
        Me.PRLRDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ACODDataGridViewTextBoxColumn1
        '
        Me.ACODDataGridViewTextBoxColumn1.DataPropertyName = "A_COD"
        Me.ACODDataGridViewTextBoxColumn1.HeaderText = "A_COD"
        Me.ACODDataGridViewTextBoxColumn1.Name = "ACODDataGridViewTextBoxColumn1"
        Me.ACODDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'NOMKLSDataGridViewTextBoxColumn1
        '
        Me.NOMKLSDataGridViewTextBoxColumn1.DataPropertyName = "NOMK_LS"
        Me.NOMKLSDataGridViewTextBoxColumn1.HeaderText = "NOMK_LS"
        Me.NOMKLSDataGridViewTextBoxColumn1.Name = "NOMKLSDataGridViewTextBoxColumn1"
        Me.NOMKLSDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TNDataGridViewTextBoxColumn2
        '
        Me.TNDataGridViewTextBoxColumn2.DataPropertyName = "TN"
        Me.TNDataGridViewTextBoxColumn2.HeaderText = "TN"
        Me.TNDataGridViewTextBoxColumn2.Name = "TNDataGridViewTextBoxColumn2"
        Me.TNDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'KOALLDataGridViewTextBoxColumn1
        '
        Me.KOALLDataGridViewTextBoxColumn1.DataPropertyName = "KO_ALL"
        Me.KOALLDataGridViewTextBoxColumn1.HeaderText = "KO_ALL"
        Me.KOALLDataGridViewTextBoxColumn1.Name = "KOALLDataGridViewTextBoxColumn1"
        Me.KOALLDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DOZMEDataGridViewTextBoxColumn1
        '
        Me.DOZMEDataGridViewTextBoxColumn1.DataPropertyName = "DOZ_ME"
        Me.DOZMEDataGridViewTextBoxColumn1.HeaderText = "DOZ_ME"
        Me.DOZMEDataGridViewTextBoxColumn1.Name = "DOZMEDataGridViewTextBoxColumn1"
        Me.DOZMEDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'CPFSDataGridViewTextBoxColumn1
        '
        Me.CPFSDataGridViewTextBoxColumn1.DataPropertyName = "C_PFS"
        Me.CPFSDataGridViewTextBoxColumn1.HeaderText = "C_PFS"
        Me.CPFSDataGridViewTextBoxColumn1.Name = "CPFSDataGridViewTextBoxColumn1"
        Me.CPFSDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DATEOBRDataGridViewTextBoxColumn1
        '
        Me.DATEOBRDataGridViewTextBoxColumn1.DataPropertyName = "DATE_OBR"
        Me.DATEOBRDataGridViewTextBoxColumn1.HeaderText = "DATE_OBR"
        Me.DATEOBRDataGridViewTextBoxColumn1.Name = "DATEOBRDataGridViewTextBoxColumn1"
        Me.DATEOBRDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DATEOTPDataGridViewTextBoxColumn1
        '
        Me.DATEOTPDataGridViewTextBoxColumn1.DataPropertyName = "DATE_OTP"
        Me.DATEOTPDataGridViewTextBoxColumn1.HeaderText = "DATE_OTP"
        Me.DATEOTPDataGridViewTextBoxColumn1.Name = "DATEOTPDataGridViewTextBoxColumn1"
        Me.DATEOTPDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'SLALLDataGridViewTextBoxColumn1
        '
        Me.SLALLDataGridViewTextBoxColumn1.DataPropertyName = "SL_ALL"
        Me.SLALLDataGridViewTextBoxColumn1.HeaderText = "SL_ALL"
        Me.SLALLDataGridViewTextBoxColumn1.Name = "SLALLDataGridViewTextBoxColumn1"
        Me.SLALLDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DTYPEDataGridViewTextBoxColumn1
        '
        Me.DTYPEDataGridViewTextBoxColumn1.DataPropertyName = "D_TYPE"
        Me.DTYPEDataGridViewTextBoxColumn1.HeaderText = "D_TYPE"
        Me.DTYPEDataGridViewTextBoxColumn1.Name = "DTYPEDataGridViewTextBoxColumn1"
        Me.DTYPEDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ERRTYPEDataGridViewTextBoxColumn1
        '
        Me.ERRTYPEDataGridViewTextBoxColumn1.DataPropertyName = "ERR_TYPE"
        Me.ERRTYPEDataGridViewTextBoxColumn1.HeaderText = "ERR_TYPE"
        Me.ERRTYPEDataGridViewTextBoxColumn1.Name = "ERRTYPEDataGridViewTextBoxColumn1"
        Me.ERRTYPEDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ERR1TYPEDataGridViewTextBoxColumn1
        '
        Me.ERR1TYPEDataGridViewTextBoxColumn1.DataPropertyName = "ERR1_TYPE"
        Me.ERR1TYPEDataGridViewTextBoxColumn1.HeaderText = "ERR1_TYPE"
        Me.ERR1TYPEDataGridViewTextBoxColumn1.Name = "ERR1TYPEDataGridViewTextBoxColumn1"
        Me.ERR1TYPEDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ERR2TYPEDataGridViewTextBoxColumn1
        '
        Me.ERR2TYPEDataGridViewTextBoxColumn1.DataPropertyName = "ERR2_TYPE"
        Me.ERR2TYPEDataGridViewTextBoxColumn1.HeaderText = "ERR2_TYPE"
        Me.ERR2TYPEDataGridViewTextBoxColumn1.Name = "ERR2TYPEDataGridViewTextBoxColumn1"
        Me.ERR2TYPEDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'STATUSDataGridViewTextBoxColumn1
        '
        Me.STATUSDataGridViewTextBoxColumn1.DataPropertyName = "STATUS"
        Me.STATUSDataGridViewTextBoxColumn1.HeaderText = "STATUS"
        Me.STATUSDataGridViewTextBoxColumn1.Name = "STATUSDataGridViewTextBoxColumn1"
        Me.STATUSDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ReestrRP_podrobno
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1239, 656)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "ReestrRP_podrobno"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "    Результаты контроля реестра отпущенных рецептов"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
