Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace localhost17
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("REG_PERSONA_VKL1"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class REG_PERSONA_VKL1
        Inherits DataSet
        
        Private tableREG_PERSONA As REG_PERSONADataTable
        
        Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context, false)
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
                Dim ds As DataSet = New DataSet
                ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("REG_PERSONA")) Is Nothing) Then
                    MyBase.Tables.Add(New REG_PERSONADataTable(ds.Tables("REG_PERSONA")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                Me.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            Me.GetSerializationData(info, context)
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property REG_PERSONA() As REG_PERSONADataTable
            Get
                Return Me.tableREG_PERSONA
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
            Get
                Return Me._schemaSerializationMode
            End Get
            Set
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataSet
            Dim cln As REG_PERSONA_VKL1 = CType(MyBase.Clone,REG_PERSONA_VKL1)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
                Me.Reset
                Dim ds As DataSet = New DataSet
                ds.ReadXml(reader)
                If (Not (ds.Tables("REG_PERSONA")) Is Nothing) Then
                    MyBase.Tables.Add(New REG_PERSONADataTable(ds.Tables("REG_PERSONA")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
            Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tableREG_PERSONA = CType(MyBase.Tables("REG_PERSONA"),REG_PERSONADataTable)
            If (initTable = true) Then
                If (Not (Me.tableREG_PERSONA) Is Nothing) Then
                    Me.tableREG_PERSONA.InitVars
                End If
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "REG_PERSONA_VKL1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/REG_PERSONA_VKL1.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
            Me.tableREG_PERSONA = New REG_PERSONADataTable
            MyBase.Tables.Add(Me.tableREG_PERSONA)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeREG_PERSONA() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim ds As REG_PERSONA_VKL1 = New REG_PERSONA_VKL1
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As XmlSchemaAny = New XmlSchemaAny
            any1.Namespace = ds.Namespace
            sequence.Items.Add(any1)
            type.Particle = sequence
            Return type
        End Function
        
        Public Delegate Sub REG_PERSONARowChangeEventHandler(ByVal sender As Object, ByVal e As REG_PERSONARowChangeEvent)
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class REG_PERSONADataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            Private columnSS As DataColumn
            
            Private columnN_NAPR As DataColumn
            
            Private columnDATE_NAPR As DataColumn
            
            Private columnN_MZSR As DataColumn
            
            Private columnFAM As DataColumn
            
            Private columnIM As DataColumn
            
            Private columnOT As DataColumn
            
            Private columnW As DataColumn
            
            Private columnDR As DataColumn
            
            Private columnADRES As DataColumn
            
            Private columnSERIA_DOC As DataColumn
            
            Private columnN_DOC As DataColumn
            
            Private columnC_DOC As DataColumn
            
            Private columnVIDAN_DOC As DataColumn
            
            Private columnDOC_DATA As DataColumn
            
            Private columnMO As DataColumn
            
            Private columnSERIA_OMS As DataColumn
            
            Private columnN_OMS As DataColumn
            
            Private columnKOD_SMO As DataColumn
            
            Private columnKOD_MKB As DataColumn
            
            Private columnKOD_NOZOLOG As DataColumn
            
            Private columnSTATUS As DataColumn
            
            Private columnSTATUS_PRIKAZ As DataColumn
            
            Private columnDATE_STATUS As DataColumn
            
            Private columnMCOD As DataColumn
            
            Private columnPCOD As DataColumn
            
            Private columnFED As DataColumn
            
            Private columnMUN As DataColumn
            
            Private columnRABOTA As DataColumn
            
            Private columnOBOSN As DataColumn
            
            Private columnSTANDART As DataColumn
            
            Private columnPLAN_LECH As DataColumn
            
            Private columnID As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "REG_PERSONA"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As DataTable)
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SSColumn() As DataColumn
                Get
                    Return Me.columnSS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property N_NAPRColumn() As DataColumn
                Get
                    Return Me.columnN_NAPR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATE_NAPRColumn() As DataColumn
                Get
                    Return Me.columnDATE_NAPR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property N_MZSRColumn() As DataColumn
                Get
                    Return Me.columnN_MZSR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FAMColumn() As DataColumn
                Get
                    Return Me.columnFAM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property IMColumn() As DataColumn
                Get
                    Return Me.columnIM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property OTColumn() As DataColumn
                Get
                    Return Me.columnOT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WColumn() As DataColumn
                Get
                    Return Me.columnW
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DRColumn() As DataColumn
                Get
                    Return Me.columnDR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ADRESColumn() As DataColumn
                Get
                    Return Me.columnADRES
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SERIA_DOCColumn() As DataColumn
                Get
                    Return Me.columnSERIA_DOC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property N_DOCColumn() As DataColumn
                Get
                    Return Me.columnN_DOC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property C_DOCColumn() As DataColumn
                Get
                    Return Me.columnC_DOC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property VIDAN_DOCColumn() As DataColumn
                Get
                    Return Me.columnVIDAN_DOC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DOC_DATAColumn() As DataColumn
                Get
                    Return Me.columnDOC_DATA
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MOColumn() As DataColumn
                Get
                    Return Me.columnMO
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property SERIA_OMSColumn() As DataColumn
                Get
                    Return Me.columnSERIA_OMS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property N_OMSColumn() As DataColumn
                Get
                    Return Me.columnN_OMS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KOD_SMOColumn() As DataColumn
                Get
                    Return Me.columnKOD_SMO
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KOD_MKBColumn() As DataColumn
                Get
                    Return Me.columnKOD_MKB
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KOD_NOZOLOGColumn() As DataColumn
                Get
                    Return Me.columnKOD_NOZOLOG
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property STATUSColumn() As DataColumn
                Get
                    Return Me.columnSTATUS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property STATUS_PRIKAZColumn() As DataColumn
                Get
                    Return Me.columnSTATUS_PRIKAZ
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property DATE_STATUSColumn() As DataColumn
                Get
                    Return Me.columnDATE_STATUS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MCODColumn() As DataColumn
                Get
                    Return Me.columnMCOD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PCODColumn() As DataColumn
                Get
                    Return Me.columnPCOD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property FEDColumn() As DataColumn
                Get
                    Return Me.columnFED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MUNColumn() As DataColumn
                Get
                    Return Me.columnMUN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RABOTAColumn() As DataColumn
                Get
                    Return Me.columnRABOTA
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property OBOSNColumn() As DataColumn
                Get
                    Return Me.columnOBOSN
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property STANDARTColumn() As DataColumn
                Get
                    Return Me.columnSTANDART
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PLAN_LECHColumn() As DataColumn
                Get
                    Return Me.columnPLAN_LECH
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property IDColumn() As DataColumn
                Get
                    Return Me.columnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As REG_PERSONARow
                Get
                    Return CType(Me.Rows(index),REG_PERSONARow)
                End Get
            End Property
            
            Public Event REG_PERSONARowChanging As REG_PERSONARowChangeEventHandler
            
            Public Event REG_PERSONARowChanged As REG_PERSONARowChangeEventHandler
            
            Public Event REG_PERSONARowDeleting As REG_PERSONARowChangeEventHandler
            
            Public Event REG_PERSONARowDeleted As REG_PERSONARowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddREG_PERSONARow(ByVal row As REG_PERSONARow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddREG_PERSONARow( _
                        ByVal SS As String,  _
                        ByVal N_NAPR As Long,  _
                        ByVal DATE_NAPR As Date,  _
                        ByVal N_MZSR As String,  _
                        ByVal FAM As String,  _
                        ByVal IM As String,  _
                        ByVal OT As String,  _
                        ByVal W As String,  _
                        ByVal DR As Date,  _
                        ByVal ADRES As String,  _
                        ByVal SERIA_DOC As String,  _
                        ByVal N_DOC As String,  _
                        ByVal C_DOC As String,  _
                        ByVal VIDAN_DOC As String,  _
                        ByVal DOC_DATA As Date,  _
                        ByVal MO As String,  _
                        ByVal SERIA_OMS As String,  _
                        ByVal N_OMS As String,  _
                        ByVal KOD_SMO As Integer,  _
                        ByVal KOD_MKB As String,  _
                        ByVal KOD_NOZOLOG As Integer,  _
                        ByVal STATUS As Integer,  _
                        ByVal STATUS_PRIKAZ As Integer,  _
                        ByVal DATE_STATUS As Date,  _
                        ByVal MCOD As String,  _
                        ByVal PCOD As String,  _
                        ByVal FED As Integer,  _
                        ByVal MUN As Integer,  _
                        ByVal RABOTA As String,  _
                        ByVal OBOSN As String,  _
                        ByVal STANDART As String,  _
                        ByVal PLAN_LECH As Integer) As REG_PERSONARow
                Dim rowREG_PERSONARow As REG_PERSONARow = CType(Me.NewRow,REG_PERSONARow)
                Dim columnValuesArray() As Object = New Object() {SS, N_NAPR, DATE_NAPR, N_MZSR, FAM, IM, OT, W, DR, ADRES, SERIA_DOC, N_DOC, C_DOC, VIDAN_DOC, DOC_DATA, MO, SERIA_OMS, N_OMS, KOD_SMO, KOD_MKB, KOD_NOZOLOG, STATUS, STATUS_PRIKAZ, DATE_STATUS, MCOD, PCOD, FED, MUN, RABOTA, OBOSN, STANDART, PLAN_LECH, Nothing}
                rowREG_PERSONARow.ItemArray = columnValuesArray
                Me.Rows.Add(rowREG_PERSONARow)
                Return rowREG_PERSONARow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByID(ByVal ID As Long) As REG_PERSONARow
                Return CType(Me.Rows.Find(New Object() {ID}),REG_PERSONARow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As REG_PERSONADataTable = CType(MyBase.Clone,REG_PERSONADataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New REG_PERSONADataTable
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnSS = MyBase.Columns("SS")
                Me.columnN_NAPR = MyBase.Columns("N_NAPR")
                Me.columnDATE_NAPR = MyBase.Columns("DATE_NAPR")
                Me.columnN_MZSR = MyBase.Columns("N_MZSR")
                Me.columnFAM = MyBase.Columns("FAM")
                Me.columnIM = MyBase.Columns("IM")
                Me.columnOT = MyBase.Columns("OT")
                Me.columnW = MyBase.Columns("W")
                Me.columnDR = MyBase.Columns("DR")
                Me.columnADRES = MyBase.Columns("ADRES")
                Me.columnSERIA_DOC = MyBase.Columns("SERIA_DOC")
                Me.columnN_DOC = MyBase.Columns("N_DOC")
                Me.columnC_DOC = MyBase.Columns("C_DOC")
                Me.columnVIDAN_DOC = MyBase.Columns("VIDAN_DOC")
                Me.columnDOC_DATA = MyBase.Columns("DOC_DATA")
                Me.columnMO = MyBase.Columns("MO")
                Me.columnSERIA_OMS = MyBase.Columns("SERIA_OMS")
                Me.columnN_OMS = MyBase.Columns("N_OMS")
                Me.columnKOD_SMO = MyBase.Columns("KOD_SMO")
                Me.columnKOD_MKB = MyBase.Columns("KOD_MKB")
                Me.columnKOD_NOZOLOG = MyBase.Columns("KOD_NOZOLOG")
                Me.columnSTATUS = MyBase.Columns("STATUS")
                Me.columnSTATUS_PRIKAZ = MyBase.Columns("STATUS_PRIKAZ")
                Me.columnDATE_STATUS = MyBase.Columns("DATE_STATUS")
                Me.columnMCOD = MyBase.Columns("MCOD")
                Me.columnPCOD = MyBase.Columns("PCOD")
                Me.columnFED = MyBase.Columns("FED")
                Me.columnMUN = MyBase.Columns("MUN")
                Me.columnRABOTA = MyBase.Columns("RABOTA")
                Me.columnOBOSN = MyBase.Columns("OBOSN")
                Me.columnSTANDART = MyBase.Columns("STANDART")
                Me.columnPLAN_LECH = MyBase.Columns("PLAN_LECH")
                Me.columnID = MyBase.Columns("ID")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnSS = New DataColumn("SS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSS)
                Me.columnN_NAPR = New DataColumn("N_NAPR", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_NAPR)
                Me.columnDATE_NAPR = New DataColumn("DATE_NAPR", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_NAPR)
                Me.columnN_MZSR = New DataColumn("N_MZSR", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_MZSR)
                Me.columnFAM = New DataColumn("FAM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFAM)
                Me.columnIM = New DataColumn("IM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIM)
                Me.columnOT = New DataColumn("OT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOT)
                Me.columnW = New DataColumn("W", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnW)
                Me.columnDR = New DataColumn("DR", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDR)
                Me.columnADRES = New DataColumn("ADRES", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnADRES)
                Me.columnSERIA_DOC = New DataColumn("SERIA_DOC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSERIA_DOC)
                Me.columnN_DOC = New DataColumn("N_DOC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_DOC)
                Me.columnC_DOC = New DataColumn("C_DOC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnC_DOC)
                Me.columnVIDAN_DOC = New DataColumn("VIDAN_DOC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVIDAN_DOC)
                Me.columnDOC_DATA = New DataColumn("DOC_DATA", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDOC_DATA)
                Me.columnMO = New DataColumn("MO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMO)
                Me.columnSERIA_OMS = New DataColumn("SERIA_OMS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSERIA_OMS)
                Me.columnN_OMS = New DataColumn("N_OMS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnN_OMS)
                Me.columnKOD_SMO = New DataColumn("KOD_SMO", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOD_SMO)
                Me.columnKOD_MKB = New DataColumn("KOD_MKB", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOD_MKB)
                Me.columnKOD_NOZOLOG = New DataColumn("KOD_NOZOLOG", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOD_NOZOLOG)
                Me.columnSTATUS = New DataColumn("STATUS", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTATUS)
                Me.columnSTATUS_PRIKAZ = New DataColumn("STATUS_PRIKAZ", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTATUS_PRIKAZ)
                Me.columnDATE_STATUS = New DataColumn("DATE_STATUS", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDATE_STATUS)
                Me.columnMCOD = New DataColumn("MCOD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMCOD)
                Me.columnPCOD = New DataColumn("PCOD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPCOD)
                Me.columnFED = New DataColumn("FED", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFED)
                Me.columnMUN = New DataColumn("MUN", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMUN)
                Me.columnRABOTA = New DataColumn("RABOTA", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRABOTA)
                Me.columnOBOSN = New DataColumn("OBOSN", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOBOSN)
                Me.columnSTANDART = New DataColumn("STANDART", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTANDART)
                Me.columnPLAN_LECH = New DataColumn("PLAN_LECH", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPLAN_LECH)
                Me.columnID = New DataColumn("ID", GetType(Long), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnID}, true))
                Me.columnSS.MaxLength = 14
                Me.columnN_MZSR.MaxLength = 13
                Me.columnFAM.MaxLength = 40
                Me.columnIM.MaxLength = 40
                Me.columnOT.MaxLength = 40
                Me.columnW.MaxLength = 1
                Me.columnADRES.MaxLength = 255
                Me.columnSERIA_DOC.MaxLength = 10
                Me.columnN_DOC.MaxLength = 10
                Me.columnC_DOC.MaxLength = 2
                Me.columnVIDAN_DOC.MaxLength = 255
                Me.columnMO.MaxLength = 5
                Me.columnSERIA_OMS.MaxLength = 10
                Me.columnN_OMS.MaxLength = 15
                Me.columnKOD_MKB.MaxLength = 20
                Me.columnMCOD.MaxLength = 14
                Me.columnPCOD.MaxLength = 22
                Me.columnRABOTA.MaxLength = 200
                Me.columnOBOSN.MaxLength = 400
                Me.columnSTANDART.MaxLength = 12
                Me.columnID.AutoIncrement = true
                Me.columnID.AllowDBNull = false
                Me.columnID.ReadOnly = true
                Me.columnID.Unique = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewREG_PERSONARow() As REG_PERSONARow
                Return CType(Me.NewRow,REG_PERSONARow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New REG_PERSONARow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(REG_PERSONARow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.REG_PERSONARowChangedEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONARowChanged(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.REG_PERSONARowChangingEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONARowChanging(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.REG_PERSONARowDeletedEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONARowDeleted(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.REG_PERSONARowDeletingEvent) Is Nothing) Then
                    RaiseEvent REG_PERSONARowDeleting(Me, New REG_PERSONARowChangeEvent(CType(e.Row,REG_PERSONARow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveREG_PERSONARow(ByVal row As REG_PERSONARow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
                Dim ds As REG_PERSONA_VKL1 = New REG_PERSONA_VKL1
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As XmlSchemaAny = New XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "REG_PERSONADataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class REG_PERSONARow
            Inherits DataRow
            
            Private tableREG_PERSONA As REG_PERSONADataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableREG_PERSONA = CType(Me.Table,REG_PERSONADataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SS() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.SSColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SS' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.SSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property N_NAPR() As Long
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.N_NAPRColumn),Long)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'N_NAPR' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.N_NAPRColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_NAPR() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.DATE_NAPRColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DATE_NAPR' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.DATE_NAPRColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property N_MZSR() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.N_MZSRColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'N_MZSR' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.N_MZSRColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property FAM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.FAMColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FAM' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.FAMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property IM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.IMColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'IM' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.IMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property OT() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.OTColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'OT' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.OTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property W() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.WColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'W' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.WColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DR() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.DRColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DR' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.DRColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ADRES() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.ADRESColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ADRES' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.ADRESColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SERIA_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.SERIA_DOCColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SERIA_DOC' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.SERIA_DOCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property N_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.N_DOCColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'N_DOC' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.N_DOCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property C_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.C_DOCColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'C_DOC' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.C_DOCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property VIDAN_DOC() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.VIDAN_DOCColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'VIDAN_DOC' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.VIDAN_DOCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DOC_DATA() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.DOC_DATAColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DOC_DATA' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.DOC_DATAColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property MO() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.MOColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MO' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.MOColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property SERIA_OMS() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.SERIA_OMSColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SERIA_OMS' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.SERIA_OMSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property N_OMS() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.N_OMSColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'N_OMS' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.N_OMSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property KOD_SMO() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.KOD_SMOColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KOD_SMO' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.KOD_SMOColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property KOD_MKB() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.KOD_MKBColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KOD_MKB' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.KOD_MKBColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property KOD_NOZOLOG() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.KOD_NOZOLOGColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KOD_NOZOLOG' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.KOD_NOZOLOGColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property STATUS() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.STATUSColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'STATUS' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.STATUSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property STATUS_PRIKAZ() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.STATUS_PRIKAZColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'STATUS_PRIKAZ' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.STATUS_PRIKAZColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property DATE_STATUS() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.DATE_STATUSColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DATE_STATUS' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.DATE_STATUSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property MCOD() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.MCODColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MCOD' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.MCODColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PCOD() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.PCODColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PCOD' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.PCODColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property FED() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.FEDColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FED' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.FEDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property MUN() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.MUNColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MUN' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.MUNColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property RABOTA() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.RABOTAColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RABOTA' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.RABOTAColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property OBOSN() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.OBOSNColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'OBOSN' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.OBOSNColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property STANDART() As String
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.STANDARTColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'STANDART' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.STANDARTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property PLAN_LECH() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableREG_PERSONA.PLAN_LECHColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PLAN_LECH' in table 'REG_PERSONA' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableREG_PERSONA.PLAN_LECHColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property ID() As Long
                Get
                    Return CType(Me(Me.tableREG_PERSONA.IDColumn),Long)
                End Get
                Set
                    Me(Me.tableREG_PERSONA.IDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSSNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.SSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSSNull()
                Me(Me.tableREG_PERSONA.SSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_NAPRNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.N_NAPRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_NAPRNull()
                Me(Me.tableREG_PERSONA.N_NAPRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATE_NAPRNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.DATE_NAPRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATE_NAPRNull()
                Me(Me.tableREG_PERSONA.DATE_NAPRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_MZSRNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.N_MZSRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_MZSRNull()
                Me(Me.tableREG_PERSONA.N_MZSRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsFAMNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.FAMColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFAMNull()
                Me(Me.tableREG_PERSONA.FAMColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsIMNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.IMColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetIMNull()
                Me(Me.tableREG_PERSONA.IMColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsOTNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.OTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOTNull()
                Me(Me.tableREG_PERSONA.OTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsWNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.WColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetWNull()
                Me(Me.tableREG_PERSONA.WColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDRNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.DRColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDRNull()
                Me(Me.tableREG_PERSONA.DRColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsADRESNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.ADRESColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetADRESNull()
                Me(Me.tableREG_PERSONA.ADRESColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSERIA_DOCNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.SERIA_DOCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSERIA_DOCNull()
                Me(Me.tableREG_PERSONA.SERIA_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_DOCNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.N_DOCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_DOCNull()
                Me(Me.tableREG_PERSONA.N_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsC_DOCNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.C_DOCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetC_DOCNull()
                Me(Me.tableREG_PERSONA.C_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsVIDAN_DOCNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.VIDAN_DOCColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetVIDAN_DOCNull()
                Me(Me.tableREG_PERSONA.VIDAN_DOCColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDOC_DATANull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.DOC_DATAColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDOC_DATANull()
                Me(Me.tableREG_PERSONA.DOC_DATAColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsMONull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.MOColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMONull()
                Me(Me.tableREG_PERSONA.MOColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSERIA_OMSNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.SERIA_OMSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSERIA_OMSNull()
                Me(Me.tableREG_PERSONA.SERIA_OMSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsN_OMSNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.N_OMSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetN_OMSNull()
                Me(Me.tableREG_PERSONA.N_OMSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsKOD_SMONull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.KOD_SMOColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKOD_SMONull()
                Me(Me.tableREG_PERSONA.KOD_SMOColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsKOD_MKBNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.KOD_MKBColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKOD_MKBNull()
                Me(Me.tableREG_PERSONA.KOD_MKBColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsKOD_NOZOLOGNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.KOD_NOZOLOGColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKOD_NOZOLOGNull()
                Me(Me.tableREG_PERSONA.KOD_NOZOLOGColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTATUSNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.STATUSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTATUSNull()
                Me(Me.tableREG_PERSONA.STATUSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTATUS_PRIKAZNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.STATUS_PRIKAZColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTATUS_PRIKAZNull()
                Me(Me.tableREG_PERSONA.STATUS_PRIKAZColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsDATE_STATUSNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.DATE_STATUSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetDATE_STATUSNull()
                Me(Me.tableREG_PERSONA.DATE_STATUSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsMCODNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.MCODColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMCODNull()
                Me(Me.tableREG_PERSONA.MCODColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPCODNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.PCODColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPCODNull()
                Me(Me.tableREG_PERSONA.PCODColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsFEDNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.FEDColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetFEDNull()
                Me(Me.tableREG_PERSONA.FEDColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsMUNNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.MUNColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetMUNNull()
                Me(Me.tableREG_PERSONA.MUNColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsRABOTANull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.RABOTAColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetRABOTANull()
                Me(Me.tableREG_PERSONA.RABOTAColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsOBOSNNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.OBOSNColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetOBOSNNull()
                Me(Me.tableREG_PERSONA.OBOSNColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsSTANDARTNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.STANDARTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetSTANDARTNull()
                Me(Me.tableREG_PERSONA.STANDARTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsPLAN_LECHNull() As Boolean
                Return Me.IsNull(Me.tableREG_PERSONA.PLAN_LECHColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetPLAN_LECHNull()
                Me(Me.tableREG_PERSONA.PLAN_LECHColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class REG_PERSONARowChangeEvent
            Inherits EventArgs
            
            Private eventRow As REG_PERSONARow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As REG_PERSONARow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As REG_PERSONARow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
