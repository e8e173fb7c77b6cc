' Holds one typed table, SPR_MKB, with six columns, plus its row class, its row-event arguments
' and the delegate those events use. On construction, InitClass builds the table and its columns.
' InitVars then stores the table and column objects in fields, and every typed row property reads
' those fields. Clone, XML reading, table removal and the include-schema deserialization path all
' run InitVars again, so the fields match whatever objects now sit in the collections. By default
' the schema travels inline with serialized data. The shared schema-provider methods describe the
' type to XML serialization and web-service description.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Xml.Serialization

Namespace localhost4
    
    ''' <summary>
    ''' XmlSchemaProvider sends XML serialization to GetTypedDataSetSchema for this type's schema.
    ''' The class adds typed access to the single SPR_MKB table on top of a plain DataSet.
    ''' </summary>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlRootAttribute("MKB_VIANOZOLOG1"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class MKB_VIANOZOLOG1
        Inherits DataSet
        
        ''' <summary>
        ''' Holds the table found under the name SPR_MKB in Tables, refreshed by InitVars. It
        ''' becomes Nothing if that table is removed or if a loaded schema has no SPR_MKB table.
        ''' </summary>
        Private tableSPR_MKB As SPR_MKBDataTable
        
        ''' <summary>
        ''' Starts as IncludeSchema, and InitClass sets it to IncludeSchema again. Clone copies it
        ''' across by hand, because the value lives only in this field.
        ''' </summary>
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
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context, false)
            ' Binary form: the base has already restored the tables, and the table's own
            ' serialization constructor has cached its columns. So only the dataset-level field is
            ' refreshed, with InitVars(false), before the handlers are attached.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The schema arrives as XML text under the "XmlSchema" entry. It is parsed from a
            ' string reader below.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With an inline schema, the schema is read into a plain DataSet first. If that set
            ' has SPR_MKB, a typed table is made from it. That constructor copies only names and
            ' settings, not columns, so Merge with MissingSchemaAction.Add must run before
            ' InitVars; only then do the columns exist to be cached. Dataset-level properties are
            ' copied first so the merged schema fits them.
            If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
                Dim ds As DataSet = New DataSet
                ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("SPR_MKB")) Is Nothing) Then
                    MyBase.Tables.Add(New SPR_MKBDataTable(ds.Tables("SPR_MKB")))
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
                ' Without an inline schema, the schema text is read straight into this instance,
                ' with no call to InitVars on this path.
                Me.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is loaded only after the schema is in place, so each value has a column to
            ' land in.
            Me.GetSerializationData(info, context)
            ' Handlers are attached last, so the table changes made during deserialization do not
            ' call SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Returns the cached field, not a lookup by name. It is Nothing whenever InitVars found no
        ''' SPR_MKB table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property SPR_MKB() As SPR_MKBDataTable
            Get
                Return Me.tableSPR_MKB
            End Get
        End Property
        
        ''' <summary>
        ''' Reported as browsable and visible to the designer. Its value is the mode
        ''' ReadXmlSerializable and the serialization paths compare against IncludeSchema.
        ''' </summary>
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
        
        ''' <summary>
        ''' Hidden from designer serialization because InitClass rebuilds the tables. It returns the
        ''' live base collection, so removals through it still reach SchemaChanged.
        ''' </summary>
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
        
        ''' <summary>
        ''' The base DataSet calls this hook to set up a derived instance. Here it rebuilds the
        ''' default table inside BeginInit/EndInit, exactly as the public constructor does.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataSet
            ' The base clone is an instance of this class with a copied schema. Its cached fields
            ' may not refer to the tables actually in its own collection, so InitVars looks them
            ' up again by name.
            Dim cln As MKB_VIANOZOLOG1 = CType(MyBase.Clone,MKB_VIANOZOLOG1)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning false keeps the designer serializer from writing out the tables, which
        ''' InitClass recreates anyway.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Returning false keeps relations out of designer serialization; InitClass creates none.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
            ' Used when XML serialization reads this set. With an inline schema, Reset first drops
            ' the table InitClass created. Otherwise, adding a second table named SPR_MKB would
            ' clash. The data is then rebuilt the same way as in the deserialization constructor.
            If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
                Me.Reset
                Dim ds As DataSet = New DataSet
                ds.ReadXml(reader)
                If (Not (ds.Tables("SPR_MKB")) Is Nothing) Then
                    MyBase.Tables.Add(New SPR_MKBDataTable(ds.Tables("SPR_MKB")))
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
                ' Without an inline schema, the XML is read into the existing typed table.
                ' InitVars then re-caches the table and columns in case reading changed them.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            ' The schema is written to memory and parsed back as an XmlSchema object. Position
            ' must go back to 0 before reading; otherwise the reader starts at the end of the
            ' stream and finds nothing.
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
            ' Finds the table by name. A missing table gives Nothing. A table under that name that
            ' is a plain DataTable makes the cast throw InvalidCastException. Column fields are
            ' refreshed only when asked and only when the table exists.
            Me.tableSPR_MKB = CType(MyBase.Tables("SPR_MKB"),SPR_MKBDataTable)
            If (initTable = true) Then
                If (Not (Me.tableSPR_MKB) Is Nothing) Then
                    Me.tableSPR_MKB.InitVars
                End If
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "MKB_VIANOZOLOG1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/MKB_VIANOZOLOG1.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
            Me.tableSPR_MKB = New SPR_MKBDataTable
            MyBase.Tables.Add(Me.tableSPR_MKB)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function ShouldSerializeSPR_MKB() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim ds As MKB_VIANOZOLOG1 = New MKB_VIANOZOLOG1
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = ds.Namespace
            sequence.Items.Add(any1)
            type.Particle = sequence
            Return type
        End Function
        
        ''' <summary>
        ''' Signature shared by the four typed row events that SPR_MKBDataTable raises.
        ''' </summary>
        Public Delegate Sub SPR_MKBRowChangeEventHandler(ByVal sender As Object, ByVal e As SPR_MKBRowChangeEvent)
        
        <Serializable(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class SPR_MKBDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Each column field is set either by InitClass on a new table or by InitVars when
            ''' columns came from elsewhere. The typed row properties index rows through these
            ''' fields.
            ''' </summary>
            Private columnNPP As DataColumn
            
            Private columnKOD_MKB As DataColumn
            
            Private columnNAME As DataColumn
            
            Private columnKOD_NOZOLOG As DataColumn
            
            Private columnKOD_XML_MOSKVA As DataColumn
            
            Private columnCOMPLEXMKB As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "SPR_MKB"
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
                ' Locales are compared by their string form, not by reference.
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
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NPPColumn() As DataColumn
                Get
                    Return Me.columnNPP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KOD_MKBColumn() As DataColumn
                Get
                    Return Me.columnKOD_MKB
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NAMEColumn() As DataColumn
                Get
                    Return Me.columnNAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KOD_NOZOLOGColumn() As DataColumn
                Get
                    Return Me.columnKOD_NOZOLOG
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property KOD_XML_MOSKVAColumn() As DataColumn
                Get
                    Return Me.columnKOD_XML_MOSKVA
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property COMPLEXMKBColumn() As DataColumn
                Get
                    Return Me.columnCOMPLEXMKB
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Same value as Rows.Count. It is hidden from property browsers.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SPR_MKBRow
                Get
                    ' The cast always succeeds for rows this table made, because NewRowFromBuilder
                    ' creates SPR_MKBRow. An out-of-range index throws from Rows.
                    Return CType(Me.Rows(index),SPR_MKBRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised in the On… overrides, after the matching base
            ''' handler has run.
            ''' </summary>
            Public Event SPR_MKBRowChanging As SPR_MKBRowChangeEventHandler
            
            Public Event SPR_MKBRowChanged As SPR_MKBRowChangeEventHandler
            
            Public Event SPR_MKBRowDeleting As SPR_MKBRowChangeEventHandler
            
            Public Event SPR_MKBRowDeleted As SPR_MKBRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddSPR_MKBRow(ByVal row As SPR_MKBRow)
                ' The row should come from NewSPR_MKBRow on this table. Adding it raises the
                ' Changing and Changed events.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddSPR_MKBRow(ByVal NPP As Double, ByVal KOD_MKB As String, ByVal NAME As String, ByVal KOD_NOZOLOG As String, ByVal KOD_XML_MOSKVA As Integer, ByVal COMPLEXMKB As String) As SPR_MKBRow
                Dim rowSPR_MKBRow As SPR_MKBRow = CType(Me.NewRow,SPR_MKBRow)
                Dim columnValuesArray() As Object = New Object() {NPP, KOD_MKB, NAME, KOD_NOZOLOG, KOD_XML_MOSKVA, COMPLEXMKB}
                rowSPR_MKBRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowSPR_MKBRow)
                Return rowSPR_MKBRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As SPR_MKBDataTable = CType(MyBase.Clone,SPR_MKBDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New SPR_MKBDataTable
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                Me.columnNPP = MyBase.Columns("NPP")
                Me.columnKOD_MKB = MyBase.Columns("KOD_MKB")
                Me.columnNAME = MyBase.Columns("NAME")
                Me.columnKOD_NOZOLOG = MyBase.Columns("KOD_NOZOLOG")
                Me.columnKOD_XML_MOSKVA = MyBase.Columns("KOD_XML_MOSKVA")
                Me.columnCOMPLEXMKB = MyBase.Columns("COMPLEXMKB")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnNPP = New DataColumn("NPP", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNPP)
                Me.columnKOD_MKB = New DataColumn("KOD_MKB", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOD_MKB)
                Me.columnNAME = New DataColumn("NAME", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAME)
                Me.columnKOD_NOZOLOG = New DataColumn("KOD_NOZOLOG", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOD_NOZOLOG)
                Me.columnKOD_XML_MOSKVA = New DataColumn("KOD_XML_MOSKVA", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKOD_XML_MOSKVA)
                Me.columnCOMPLEXMKB = New DataColumn("COMPLEXMKB", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOMPLEXMKB)
                ' String limits: KOD_MKB 7, NAME 400, KOD_NOZOLOG 1, COMPLEXMKB 409 characters.
                Me.columnKOD_MKB.MaxLength = 7
                Me.columnNAME.MaxLength = 400
                Me.columnKOD_NOZOLOG.MaxLength = 1
                ' Once a row is in the table, writing COMPLEXMKB through the row raises
                ' ReadOnlyException.
                Me.columnCOMPLEXMKB.ReadOnly = true
                Me.columnCOMPLEXMKB.MaxLength = 409
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewSPR_MKBRow() As SPR_MKBRow
                Return CType(Me.NewRow,SPR_MKBRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New SPR_MKBRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(SPR_MKBRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.SPR_MKBRowChangedEvent) Is Nothing) Then
                    RaiseEvent SPR_MKBRowChanged(Me, New SPR_MKBRowChangeEvent(CType(e.Row,SPR_MKBRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.SPR_MKBRowChangingEvent) Is Nothing) Then
                    RaiseEvent SPR_MKBRowChanging(Me, New SPR_MKBRowChangeEvent(CType(e.Row,SPR_MKBRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.SPR_MKBRowDeletedEvent) Is Nothing) Then
                    RaiseEvent SPR_MKBRowDeleted(Me, New SPR_MKBRowChangeEvent(CType(e.Row,SPR_MKBRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.SPR_MKBRowDeletingEvent) Is Nothing) Then
                    RaiseEvent SPR_MKBRowDeleting(Me, New SPR_MKBRowChangeEvent(CType(e.Row,SPR_MKBRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveSPR_MKBRow(ByVal row As SPR_MKBRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                Dim ds As MKB_VIANOZOLOG1 = New MKB_VIANOZOLOG1
                xs.Add(ds.GetSchemaSerializable)
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SPR_MKBDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Return type
            End Function
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class SPR_MKBRow
            Inherits DataRow
            
            ''' <summary>
            ''' Set once at construction from the row's Table. All property accessors go through it
            ''' to find the column objects.
            ''' </summary>
            Private tableSPR_MKB As SPR_MKBDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableSPR_MKB = CType(Me.Table,SPR_MKBDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property NPP() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableSPR_MKB.NPPColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NPP' in table 'SPR_MKB' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes go through the DataRow indexer, so column checks and row-change
                    ' events apply.
                    Me(Me.tableSPR_MKB.NPPColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property KOD_MKB() As String
                Get
                    Try 
                        ' Converting DBNull to String also throws, so a null KOD_MKB surfaces as
                        ' StrongTypingException, not Nothing.
                        Return CType(Me(Me.tableSPR_MKB.KOD_MKBColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KOD_MKB' in table 'SPR_MKB' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSPR_MKB.KOD_MKBColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property NAME() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSPR_MKB.NAMEColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NAME' in table 'SPR_MKB' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSPR_MKB.NAMEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property KOD_NOZOLOG() As String
                Get
                    Try 
                        Return CType(Me(Me.tableSPR_MKB.KOD_NOZOLOGColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KOD_NOZOLOG' in table 'SPR_MKB' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSPR_MKB.KOD_NOZOLOGColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property KOD_XML_MOSKVA() As Integer
                Get
                    Try 
                        ' Integer column; a null value throws StrongTypingException, as NPP does.
                        Return CType(Me(Me.tableSPR_MKB.KOD_XML_MOSKVAColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KOD_XML_MOSKVA' in table 'SPR_MKB' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSPR_MKB.KOD_XML_MOSKVAColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property COMPLEXMKB() As String
                Get
                    Try 
                        ' COMPLEXMKB can be set on a detached row, but once the row is in the
                        ' table the column's ReadOnly flag rejects writes here.
                        Return CType(Me(Me.tableSPR_MKB.COMPLEXMKBColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'COMPLEXMKB' in table 'SPR_MKB' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableSPR_MKB.COMPLEXMKBColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsNPPNull() As Boolean
                Return Me.IsNull(Me.tableSPR_MKB.NPPColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetNPPNull()
                Me(Me.tableSPR_MKB.NPPColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsKOD_MKBNull() As Boolean
                Return Me.IsNull(Me.tableSPR_MKB.KOD_MKBColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKOD_MKBNull()
                Me(Me.tableSPR_MKB.KOD_MKBColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsNAMENull() As Boolean
                Return Me.IsNull(Me.tableSPR_MKB.NAMEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetNAMENull()
                Me(Me.tableSPR_MKB.NAMEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsKOD_NOZOLOGNull() As Boolean
                Return Me.IsNull(Me.tableSPR_MKB.KOD_NOZOLOGColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKOD_NOZOLOGNull()
                Me(Me.tableSPR_MKB.KOD_NOZOLOGColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsKOD_XML_MOSKVANull() As Boolean
                Return Me.IsNull(Me.tableSPR_MKB.KOD_XML_MOSKVAColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetKOD_XML_MOSKVANull()
                Me(Me.tableSPR_MKB.KOD_XML_MOSKVAColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsCOMPLEXMKBNull() As Boolean
                Return Me.IsNull(Me.tableSPR_MKB.COMPLEXMKBColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub SetCOMPLEXMKBNull()
                Me(Me.tableSPR_MKB.COMPLEXMKBColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class SPR_MKBRowChangeEvent
            Inherits EventArgs
            
            Private eventRow As SPR_MKBRow
            
            Private eventAction As DataRowAction
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New(ByVal row As SPR_MKBRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Row() As SPR_MKBRow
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
