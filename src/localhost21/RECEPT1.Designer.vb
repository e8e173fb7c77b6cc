Namespace localhost21
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("RECEPT1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class RECEPT1
    Inherits Global.System.Data.DataSet
    
    Private tableAPT_RP_L As APT_RP_LDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("APT_RP_L")) Is Nothing) Then
                MyBase.Tables.Add(New APT_RP_LDataTable(ds.Tables("APT_RP_L")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property APT_RP_L() As APT_RP_LDataTable
        Get
            Return Me.tableAPT_RP_L
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As RECEPT1 = CType(MyBase.Clone,RECEPT1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("APT_RP_L")) Is Nothing) Then
                MyBase.Tables.Add(New APT_RP_LDataTable(ds.Tables("APT_RP_L")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAPT_RP_L = CType(MyBase.Tables("APT_RP_L"),APT_RP_LDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAPT_RP_L) Is Nothing) Then
                Me.tableAPT_RP_L.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "RECEPT1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/RECEPT1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAPT_RP_L = New APT_RP_LDataTable
        MyBase.Tables.Add(Me.tableAPT_RP_L)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAPT_RP_L() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As RECEPT1 = New RECEPT1
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub APT_RP_LRowChangeEventHandler(ByVal sender As Object, ByVal e As APT_RP_LRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class APT_RP_LDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSS As Global.System.Data.DataColumn
        
        Private columnN_MZSR As Global.System.Data.DataColumn
        
        Private columnFAM As Global.System.Data.DataColumn
        
        Private columnIM As Global.System.Data.DataColumn
        
        Private columnOT As Global.System.Data.DataColumn
        
        Private columnW As Global.System.Data.DataColumn
        
        Private columnDR As Global.System.Data.DataColumn
        
        Private columnSERIA_DOC As Global.System.Data.DataColumn
        
        Private columnN_DOC As Global.System.Data.DataColumn
        
        Private columnMO As Global.System.Data.DataColumn
        
        Private columnMCOD As Global.System.Data.DataColumn
        
        Private columnC_OGRN As Global.System.Data.DataColumn
        
        Private columnPCOD As Global.System.Data.DataColumn
        
        Private columnDS As Global.System.Data.DataColumn
        
        Private columnSN_LR As Global.System.Data.DataColumn
        
        Private columnDATE_VR As Global.System.Data.DataColumn
        
        Private columnC_FINL As Global.System.Data.DataColumn
        
        Private columnPR_LR As Global.System.Data.DataColumn
        
        Private columnA_COD As Global.System.Data.DataColumn
        
        Private columnNOMK_LS As Global.System.Data.DataColumn
        
        Private columnKO_ALL As Global.System.Data.DataColumn
        
        Private columnDOZ_ME As Global.System.Data.DataColumn
        
        Private columnC_PFS As Global.System.Data.DataColumn
        
        Private columnDATE_OBR As Global.System.Data.DataColumn
        
        Private columnDATE_OTP As Global.System.Data.DataColumn
        
        Private columnSL_ALL As Global.System.Data.DataColumn
        
        Private columnD_TYPE As Global.System.Data.DataColumn
        
        Private columnSTATUS As Global.System.Data.DataColumn
        
        Private columnNAME_MED As Global.System.Data.DataColumn
        
        Private columnFIO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "APT_RP_L"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_MZSRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_MZSR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SERIA_DOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERIA_DOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N_DOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_DOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MCODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OGRNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_OGRN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PCODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SN_LRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSN_LR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_VRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_VR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_FINLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_FINL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PR_LRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPR_LR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property A_CODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_COD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMK_LSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMK_LS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KO_ALLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKO_ALL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOZ_MEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOZ_ME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_PFSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_PFS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_OBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_OBR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATE_OTPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_OTP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SL_ALLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSL_ALL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAME_MEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME_MED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FIOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As APT_RP_LRow
            Get
                Return CType(Me.Rows(index),APT_RP_LRow)
            End Get
        End Property
        
        Public Event APT_RP_LRowChanging As APT_RP_LRowChangeEventHandler
        
        Public Event APT_RP_LRowChanged As APT_RP_LRowChangeEventHandler
        
        Public Event APT_RP_LRowDeleting As APT_RP_LRowChangeEventHandler
        
        Public Event APT_RP_LRowDeleted As APT_RP_LRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAPT_RP_LRow(ByVal row As APT_RP_LRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAPT_RP_LRow( _
                    ByVal SS As String,  _
                    ByVal N_MZSR As String,  _
                    ByVal FAM As String,  _
                    ByVal IM As String,  _
                    ByVal OT As String,  _
                    ByVal W As String,  _
                    ByVal DR As Date,  _
                    ByVal SERIA_DOC As String,  _
                    ByVal N_DOC As String,  _
                    ByVal MO As String,  _
                    ByVal MCOD As String,  _
                    ByVal C_OGRN As String,  _
                    ByVal PCOD As String,  _
                    ByVal DS As String,  _
                    ByVal SN_LR As String,  _
                    ByVal DATE_VR As Date,  _
                    ByVal C_FINL As Decimal,  _
                    ByVal PR_LR As Decimal,  _
                    ByVal A_COD As String,  _
                    ByVal NOMK_LS As Decimal,  _
                    ByVal KO_ALL As Decimal,  _
                    ByVal DOZ_ME As Decimal,  _
                    ByVal C_PFS As Decimal,  _
                    ByVal DATE_OBR As Date,  _
                    ByVal DATE_OTP As Date,  _
                    ByVal SL_ALL As Decimal,  _
                    ByVal D_TYPE As String,  _
                    ByVal STATUS As Integer,  _
                    ByVal NAME_MED As String,  _
                    ByVal FIO As String) As APT_RP_LRow
            Dim rowAPT_RP_LRow As APT_RP_LRow = CType(Me.NewRow,APT_RP_LRow)
            Dim columnValuesArray() As Object = New Object() {SS, N_MZSR, FAM, IM, OT, W, DR, SERIA_DOC, N_DOC, MO, MCOD, C_OGRN, PCOD, DS, SN_LR, DATE_VR, C_FINL, PR_LR, A_COD, NOMK_LS, KO_ALL, DOZ_ME, C_PFS, DATE_OBR, DATE_OTP, SL_ALL, D_TYPE, STATUS, NAME_MED, FIO}
            rowAPT_RP_LRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAPT_RP_LRow)
            Return rowAPT_RP_LRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As APT_RP_LDataTable = CType(MyBase.Clone,APT_RP_LDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New APT_RP_LDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSS = MyBase.Columns("SS")
            Me.columnN_MZSR = MyBase.Columns("N_MZSR")
            Me.columnFAM = MyBase.Columns("FAM")
            Me.columnIM = MyBase.Columns("IM")
            Me.columnOT = MyBase.Columns("OT")
            Me.columnW = MyBase.Columns("W")
            Me.columnDR = MyBase.Columns("DR")
            Me.columnSERIA_DOC = MyBase.Columns("SERIA_DOC")
            Me.columnN_DOC = MyBase.Columns("N_DOC")
            Me.columnMO = MyBase.Columns("MO")
            Me.columnMCOD = MyBase.Columns("MCOD")
            Me.columnC_OGRN = MyBase.Columns("C_OGRN")
            Me.columnPCOD = MyBase.Columns("PCOD")
            Me.columnDS = MyBase.Columns("DS")
            Me.columnSN_LR = MyBase.Columns("SN_LR")
            Me.columnDATE_VR = MyBase.Columns("DATE_VR")
            Me.columnC_FINL = MyBase.Columns("C_FINL")
            Me.columnPR_LR = MyBase.Columns("PR_LR")
            Me.columnA_COD = MyBase.Columns("A_COD")
            Me.columnNOMK_LS = MyBase.Columns("NOMK_LS")
            Me.columnKO_ALL = MyBase.Columns("KO_ALL")
            Me.columnDOZ_ME = MyBase.Columns("DOZ_ME")
            Me.columnC_PFS = MyBase.Columns("C_PFS")
            Me.columnDATE_OBR = MyBase.Columns("DATE_OBR")
            Me.columnDATE_OTP = MyBase.Columns("DATE_OTP")
            Me.columnSL_ALL = MyBase.Columns("SL_ALL")
            Me.columnD_TYPE = MyBase.Columns("D_TYPE")
            Me.columnSTATUS = MyBase.Columns("STATUS")
            Me.columnNAME_MED = MyBase.Columns("NAME_MED")
            Me.columnFIO = MyBase.Columns("FIO")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSS = New Global.System.Data.DataColumn("SS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSS)
            Me.columnN_MZSR = New Global.System.Data.DataColumn("N_MZSR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_MZSR)
            Me.columnFAM = New Global.System.Data.DataColumn("FAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAM)
            Me.columnIM = New Global.System.Data.DataColumn("IM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIM)
            Me.columnOT = New Global.System.Data.DataColumn("OT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT)
            Me.columnW = New Global.System.Data.DataColumn("W", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnW)
            Me.columnDR = New Global.System.Data.DataColumn("DR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDR)
            Me.columnSERIA_DOC = New Global.System.Data.DataColumn("SERIA_DOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERIA_DOC)
            Me.columnN_DOC = New Global.System.Data.DataColumn("N_DOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_DOC)
            Me.columnMO = New Global.System.Data.DataColumn("MO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMO)
            Me.columnMCOD = New Global.System.Data.DataColumn("MCOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCOD)
            Me.columnC_OGRN = New Global.System.Data.DataColumn("C_OGRN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_OGRN)
            Me.columnPCOD = New Global.System.Data.DataColumn("PCOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCOD)
            Me.columnDS = New Global.System.Data.DataColumn("DS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDS)
            Me.columnSN_LR = New Global.System.Data.DataColumn("SN_LR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSN_LR)
            Me.columnDATE_VR = New Global.System.Data.DataColumn("DATE_VR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_VR)
            Me.columnC_FINL = New Global.System.Data.DataColumn("C_FINL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_FINL)
            Me.columnPR_LR = New Global.System.Data.DataColumn("PR_LR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR_LR)
            Me.columnA_COD = New Global.System.Data.DataColumn("A_COD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnA_COD)
            Me.columnNOMK_LS = New Global.System.Data.DataColumn("NOMK_LS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMK_LS)
            Me.columnKO_ALL = New Global.System.Data.DataColumn("KO_ALL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKO_ALL)
            Me.columnDOZ_ME = New Global.System.Data.DataColumn("DOZ_ME", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOZ_ME)
            Me.columnC_PFS = New Global.System.Data.DataColumn("C_PFS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_PFS)
            Me.columnDATE_OBR = New Global.System.Data.DataColumn("DATE_OBR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_OBR)
            Me.columnDATE_OTP = New Global.System.Data.DataColumn("DATE_OTP", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_OTP)
            Me.columnSL_ALL = New Global.System.Data.DataColumn("SL_ALL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSL_ALL)
            Me.columnD_TYPE = New Global.System.Data.DataColumn("D_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_TYPE)
            Me.columnSTATUS = New Global.System.Data.DataColumn("STATUS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS)
            Me.columnNAME_MED = New Global.System.Data.DataColumn("NAME_MED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME_MED)
            Me.columnFIO = New Global.System.Data.DataColumn("FIO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIO)
            Me.columnSS.MaxLength = 14
            Me.columnN_MZSR.MaxLength = 13
            Me.columnFAM.MaxLength = 40
            Me.columnIM.MaxLength = 40
            Me.columnOT.MaxLength = 40
            Me.columnW.MaxLength = 1
            Me.columnSERIA_DOC.MaxLength = 10
            Me.columnN_DOC.MaxLength = 10
            Me.columnMO.MaxLength = 5
            Me.columnMCOD.MaxLength = 14
            Me.columnC_OGRN.MaxLength = 15
            Me.columnPCOD.MaxLength = 22
            Me.columnDS.MaxLength = 7
            Me.columnSN_LR.MaxLength = 20
            Me.columnA_COD.MaxLength = 20
            Me.columnD_TYPE.MaxLength = 3
            Me.columnNAME_MED.MaxLength = 508
            Me.columnFIO.ReadOnly = true
            Me.columnFIO.MaxLength = 45
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAPT_RP_LRow() As APT_RP_LRow
            Return CType(Me.NewRow,APT_RP_LRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New APT_RP_LRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(APT_RP_LRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.APT_RP_LRowChangedEvent) Is Nothing) Then
                RaiseEvent APT_RP_LRowChanged(Me, New APT_RP_LRowChangeEvent(CType(e.Row,APT_RP_LRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.APT_RP_LRowChangingEvent) Is Nothing) Then
                RaiseEvent APT_RP_LRowChanging(Me, New APT_RP_LRowChangeEvent(CType(e.Row,APT_RP_LRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.APT_RP_LRowDeletedEvent) Is Nothing) Then
                RaiseEvent APT_RP_LRowDeleted(Me, New APT_RP_LRowChangeEvent(CType(e.Row,APT_RP_LRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.APT_RP_LRowDeletingEvent) Is Nothing) Then
                RaiseEvent APT_RP_LRowDeleting(Me, New APT_RP_LRowChangeEvent(CType(e.Row,APT_RP_LRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAPT_RP_LRow(ByVal row As APT_RP_LRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As RECEPT1 = New RECEPT1
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "APT_RP_LDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class APT_RP_LRow
        Inherits Global.System.Data.DataRow
        
        Private tableAPT_RP_L As APT_RP_LDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAPT_RP_L = CType(Me.Table,APT_RP_LDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SS() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.SSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SS' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.SSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_MZSR() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.N_MZSRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_MZSR' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.N_MZSRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAM() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.FAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAM' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.FAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IM() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.IMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IM' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.IMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.OTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.OTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property W() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.WColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'W' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.WColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.DRColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DR' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.DRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SERIA_DOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.SERIA_DOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SERIA_DOC' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.SERIA_DOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_DOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.N_DOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_DOC' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.N_DOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.MOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MO' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.MOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MCOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.MCODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCOD' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.MCODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OGRN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.C_OGRNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C_OGRN' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.C_OGRNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PCOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.PCODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCOD' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.PCODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DS() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.DSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DS' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.DSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SN_LR() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.SN_LRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SN_LR' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.SN_LRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_VR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.DATE_VRColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_VR' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.DATE_VRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_FINL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.C_FINLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C_FINL' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.C_FINLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PR_LR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.PR_LRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PR_LR' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.PR_LRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property A_COD() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.A_CODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_COD' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.A_CODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMK_LS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.NOMK_LSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOMK_LS' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.NOMK_LSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KO_ALL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.KO_ALLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KO_ALL' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.KO_ALLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOZ_ME() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.DOZ_MEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOZ_ME' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.DOZ_MEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_PFS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.C_PFSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C_PFS' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.C_PFSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_OBR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.DATE_OBRColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_OBR' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.DATE_OBRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_OTP() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.DATE_OTPColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_OTP' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.DATE_OTPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SL_ALL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.SL_ALLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SL_ALL' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.SL_ALLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.D_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D_TYPE' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.D_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STATUS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.STATUSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATUS' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_MED() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.NAME_MEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_MED' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.NAME_MEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIO() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPT_RP_L.FIOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIO' in table 'APT_RP_L' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPT_RP_L.FIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.SSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSNull()
            Me(Me.tableAPT_RP_L.SSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_MZSRNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.N_MZSRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_MZSRNull()
            Me(Me.tableAPT_RP_L.N_MZSRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAMNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.FAMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAMNull()
            Me(Me.tableAPT_RP_L.FAMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.IMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMNull()
            Me(Me.tableAPT_RP_L.IMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.OTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTNull()
            Me(Me.tableAPT_RP_L.OTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.WColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWNull()
            Me(Me.tableAPT_RP_L.WColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDRNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.DRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDRNull()
            Me(Me.tableAPT_RP_L.DRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSERIA_DOCNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.SERIA_DOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSERIA_DOCNull()
            Me(Me.tableAPT_RP_L.SERIA_DOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsN_DOCNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.N_DOCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetN_DOCNull()
            Me(Me.tableAPT_RP_L.N_DOCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.MOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONull()
            Me(Me.tableAPT_RP_L.MOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMCODNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.MCODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMCODNull()
            Me(Me.tableAPT_RP_L.MCODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_OGRNNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.C_OGRNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_OGRNNull()
            Me(Me.tableAPT_RP_L.C_OGRNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPCODNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.PCODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPCODNull()
            Me(Me.tableAPT_RP_L.PCODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDSNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.DSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDSNull()
            Me(Me.tableAPT_RP_L.DSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSN_LRNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.SN_LRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSN_LRNull()
            Me(Me.tableAPT_RP_L.SN_LRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATE_VRNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.DATE_VRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATE_VRNull()
            Me(Me.tableAPT_RP_L.DATE_VRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_FINLNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.C_FINLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_FINLNull()
            Me(Me.tableAPT_RP_L.C_FINLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPR_LRNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.PR_LRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPR_LRNull()
            Me(Me.tableAPT_RP_L.PR_LRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsA_CODNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.A_CODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetA_CODNull()
            Me(Me.tableAPT_RP_L.A_CODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMK_LSNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.NOMK_LSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMK_LSNull()
            Me(Me.tableAPT_RP_L.NOMK_LSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKO_ALLNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.KO_ALLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKO_ALLNull()
            Me(Me.tableAPT_RP_L.KO_ALLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOZ_MENull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.DOZ_MEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOZ_MENull()
            Me(Me.tableAPT_RP_L.DOZ_MEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsC_PFSNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.C_PFSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetC_PFSNull()
            Me(Me.tableAPT_RP_L.C_PFSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATE_OBRNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.DATE_OBRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATE_OBRNull()
            Me(Me.tableAPT_RP_L.DATE_OBRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATE_OTPNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.DATE_OTPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATE_OTPNull()
            Me(Me.tableAPT_RP_L.DATE_OTPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSL_ALLNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.SL_ALLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSL_ALLNull()
            Me(Me.tableAPT_RP_L.SL_ALLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_TYPENull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.D_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_TYPENull()
            Me(Me.tableAPT_RP_L.D_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTATUSNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTATUSNull()
            Me(Me.tableAPT_RP_L.STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_MEDNull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.NAME_MEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_MEDNull()
            Me(Me.tableAPT_RP_L.NAME_MEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIONull() As Boolean
            Return Me.IsNull(Me.tableAPT_RP_L.FIOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIONull()
            Me(Me.tableAPT_RP_L.FIOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class APT_RP_LRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As APT_RP_LRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As APT_RP_LRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As APT_RP_LRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
