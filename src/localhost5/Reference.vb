Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace localhost5
    
    ''' <summary>
    ''' Typed DataSet holding one table, MO, whose rows are MORow objects with an Integer MO column
    ''' and a String NAIM column. The tableMO field and the column fields inside MODataTable are
    ''' cached references. They must be refreshed through InitVars whenever the underlying tables
    ''' are replaced, as after Clone or after reading a reply that carries its own schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Xml.Serialization.XmlRootAttribute("MO_VIAKODMO1"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MO_VIAKODMO1
        Inherits System.Data.DataSet
        
        ''' <summary>
        ''' Cached reference to the MO table behind the MO property. It is Nothing when the table is
        ''' absent, for example when a reply's schema has no MO table.
        ''' </summary>
        Private tableMO As MODataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' InitClass runs between BeginInit and EndInit, so the table and columns it adds are
            ' set up as a single initialisation of the DataSet.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MO() As MODataTable
            Get
                Return Me.tableMO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataSet
            ' The base Clone copies the schema into a new instance of this type, but that
            ' instance's tableMO must still be pointed at its own MO table. InitVars does this by
            ' looking the table up by name.
            Dim cln As MO_VIAKODMO1 = CType(MyBase.Clone,MO_VIAKODMO1)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' DetermineSchemaSerializationMode inspects the incoming XML. IncludeSchema means the
            ' reply brings its own schema, which then replaces the one built by InitClass.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' The server's schema replaces the built-in one; its MO table is rewrapped as
                ' MODataTable so the rows come back as MORow.
                Me.Reset
                ' The reply is first read into an untyped DataSet so its schema and rows are
                ' available before this instance takes them over.
                Dim ds As System.Data.DataSet = New System.Data.DataSet()
                ds.ReadXml(reader)
                If (Not (ds.Tables("MO")) Is Nothing) Then
                    ' The MODataTable(table) constructor copies only table-level settings such as
                    ' the name and prefix, not columns or rows. The Merge below fills in both.
                    MyBase.Tables.Add(New MODataTable(ds.Tables("MO")))
                End If
                ' The DataSet-level settings are copied before Merge, so the merged tables see the
                ' same name, namespace, locale, case rule and constraint setting as the reply.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' preserveChanges False lets incoming values overwrite existing ones.
                ' MissingSchemaAction.Add creates the columns and tables this instance lacks,
                ' which includes every column of MO, since the table added above starts empty.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' Must run after Merge, because only then do the columns exist for
                ' MODataTable.InitVars to find. A reply without MO or NAIM columns leaves those
                ' column fields Nothing, and the matching MORow properties then fail.
                Me.InitVars
            Else
                ' Without an included schema, the XML is read against the schema InitClass already
                ' built. InitVars then brings the cached fields back in step with the tables.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Looks the table up by name and casts it. When no table named MO exists, the result
            ' is Nothing and the column fields are left as they were.
            Me.tableMO = CType(MyBase.Tables("MO"),MODataTable)
            If (Not (Me.tableMO) Is Nothing) Then
                Me.tableMO.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.DataSetName = "MO_VIAKODMO1"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/MO_VIAKODMO1.xsd"
            ' InitClass defines no keys or unique constraints, so this setting checks nothing
            ' unless a reply's schema adds some.
            Me.EnforceConstraints = true
            Me.tableMO = New MODataTable()
            MyBase.Tables.Add(Me.tableMO)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Same schema provider pattern as the other typed DataSets: the full schema is added
            ' to the set and an xs:any wildcard in this namespace is returned.
            Dim ds As MO_VIAKODMO1 = New MO_VIAKODMO1()
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ds.Namespace
            sequence.Items.Add(any1)
            type.Particle = sequence
            Return type
        End Function
        
        ''' <summary>
        ''' Typed table whose rows are created as MORow through NewRowFromBuilder and exposed by
        ''' index and by enumeration.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class MODataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            Private columnMO As System.Data.DataColumn
            
            Private columnNAIM As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "MO"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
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
            Public ReadOnly Property MOColumn() As System.Data.DataColumn
                Get
                    Return Me.columnMO
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property NAIMColumn() As System.Data.DataColumn
                Get
                    Return Me.columnNAIM
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted, because DataRowCollection keeps
                    ' them until AcceptChanges.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As MORow
                Get
                    ' An index outside 0 to Count-1 throws from Rows. The cast holds because
                    ' NewRowFromBuilder creates every row of this table as an MORow.
                    Return CType(Me.Rows(index),MORow)
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' As with the DataSet, the clone's column fields must be re-read from its own
                ' Columns.
                Dim cln As MODataTable = CType(MyBase.Clone,MODataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' DataTable calls this when it needs a new table of the same kind, as in Clone, so
                ' copies stay MODataTable and keep typed rows.
                Return New MODataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                ' Columns are found by name. A missing column leaves its field Nothing.
                Me.columnMO = MyBase.Columns("MO")
                Me.columnNAIM = MyBase.Columns("NAIM")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                ' MappingType.Element writes each column as a child element of the row in XML,
                ' under the names MO and NAIM.
                Me.columnMO = New System.Data.DataColumn("MO", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMO)
                Me.columnNAIM = New System.Data.DataColumn("NAIM", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnNAIM)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewMORow() As MORow
                ' NewRow goes through NewRowFromBuilder below, so this cast succeeds. The row
                ' stays detached until it is added to Rows.
                Return CType(Me.NewRow,MORow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New MORow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells DataTable which row class its typed row arrays use.
                Return GetType(MORow)
            End Function
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Class MORow
            Inherits System.Data.DataRow
            
            Private tableMO As MODataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Cached at construction; the row's Table does not change after that.
                Me.tableMO = CType(Me.Table,MODataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property MO() As Integer
                Get
                    Try 
                        ' A DBNull value cannot be cast to Integer. The resulting
                        ' InvalidCastException is turned into a StrongTypingException that names
                        ' the column, so call IsMONull first when the column may be empty.
                        Return CType(Me(Me.tableMO.MOColumn),Integer)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MO' in table 'MO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableMO.MOColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property NAIM() As String
                Get
                    Try 
                        ' Same DBNull rule as MO: check IsNAIMNull before calling this getter when
                        ' NAIM may be missing.
                        Return CType(Me(Me.tableMO.NAIMColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'NAIM' in table 'MO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableMO.NAIMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsMONull() As Boolean
                Return Me.IsNull(Me.tableMO.MOColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function IsNAIMNull() As Boolean
                Return Me.IsNull(Me.tableMO.NAIMColumn)
            End Function
        End Class
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CallMOCompletedEventHandler(ByVal sender As Object, ByVal e As CallMOCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CallMOCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As MO1
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns index 0 of the call's results cast to MO1, after the same error and
                ' cancellation check as the other completed-event arguments.
                Return CType(Me.results(0),MO1)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub MO_VIAKODMOCompletedEventHandler(ByVal sender As Object, ByVal e As MO_VIAKODMOCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MO_VIAKODMOCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As MO_VIAKODMO1
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),MO_VIAKODMO1)
            End Get
        End Property
    End Class
    
End Namespace
