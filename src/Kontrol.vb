' Declares the controls, data-access objects and fields of a Windows Forms form: two grids,
' buttons, masked text boxes, menu items, an OleDbDataAdapter with four separate commands over
' OleDbConnection1, a second connection with its own command, three binding sources, a typed
' DataSet3 and a FastReport report. Because each object field is WithEvents, a handler written
' with a Handles clause follows whatever object the field currently holds. The Public Shared
' fields belong to the class, not to one form, so every Kontrol instance and any other code share
' one copy, while the plain Public fields exist separately on each instance.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Kontrol
    Inherits System.Windows.Forms.Form

    'Является обязательной для конструктора форм Windows Forms

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The two grids are independent controls, and nothing in these declarations decides which
    ''' columns or which binding source each one shows.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Four commands are declared as separate fields. A command only runs against the connection
    ''' assigned to its Connection property, and the adapter only uses those commands that are
    ''' assigned to its own command properties.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' An OleDbDataAdapter fills DataSet tables through its select command and writes changed rows
    ''' back through its insert, update and delete commands, picking one of them for each row by
    ''' that row's state.
    ''' </summary>
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Each grid column is kept in its own field so code can reach a column's header, width or
    ''' visibility by name without searching a grid's Columns collection. The field itself does not
    ''' say which grid holds the column.
    ''' </summary>
    Friend WithEvents SSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OKATOREGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COGRNDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCODDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PCODDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SNLRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATEVRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CFINLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRLRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ACODDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NOMKLSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KOALLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOZMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CPFSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATEOBRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATEOTPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLALLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TYPESCHETDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FOOGRNDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PKEKDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DTYPEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CKATLDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CKATDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRICELSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODESIADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TIPTOVDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GUIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DELETEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ACTIONDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NUMREEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VERRECDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CTODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NOMKLSRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROGONLSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TYPELSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GODDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MESDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' BindingSource1, BindingSource5 and BindingSource7 are distinct objects, so a position,
    ''' filter or sort set on one does not affect the others, even if they point at the same table.
    ''' </summary>
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingSource5 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A typed dataset from the REGISTR namespace. Its tables and columns are defined by that type,
    ''' which is what the adapter and binding sources can fill or read.
    ''' </summary>
    Friend WithEvents DataSet3 As REGISTR.DataSet3
    ''' <summary>
    ''' FastReport report component, with its settings object on the next line. Data reaches a
    ''' report only through the sources registered with it.
    ''' </summary>
    Friend WithEvents Report1 As FastReport.Report
    Friend WithEvents EnvironmentSettings1 As FastReport.EnvironmentSettings
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Menu item fields with Cyrillic identifiers are ordinary members, referred to exactly as
    ''' spelled.
    ''' </summary>
    Friend WithEvents ФильтрToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ПринятьToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Masked text boxes keep their mask literals in the Text property unless the mask format
    ''' settings exclude them, so code that reads the typed value should account for that.
    ''' </summary>
    Friend WithEvents MaskedTextBox4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MaskedTextBox6 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ПечатьРеестраToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BindingSource7 As System.Windows.Forms.BindingSource
    Friend WithEvents РезультатыКонтроляToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' A second connection, separate from OleDbConnection1. Opening or closing one does not affect
    ''' the other, and a command uses only the connection set on it.
    ''' </summary>
    Friend WithEvents OleDbConnection2 As System.Data.OleDb.OleDbConnection
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' After ShowDialog returns OK, the chosen folder path is read from SelectedPath.
    ''' </summary>
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FAMDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IMDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OTDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TNDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These column fields are named without the DataGridViewTextBoxColumn suffix used above, so
    ''' code must refer to them by these exact names.
    ''' </summary>
    Friend WithEvents ERR_TYPE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ERR1_TYPE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ERR2_TYPE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STATUS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents W As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_KAT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SN_POL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_OGRN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MCOD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PCOD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATE_VR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_FINL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PR_LR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents A_COD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DOZ_ME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATE_OBR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents D_TYPE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_PFS As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Per-instance path strings. They are Nothing until assigned, so calls on them before
    ''' assignment raise NullReferenceException.
    ''' </summary>
    Public filename_L As String
    Public filename_P As String
    ''' <summary>
    ''' Shared strings. A value set here by one form instance stays visible to every later instance
    ''' for as long as the application runs.
    ''' </summary>
    Public Shared N_schet As String
    Public Shared D_schet As String
    ''' <summary>
    ''' In VB both names in one declaration take the type Decimal, and both start at 0 until code
    ''' assigns them.
    ''' </summary>
    Public Shared sizefile_P1, sizefile_L1 As Decimal    'ШАПКА СЧЕТА ИЛИ РЕЕСТРА
    ''' <summary>
    ''' A shared Integer starts at 0, so a value of 0 here cannot be told apart from one that was
    ''' never set.
    ''' </summary>
    Public Shared ID_REESTR As Integer
    ''' <summary>
    ''' The numeric and string forms are two unrelated fields. Nothing in the declarations keeps
    ''' them in step, so code that changes one has to set the other itself.
    ''' </summary>
    Public Shared TYPE_SCHET As Integer
    Public Shared TYPE_SCHET_str As String
    ''' <summary>
    ''' Per-instance Integers starting at 0. Unlike the shared fields, each open form keeps its own
    ''' counts.
    ''' </summary>
    Public count1, count2 As Integer
    ''' <summary>
    ''' Shared positions start at 0 and keep their values across instances, so a new form sees
    ''' whatever the last one stored.
    ''' </summary>
    Public Shared pos2 As Integer
    Public Shared Posold As Integer
    ''' <summary>
    ''' Defaults to False until code sets it.
    ''' </summary>
    Public rezvhod As Boolean

    ''' <summary>
    ''' A DataView presents a filtered and sorted view of one DataTable over that table's rows
    ''' instead of a copy of them, so edits made through the view change the table. The field is
    ''' Nothing until a view is assigned.
    ''' </summary>
    Public view_DS3 As DataView

End Class
