<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LECHENIE
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container()
Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LECHENIE))
Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
Me.Splitter1 = New System.Windows.Forms.Splitter()
Me.TreeView1 = New System.Windows.Forms.TreeView()
Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
Me.Label28 = New System.Windows.Forms.Label()
Me.Label27 = New System.Windows.Forms.Label()
Me.Label1 = New System.Windows.Forms.Label()
Me.Label30 = New System.Windows.Forms.Label()
Me.Panel1 = New System.Windows.Forms.Panel()
Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
Me.DataGridView1 = New System.Windows.Forms.DataGridView()
Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.SSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.NNAPRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DATENAPRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.NMZSRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.FAMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.IMDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.OTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.WDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.ADRESDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.SERIADOCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.NDOCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.CDOCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.VIDANDOCDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DOCDATADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.MODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.SERIAOMSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.NOMSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.KODSMODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.KODMKBDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.KODNOZOLOGDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.STATUSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.STATUSPRIKAZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DATESTATUSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.MCODDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.PCODDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.FEDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.MUNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.RABOTADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.OBOSNDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.STANDARTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.PLANLECHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
Me.ПланЛеченияToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
Me.ФильтрToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
Me.ПоискToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
Me.НаличиеПлановЛеченияToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
Me.Button1 = New System.Windows.Forms.Button()
Me.Button2 = New System.Windows.Forms.Button()
Me.TableLayoutPanel1.SuspendLayout()
Me.Panel1.SuspendLayout()
CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
Me.BindingNavigator1.SuspendLayout()
CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
Me.ContextMenuStrip1.SuspendLayout()
Me.SuspendLayout()
'
'Splitter1
'
Me.Splitter1.Location = New System.Drawing.Point(0, 0)
Me.Splitter1.Name = "Splitter1"
Me.Splitter1.Size = New System.Drawing.Size(249, 778)
Me.Splitter1.TabIndex = 1
Me.Splitter1.TabStop = False
'
'TreeView1
'
Me.TreeView1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
Me.TreeView1.ForeColor = System.Drawing.Color.Blue
Me.TreeView1.Location = New System.Drawing.Point(0, 0)
Me.TreeView1.Name = "TreeView1"
Me.TreeView1.Size = New System.Drawing.Size(246, 813)
Me.TreeView1.TabIndex = 2
'
'TableLayoutPanel1
'
Me.TableLayoutPanel1.ColumnCount = 2
Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 87.0!))
Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 875.0!))
Me.TableLayoutPanel1.Controls.Add(Me.Label28, 1, 2)
Me.TableLayoutPanel1.Controls.Add(Me.Label27, 1, 0)
Me.TableLayoutPanel1.Controls.Add(Me.Label1, 1, 1)
Me.TableLayoutPanel1.Controls.Add(Me.Label30, 0, 0)
Me.TableLayoutPanel1.Location = New System.Drawing.Point(255, 12)
Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
Me.TableLayoutPanel1.RowCount = 3
Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
Me.TableLayoutPanel1.Size = New System.Drawing.Size(962, 61)
Me.TableLayoutPanel1.TabIndex = 15
'
'Label28
'
Me.Label28.AutoSize = True
Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label28.Location = New System.Drawing.Point(90, 40)
Me.Label28.Name = "Label28"
Me.Label28.Size = New System.Drawing.Size(45, 13)
Me.Label28.TabIndex = 9
Me.Label28.Text = "Label28"
'
'Label27
'
Me.Label27.AutoSize = True
Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label27.Location = New System.Drawing.Point(90, 0)
Me.Label27.Name = "Label27"
Me.Label27.Size = New System.Drawing.Size(56, 16)
Me.Label27.TabIndex = 6
Me.Label27.Text = "Label27"
'
'Label1
'
Me.Label1.AutoSize = True
Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label1.Location = New System.Drawing.Point(90, 20)
Me.Label1.Name = "Label1"
Me.Label1.Size = New System.Drawing.Size(38, 13)
Me.Label1.TabIndex = 5
Me.Label1.Text = "Label1"
'
'Label30
'
Me.Label30.AutoSize = True
Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
Me.Label30.Location = New System.Drawing.Point(3, 0)
Me.Label30.Name = "Label30"
Me.Label30.Size = New System.Drawing.Size(65, 16)
Me.Label30.TabIndex = 8
Me.Label30.Text = "ФИЛЬТР:"
'
'Panel1
'
Me.Panel1.Controls.Add(Me.BindingNavigator1)
Me.Panel1.Controls.Add(Me.DataGridView1)
Me.Panel1.Location = New System.Drawing.Point(255, 79)
Me.Panel1.Name = "Panel1"
Me.Panel1.Size = New System.Drawing.Size(962, 649)
Me.Panel1.TabIndex = 16
'
'BindingNavigator1
'
Me.BindingNavigator1.AddNewItem = Nothing
Me.BindingNavigator1.BindingSource = Me.BindingSource1
Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
Me.BindingNavigator1.DeleteItem = Nothing
Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Bottom
Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
Me.BindingNavigator1.Location = New System.Drawing.Point(0, 624)
Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
Me.BindingNavigator1.Name = "BindingNavigator1"
Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
Me.BindingNavigator1.Size = New System.Drawing.Size(962, 25)
Me.BindingNavigator1.TabIndex = 3
Me.BindingNavigator1.Text = "BindingNavigator1"
'
'BindingSource1
'
Me.BindingSource1.DataMember = "REG_PERSONA"
Me.BindingSource1.DataSource = GetType(REGISTR.localhost7.REGPERSONA1)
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
'DataGridView1
'
Me.DataGridView1.AllowUserToAddRows = False
Me.DataGridView1.AllowUserToDeleteRows = False
Me.DataGridView1.AutoGenerateColumns = False
DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
DataGridViewCellStyle44.BackColor = System.Drawing.SystemColors.Control
DataGridViewCellStyle44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
DataGridViewCellStyle44.ForeColor = System.Drawing.SystemColors.WindowText
DataGridViewCellStyle44.SelectionBackColor = System.Drawing.SystemColors.Highlight
DataGridViewCellStyle44.SelectionForeColor = System.Drawing.SystemColors.HighlightText
DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle44
Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.SSDataGridViewTextBoxColumn, Me.NNAPRDataGridViewTextBoxColumn, Me.DATENAPRDataGridViewTextBoxColumn, Me.NMZSRDataGridViewTextBoxColumn, Me.FAMDataGridViewTextBoxColumn, Me.IMDataGridViewTextBoxColumn, Me.OTDataGridViewTextBoxColumn, Me.WDataGridViewTextBoxColumn, Me.DRDataGridViewTextBoxColumn, Me.ADRESDataGridViewTextBoxColumn, Me.SERIADOCDataGridViewTextBoxColumn, Me.NDOCDataGridViewTextBoxColumn, Me.CDOCDataGridViewTextBoxColumn, Me.VIDANDOCDataGridViewTextBoxColumn, Me.DOCDATADataGridViewTextBoxColumn, Me.MODataGridViewTextBoxColumn, Me.SERIAOMSDataGridViewTextBoxColumn, Me.NOMSDataGridViewTextBoxColumn, Me.KODSMODataGridViewTextBoxColumn, Me.KODMKBDataGridViewTextBoxColumn, Me.KODNOZOLOGDataGridViewTextBoxColumn, Me.STATUSDataGridViewTextBoxColumn, Me.STATUSPRIKAZDataGridViewTextBoxColumn, Me.DATESTATUSDataGridViewTextBoxColumn, Me.MCODDataGridViewTextBoxColumn, Me.PCODDataGridViewTextBoxColumn, Me.FEDDataGridViewTextBoxColumn, Me.MUNDataGridViewTextBoxColumn, Me.RABOTADataGridViewTextBoxColumn, Me.OBOSNDataGridViewTextBoxColumn, Me.STANDARTDataGridViewTextBoxColumn, Me.PLANLECHDataGridViewTextBoxColumn})
Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip1
Me.DataGridView1.DataSource = Me.BindingSource1
Me.DataGridView1.Location = New System.Drawing.Point(3, 3)
Me.DataGridView1.Name = "DataGridView1"
Me.DataGridView1.ReadOnly = True
DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
DataGridViewCellStyle45.BackColor = System.Drawing.SystemColors.Control
DataGridViewCellStyle45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
DataGridViewCellStyle45.ForeColor = System.Drawing.SystemColors.WindowText
DataGridViewCellStyle45.SelectionBackColor = System.Drawing.SystemColors.Highlight
DataGridViewCellStyle45.SelectionForeColor = System.Drawing.SystemColors.HighlightText
DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle45
Me.DataGridView1.Size = New System.Drawing.Size(959, 618)
Me.DataGridView1.TabIndex = 2
'
'IDDataGridViewTextBoxColumn
'
Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
Me.IDDataGridViewTextBoxColumn.ReadOnly = True
Me.IDDataGridViewTextBoxColumn.Width = 60
'
'SSDataGridViewTextBoxColumn
'
Me.SSDataGridViewTextBoxColumn.DataPropertyName = "SS"
Me.SSDataGridViewTextBoxColumn.HeaderText = "СНИЛС"
Me.SSDataGridViewTextBoxColumn.Name = "SSDataGridViewTextBoxColumn"
Me.SSDataGridViewTextBoxColumn.ReadOnly = True
'
'NNAPRDataGridViewTextBoxColumn
'
Me.NNAPRDataGridViewTextBoxColumn.DataPropertyName = "N_NAPR"
Me.NNAPRDataGridViewTextBoxColumn.HeaderText = "N_NAPR"
Me.NNAPRDataGridViewTextBoxColumn.Name = "NNAPRDataGridViewTextBoxColumn"
Me.NNAPRDataGridViewTextBoxColumn.ReadOnly = True
Me.NNAPRDataGridViewTextBoxColumn.Visible = False
'
'DATENAPRDataGridViewTextBoxColumn
'
Me.DATENAPRDataGridViewTextBoxColumn.DataPropertyName = "DATE_NAPR"
Me.DATENAPRDataGridViewTextBoxColumn.HeaderText = "DATE_NAPR"
Me.DATENAPRDataGridViewTextBoxColumn.Name = "DATENAPRDataGridViewTextBoxColumn"
Me.DATENAPRDataGridViewTextBoxColumn.ReadOnly = True
Me.DATENAPRDataGridViewTextBoxColumn.Visible = False
'
'NMZSRDataGridViewTextBoxColumn
'
Me.NMZSRDataGridViewTextBoxColumn.DataPropertyName = "N_MZSR"
Me.NMZSRDataGridViewTextBoxColumn.HeaderText = "№МЗСР РФ"
Me.NMZSRDataGridViewTextBoxColumn.Name = "NMZSRDataGridViewTextBoxColumn"
Me.NMZSRDataGridViewTextBoxColumn.ReadOnly = True
'
'FAMDataGridViewTextBoxColumn
'
Me.FAMDataGridViewTextBoxColumn.DataPropertyName = "FAM"
Me.FAMDataGridViewTextBoxColumn.HeaderText = "Фамилия"
Me.FAMDataGridViewTextBoxColumn.Name = "FAMDataGridViewTextBoxColumn"
Me.FAMDataGridViewTextBoxColumn.ReadOnly = True
Me.FAMDataGridViewTextBoxColumn.Width = 110
'
'IMDataGridViewTextBoxColumn
'
Me.IMDataGridViewTextBoxColumn.DataPropertyName = "IM"
Me.IMDataGridViewTextBoxColumn.HeaderText = "Имя"
Me.IMDataGridViewTextBoxColumn.Name = "IMDataGridViewTextBoxColumn"
Me.IMDataGridViewTextBoxColumn.ReadOnly = True
Me.IMDataGridViewTextBoxColumn.Width = 110
'
'OTDataGridViewTextBoxColumn
'
Me.OTDataGridViewTextBoxColumn.DataPropertyName = "OT"
Me.OTDataGridViewTextBoxColumn.HeaderText = "Отчество"
Me.OTDataGridViewTextBoxColumn.Name = "OTDataGridViewTextBoxColumn"
Me.OTDataGridViewTextBoxColumn.ReadOnly = True
Me.OTDataGridViewTextBoxColumn.Width = 120
'
'WDataGridViewTextBoxColumn
'
Me.WDataGridViewTextBoxColumn.DataPropertyName = "W"
Me.WDataGridViewTextBoxColumn.HeaderText = "Пол"
Me.WDataGridViewTextBoxColumn.Name = "WDataGridViewTextBoxColumn"
Me.WDataGridViewTextBoxColumn.ReadOnly = True
Me.WDataGridViewTextBoxColumn.Width = 60
'
'DRDataGridViewTextBoxColumn
'
Me.DRDataGridViewTextBoxColumn.DataPropertyName = "DR"
Me.DRDataGridViewTextBoxColumn.HeaderText = "Дата рожд."
Me.DRDataGridViewTextBoxColumn.Name = "DRDataGridViewTextBoxColumn"
Me.DRDataGridViewTextBoxColumn.ReadOnly = True
Me.DRDataGridViewTextBoxColumn.Width = 110
'
'ADRESDataGridViewTextBoxColumn
'
Me.ADRESDataGridViewTextBoxColumn.DataPropertyName = "ADRES"
Me.ADRESDataGridViewTextBoxColumn.HeaderText = "ADRES"
Me.ADRESDataGridViewTextBoxColumn.Name = "ADRESDataGridViewTextBoxColumn"
Me.ADRESDataGridViewTextBoxColumn.ReadOnly = True
Me.ADRESDataGridViewTextBoxColumn.Visible = False
'
'SERIADOCDataGridViewTextBoxColumn
'
Me.SERIADOCDataGridViewTextBoxColumn.DataPropertyName = "SERIA_DOC"
Me.SERIADOCDataGridViewTextBoxColumn.HeaderText = "SERIA_DOC"
Me.SERIADOCDataGridViewTextBoxColumn.Name = "SERIADOCDataGridViewTextBoxColumn"
Me.SERIADOCDataGridViewTextBoxColumn.ReadOnly = True
Me.SERIADOCDataGridViewTextBoxColumn.Visible = False
'
'NDOCDataGridViewTextBoxColumn
'
Me.NDOCDataGridViewTextBoxColumn.DataPropertyName = "N_DOC"
Me.NDOCDataGridViewTextBoxColumn.HeaderText = "N_DOC"
Me.NDOCDataGridViewTextBoxColumn.Name = "NDOCDataGridViewTextBoxColumn"
Me.NDOCDataGridViewTextBoxColumn.ReadOnly = True
Me.NDOCDataGridViewTextBoxColumn.Visible = False
'
'CDOCDataGridViewTextBoxColumn
'
Me.CDOCDataGridViewTextBoxColumn.DataPropertyName = "C_DOC"
Me.CDOCDataGridViewTextBoxColumn.HeaderText = "C_DOC"
Me.CDOCDataGridViewTextBoxColumn.Name = "CDOCDataGridViewTextBoxColumn"
Me.CDOCDataGridViewTextBoxColumn.ReadOnly = True
Me.CDOCDataGridViewTextBoxColumn.Visible = False
'
'VIDANDOCDataGridViewTextBoxColumn
'
Me.VIDANDOCDataGridViewTextBoxColumn.DataPropertyName = "VIDAN_DOC"
Me.VIDANDOCDataGridViewTextBoxColumn.HeaderText = "VIDAN_DOC"
Me.VIDANDOCDataGridViewTextBoxColumn.Name = "VIDANDOCDataGridViewTextBoxColumn"
Me.VIDANDOCDataGridViewTextBoxColumn.ReadOnly = True
Me.VIDANDOCDataGridViewTextBoxColumn.Visible = False
'
'DOCDATADataGridViewTextBoxColumn
'
Me.DOCDATADataGridViewTextBoxColumn.DataPropertyName = "DOC_DATA"
Me.DOCDATADataGridViewTextBoxColumn.HeaderText = "DOC_DATA"
Me.DOCDATADataGridViewTextBoxColumn.Name = "DOCDATADataGridViewTextBoxColumn"
Me.DOCDATADataGridViewTextBoxColumn.ReadOnly = True
Me.DOCDATADataGridViewTextBoxColumn.Visible = False
'
'MODataGridViewTextBoxColumn
'
Me.MODataGridViewTextBoxColumn.DataPropertyName = "MO"
Me.MODataGridViewTextBoxColumn.HeaderText = "MO"
Me.MODataGridViewTextBoxColumn.Name = "MODataGridViewTextBoxColumn"
Me.MODataGridViewTextBoxColumn.ReadOnly = True
Me.MODataGridViewTextBoxColumn.Visible = False
'
'SERIAOMSDataGridViewTextBoxColumn
'
Me.SERIAOMSDataGridViewTextBoxColumn.DataPropertyName = "SERIA_OMS"
Me.SERIAOMSDataGridViewTextBoxColumn.HeaderText = "SERIA_OMS"
Me.SERIAOMSDataGridViewTextBoxColumn.Name = "SERIAOMSDataGridViewTextBoxColumn"
Me.SERIAOMSDataGridViewTextBoxColumn.ReadOnly = True
Me.SERIAOMSDataGridViewTextBoxColumn.Visible = False
'
'NOMSDataGridViewTextBoxColumn
'
Me.NOMSDataGridViewTextBoxColumn.DataPropertyName = "N_OMS"
Me.NOMSDataGridViewTextBoxColumn.HeaderText = "N_OMS"
Me.NOMSDataGridViewTextBoxColumn.Name = "NOMSDataGridViewTextBoxColumn"
Me.NOMSDataGridViewTextBoxColumn.ReadOnly = True
Me.NOMSDataGridViewTextBoxColumn.Visible = False
'
'KODSMODataGridViewTextBoxColumn
'
Me.KODSMODataGridViewTextBoxColumn.DataPropertyName = "KOD_SMO"
Me.KODSMODataGridViewTextBoxColumn.HeaderText = "KOD_SMO"
Me.KODSMODataGridViewTextBoxColumn.Name = "KODSMODataGridViewTextBoxColumn"
Me.KODSMODataGridViewTextBoxColumn.ReadOnly = True
Me.KODSMODataGridViewTextBoxColumn.Visible = False
'
'KODMKBDataGridViewTextBoxColumn
'
Me.KODMKBDataGridViewTextBoxColumn.DataPropertyName = "KOD_MKB"
Me.KODMKBDataGridViewTextBoxColumn.HeaderText = "МКБ-10"
Me.KODMKBDataGridViewTextBoxColumn.Name = "KODMKBDataGridViewTextBoxColumn"
Me.KODMKBDataGridViewTextBoxColumn.ReadOnly = True
'
'KODNOZOLOGDataGridViewTextBoxColumn
'
Me.KODNOZOLOGDataGridViewTextBoxColumn.DataPropertyName = "KOD_NOZOLOG"
Me.KODNOZOLOGDataGridViewTextBoxColumn.HeaderText = "KOD_NOZOLOG"
Me.KODNOZOLOGDataGridViewTextBoxColumn.Name = "KODNOZOLOGDataGridViewTextBoxColumn"
Me.KODNOZOLOGDataGridViewTextBoxColumn.ReadOnly = True
Me.KODNOZOLOGDataGridViewTextBoxColumn.Visible = False
'
'STATUSDataGridViewTextBoxColumn
'
Me.STATUSDataGridViewTextBoxColumn.DataPropertyName = "STATUS"
Me.STATUSDataGridViewTextBoxColumn.HeaderText = "STATUS"
Me.STATUSDataGridViewTextBoxColumn.Name = "STATUSDataGridViewTextBoxColumn"
Me.STATUSDataGridViewTextBoxColumn.ReadOnly = True
Me.STATUSDataGridViewTextBoxColumn.Visible = False
'
'STATUSPRIKAZDataGridViewTextBoxColumn
'
Me.STATUSPRIKAZDataGridViewTextBoxColumn.DataPropertyName = "STATUS_PRIKAZ"
Me.STATUSPRIKAZDataGridViewTextBoxColumn.HeaderText = "STATUS_PRIKAZ"
Me.STATUSPRIKAZDataGridViewTextBoxColumn.Name = "STATUSPRIKAZDataGridViewTextBoxColumn"
Me.STATUSPRIKAZDataGridViewTextBoxColumn.ReadOnly = True
Me.STATUSPRIKAZDataGridViewTextBoxColumn.Visible = False
'
'DATESTATUSDataGridViewTextBoxColumn
'
Me.DATESTATUSDataGridViewTextBoxColumn.DataPropertyName = "DATE_STATUS"
Me.DATESTATUSDataGridViewTextBoxColumn.HeaderText = "DATE_STATUS"
Me.DATESTATUSDataGridViewTextBoxColumn.Name = "DATESTATUSDataGridViewTextBoxColumn"
Me.DATESTATUSDataGridViewTextBoxColumn.ReadOnly = True
Me.DATESTATUSDataGridViewTextBoxColumn.Visible = False
'
'MCODDataGridViewTextBoxColumn
'
Me.MCODDataGridViewTextBoxColumn.DataPropertyName = "MCOD"
Me.MCODDataGridViewTextBoxColumn.HeaderText = "MCOD"
Me.MCODDataGridViewTextBoxColumn.Name = "MCODDataGridViewTextBoxColumn"
Me.MCODDataGridViewTextBoxColumn.ReadOnly = True
Me.MCODDataGridViewTextBoxColumn.Visible = False
'
'PCODDataGridViewTextBoxColumn
'
Me.PCODDataGridViewTextBoxColumn.DataPropertyName = "PCOD"
Me.PCODDataGridViewTextBoxColumn.HeaderText = "PCOD"
Me.PCODDataGridViewTextBoxColumn.Name = "PCODDataGridViewTextBoxColumn"
Me.PCODDataGridViewTextBoxColumn.ReadOnly = True
Me.PCODDataGridViewTextBoxColumn.Visible = False
'
'FEDDataGridViewTextBoxColumn
'
Me.FEDDataGridViewTextBoxColumn.DataPropertyName = "FED"
Me.FEDDataGridViewTextBoxColumn.HeaderText = "FED"
Me.FEDDataGridViewTextBoxColumn.Name = "FEDDataGridViewTextBoxColumn"
Me.FEDDataGridViewTextBoxColumn.ReadOnly = True
Me.FEDDataGridViewTextBoxColumn.Visible = False
'
'MUNDataGridViewTextBoxColumn
'
Me.MUNDataGridViewTextBoxColumn.DataPropertyName = "MUN"
Me.MUNDataGridViewTextBoxColumn.HeaderText = "MUN"
Me.MUNDataGridViewTextBoxColumn.Name = "MUNDataGridViewTextBoxColumn"
Me.MUNDataGridViewTextBoxColumn.ReadOnly = True
Me.MUNDataGridViewTextBoxColumn.Visible = False
'
'RABOTADataGridViewTextBoxColumn
'
Me.RABOTADataGridViewTextBoxColumn.DataPropertyName = "RABOTA"
Me.RABOTADataGridViewTextBoxColumn.HeaderText = "RABOTA"
Me.RABOTADataGridViewTextBoxColumn.Name = "RABOTADataGridViewTextBoxColumn"
Me.RABOTADataGridViewTextBoxColumn.ReadOnly = True
Me.RABOTADataGridViewTextBoxColumn.Visible = False
'
'OBOSNDataGridViewTextBoxColumn
'
Me.OBOSNDataGridViewTextBoxColumn.DataPropertyName = "OBOSN"
Me.OBOSNDataGridViewTextBoxColumn.HeaderText = "OBOSN"
Me.OBOSNDataGridViewTextBoxColumn.Name = "OBOSNDataGridViewTextBoxColumn"
Me.OBOSNDataGridViewTextBoxColumn.ReadOnly = True
Me.OBOSNDataGridViewTextBoxColumn.Visible = False
'
'STANDARTDataGridViewTextBoxColumn
'
Me.STANDARTDataGridViewTextBoxColumn.DataPropertyName = "STANDART"
Me.STANDARTDataGridViewTextBoxColumn.HeaderText = "STANDART"
Me.STANDARTDataGridViewTextBoxColumn.Name = "STANDARTDataGridViewTextBoxColumn"
Me.STANDARTDataGridViewTextBoxColumn.ReadOnly = True
Me.STANDARTDataGridViewTextBoxColumn.Visible = False
'
'PLANLECHDataGridViewTextBoxColumn
'
Me.PLANLECHDataGridViewTextBoxColumn.DataPropertyName = "PLAN_LECH"
Me.PLANLECHDataGridViewTextBoxColumn.HeaderText = "PLAN_LECH"
Me.PLANLECHDataGridViewTextBoxColumn.Name = "PLANLECHDataGridViewTextBoxColumn"
Me.PLANLECHDataGridViewTextBoxColumn.ReadOnly = True
Me.PLANLECHDataGridViewTextBoxColumn.Visible = False
'
'ContextMenuStrip1
'
Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПланЛеченияToolStripMenuItem, Me.ФильтрToolStripMenuItem, Me.ПоискToolStripMenuItem, Me.НаличиеПлановЛеченияToolStripMenuItem})
Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
Me.ContextMenuStrip1.Size = New System.Drawing.Size(213, 114)
'
'ПланЛеченияToolStripMenuItem
'
Me.ПланЛеченияToolStripMenuItem.Image = My.Resources.Resources.App
Me.ПланЛеченияToolStripMenuItem.Name = "ПланЛеченияToolStripMenuItem"
Me.ПланЛеченияToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
Me.ПланЛеченияToolStripMenuItem.Text = "План лечения"
'
'ФильтрToolStripMenuItem
'
Me.ФильтрToolStripMenuItem.Image = My.Resources.Resources.one_page48x48_24_bit
Me.ФильтрToolStripMenuItem.Name = "ФильтрToolStripMenuItem"
Me.ФильтрToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
Me.ФильтрToolStripMenuItem.Text = "Фильтр"
'
'ПоискToolStripMenuItem
'
Me.ПоискToolStripMenuItem.Image = My.Resources.Resources.find48x48_24_bit
Me.ПоискToolStripMenuItem.Name = "ПоискToolStripMenuItem"
Me.ПоискToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
Me.ПоискToolStripMenuItem.Text = "Поиск"
'
'НаличиеПлановЛеченияToolStripMenuItem
'
Me.НаличиеПлановЛеченияToolStripMenuItem.Image = My.Resources.Resources.yes48x48_24_bit
Me.НаличиеПлановЛеченияToolStripMenuItem.Name = "НаличиеПлановЛеченияToolStripMenuItem"
Me.НаличиеПлановЛеченияToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
Me.НаличиеПлановЛеченияToolStripMenuItem.Text = "Наличие планов лечения"
'
'Button1
'
Me.Button1.Location = New System.Drawing.Point(636, 734)
Me.Button1.Name = "Button1"
Me.Button1.Size = New System.Drawing.Size(75, 23)
Me.Button1.TabIndex = 17
Me.Button1.Text = "Обновить"
Me.Button1.UseVisualStyleBackColor = True
'
'Button2
'
Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
Me.Button2.Location = New System.Drawing.Point(718, 734)
Me.Button2.Name = "Button2"
Me.Button2.Size = New System.Drawing.Size(75, 23)
Me.Button2.TabIndex = 18
Me.Button2.Text = "Выход"
Me.Button2.UseVisualStyleBackColor = True
'
'LECHENIE
'
Me.AcceptButton = Me.Button1
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.CancelButton = Me.Button2
Me.ClientSize = New System.Drawing.Size(1232, 778)
Me.Controls.Add(Me.Panel1)
Me.Controls.Add(Me.Button2)
Me.Controls.Add(Me.TableLayoutPanel1)
Me.Controls.Add(Me.Button1)
Me.Controls.Add(Me.TreeView1)
Me.Controls.Add(Me.Splitter1)
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
Me.Name = "LECHENIE"
Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
Me.Text = "     Планы лечения пациентов"
Me.TableLayoutPanel1.ResumeLayout(False)
Me.TableLayoutPanel1.PerformLayout()
Me.Panel1.ResumeLayout(False)
Me.Panel1.PerformLayout()
CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
Me.BindingNavigator1.ResumeLayout(False)
Me.BindingNavigator1.PerformLayout()
CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
Me.ContextMenuStrip1.ResumeLayout(False)
Me.ResumeLayout(False)

End Sub
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ПланЛеченияToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ФильтрToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПоискToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NNAPRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATENAPRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NMZSRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FAMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IMDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ADRESDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SERIADOCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NDOCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CDOCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VIDANDOCDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOCDATADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SERIAOMSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NOMSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KODSMODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KODMKBDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KODNOZOLOGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STATUSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STATUSPRIKAZDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATESTATUSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCODDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PCODDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FEDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MUNDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RABOTADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OBOSNDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STANDARTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PLANLECHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents НаличиеПлановЛеченияToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
