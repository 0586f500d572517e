Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ExportTorbeDex"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ExportTorbeDex
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed reference to the table named INTRARI in the base Tables collection. InitClass
    ''' sets it when it creates the table, and each InitVars overload re-reads it by name. So after
    ''' deserialization, a merge or a Remove, it points at whatever the collection holds under that
    ''' name, and it is Nothing when no table of that name exists.
    ''' </summary>
    Private tableINTRARI As INTRARIDataTable
    
    ''' <summary>
    ''' Same caching rule as tableINTRARI, here for the table named CONSUMURI. It is refreshed in
    ''' the same InitVars pass as the other two table fields, never on its own.
    ''' </summary>
    Private tableCONSUMURI As CONSUMURIDataTable
    
    ''' <summary>
    ''' Same caching rule for the table named SAFT. The SAFT property returns this field directly,
    ''' so a stale value here would hand callers a table that is no longer in Tables.
    ''' </summary>
    Private tableSAFT As SAFTDataTable
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. It starts as IncludeSchema and
    ''' InitClass sets the same value again through the property. Clone copies it by hand because it
    ''' is a private field of this class that the base DataSet never sees.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty data set holding its three typed tables. BeginInit and EndInit bracket
    ''' InitClass so the tables are added as one initialization batch. The collection-change
    ''' handlers are attached only after InitClass has added the tables, so the setup itself never
    ''' goes through SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate serves both collections. SchemaChanged acts only on removals, so removing
        ' either a table or a relation makes all three table fields be re-read.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Restores an instance from a SerializationInfo. The base constructor gets False for its
    ''' schema-construction flag, which leaves the schema work to this body. The body then takes one
    ''' of two paths. In the binary path the base has already restored the tables and only the
    ''' cached fields need binding. In the XML path the schema arrives as text under the key
    ''' XmlSchema and the rows are read afterwards.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary payload. InitVars(False) binds only the three table fields and skips each table's
        ' own InitVars, because a typed table restored this way runs InitVars in its own
        ' serialization constructor, as SAFTDataTable's does. The handlers are attached and the
        ' method returns early, so none of the XML schema work below runs.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' Me.Tables is the shadowing property, which returns MyBase.Tables, so this attaches
            ' to the same collection object as the other constructors do.
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema is carried as XML text. GetValue with the String type retrieves it, and a
        ' payload without an XmlSchema entry makes GetValue throw SerializationException before
        ' any table is built.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema text is first parsed into a scratch untyped DataSet, so
        ' that each known table name can be re-created as its typed class. With any other mode the
        ' schema text is read directly onto this instance instead.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' The scratch DataSet exists only to hold the parsed schema while names, settings and
            ' table structure are copied out of it. It is not stored anywhere after this
            ' constructor ends.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A typed table is added only when the parsed schema has a table of that name. The
            ' copy constructor takes over name, prefix, capacity and any overridden case, locale
            ' or namespace setting, but no columns yet. For example, a schema holding only SAFT
            ' leaves INTRARI and CONSUMURI out, so their fields become Nothing in InitVars.
            If (Not (ds.Tables("INTRARI")) Is Nothing) Then
                MyBase.Tables.Add(New INTRARIDataTable(ds.Tables("INTRARI")))
            End If
            If (Not (ds.Tables("CONSUMURI")) Is Nothing) Then
                MyBase.Tables.Add(New CONSUMURIDataTable(ds.Tables("CONSUMURI")))
            End If
            If (Not (ds.Tables("SAFT")) Is Nothing) Then
                MyBase.Tables.Add(New SAFTDataTable(ds.Tables("SAFT")))
            End If
            ' The data-set-level settings are copied before the merge. That way Merge works
            ' against an instance that already has the source's name, prefix, namespace, locale,
            ' case rule and constraint setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add copies the columns and
            ' constraints of the scratch tables into the typed tables that were just added empty.
            ' It also adds any table from the schema whose name is none of the three.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Only at this point do the typed tables hold their columns. InitVars, which passes
            ' True, therefore binds both the table fields and every column field; calling it
            ' before the merge would leave the column fields at Nothing.
            Me.InitVars
        Else
            ' Excluded-schema path: the schema text is applied to this instance in place. Nothing
            ' is re-created as a typed table here, and no InitVars call follows in this branch.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' The row data is read only after the schema, so every stored value has a column to land
        ' in. GetSerializationData reads the data part of the same SerializationInfo.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, after the schema and rows are in place, so the
        ' rebuilding above never ran SchemaChanged. From here on, removing a table or relation
        ' refreshes the cached fields.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than looking the table up by name, so it reflects the last
    ''' InitClass or InitVars, and it is Nothing when the loaded schema had no INTRARI table.
    ''' Browsable False hides it in property grids. Content visibility tells a designer to serialize
    ''' the table's contents rather than the reference.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property INTRARI() As INTRARIDataTable
        Get
            Return Me.tableINTRARI
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached CONSUMURI field under the same rules as the INTRARI property: it can be
    ''' Nothing after loading a schema that lacks this table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONSUMURI() As CONSUMURIDataTable
        Get
            Return Me.tableCONSUMURI
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached SAFT field, which can be Nothing after loading a schema that lacks SAFT.
    ''' Callers that build rows through AddSAFTRow should check it first.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SAFT() As SAFTDataTable
        Get
            Return Me.tableSAFT
        End Get
    End Property
    
    ''' <summary>
    ''' Overrides the DataSet property with a local field. With IncludeSchema the schema travels
    ''' with serialized data and the constructor and ReadXmlSerializable rebuild typed tables from
    ''' it. Otherwise the schema text is applied in place or, for XML reads, only data is loaded.
    ''' The setter accepts any value without checks.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
    
    ''' <summary>
    ''' Shadows the base property only to hide it from designer serialization. The returned object
    ''' is the base collection itself, so removals made through it reach SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Like Tables, this returns the base relation collection unchanged and only changes how
    ''' designers treat it. A Remove made through it also triggers SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' DataSet hook override. Here it runs the same BeginInit, InitClass, EndInit sequence as the
    ''' public constructor, creating the three typed tables and the data set defaults. Unlike the
    ''' public constructor, it attaches no collection-change handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' MyBase.Clone copies structure without rows, and the cast relies on the copy being created as
    ''' this same type. InitVars then binds the clone's table and column fields to the tables the
    ''' clone itself holds. The serialization mode is copied explicitly because the base knows
    ''' nothing of the private field behind it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ExportTorbeDex = CType(MyBase.Clone,ExportTorbeDex)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False tells designer serialization to skip the Tables collection. The typed table
    ''' properties, marked for content serialization, carry that role instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False keeps designers from serializing the relation collection as well.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this data set back from XML through the IXmlSerializable path.
    ''' DetermineSchemaSerializationMode inspects the reader to learn whether the payload carries an
    ''' inline schema. If it does, the instance is cleared and rebuilt from a scratch DataSet just
    ''' like the constructor's XML branch. If not, the XML is read onto the tables already present.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops all existing tables, relations and rows. The typed tables made by the
            ' constructor are therefore discarded and replaced below by ones built from the
            ' incoming schema.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml fills the scratch set with both the inline schema and the data from the
            ' reader. So unlike in the serialization constructor, the scratch tables here already
            ' contain rows.
            ds.ReadXml(reader)
            If (Not (ds.Tables("INTRARI")) Is Nothing) Then
                MyBase.Tables.Add(New INTRARIDataTable(ds.Tables("INTRARI")))
            End If
            If (Not (ds.Tables("CONSUMURI")) Is Nothing) Then
                MyBase.Tables.Add(New CONSUMURIDataTable(ds.Tables("CONSUMURI")))
            End If
            If (Not (ds.Tables("SAFT")) Is Nothing) Then
                MyBase.Tables.Add(New SAFTDataTable(ds.Tables("SAFT")))
            End If
            ' As in the serialization constructor, the data set settings are copied before Merge
            ' so the merge target already matches the source's name, namespace, locale, case rule
            ' and constraint setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Here Merge moves rows as well as structure, because ReadXml filled the scratch set.
            ' preserveChanges False lets incoming values win, which matters only when a target row
            ' already exists, and after Reset none do.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, ReadXml maps the elements onto the tables and columns this
            ' instance already has. InitVars follows so the cached fields match whatever the read
            ' left in place.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the schema as an XmlSchema object by round-tripping it through text. WriteXmlSchema
    ''' writes into a memory stream, the stream is rewound, and XmlSchema.Read parses it back.
    ''' GetTypedDataSetSchema and GetTypedTableSchema both use the result to register the schema
    ''' with a schema set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8, its default.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Writing left the stream position at the end. Without this rewind the reader would start
        ' past the last byte and find no document to parse.
        stream.Position = 0
        ' Nothing as the validation handler means schema errors are thrown as exceptions instead
        ' of being reported to a callback.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' The parameterless form used everywhere except the binary branch of the serialization
    ''' constructor. It always asks the present tables to rebind their column fields too.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-reads each table field from the base Tables collection by name. When initTable is True it
    ''' also asks each present table to rebind its column fields. A missing name gives Nothing and
    ''' that table's InitVars is skipped. A non-typed table stored under one of the three names
    ''' makes CType throw InvalidCastException, so those names must stay with the typed classes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableINTRARI = CType(MyBase.Tables("INTRARI"),INTRARIDataTable)
        ' The Nothing check matters: a schema without INTRARI leaves the field Nothing, and
        ' calling InitVars on it would throw NullReferenceException.
        If (initTable = true) Then
            If (Not (Me.tableINTRARI) Is Nothing) Then
                Me.tableINTRARI.InitVars
            End If
        End If
        Me.tableCONSUMURI = CType(MyBase.Tables("CONSUMURI"),CONSUMURIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONSUMURI) Is Nothing) Then
                Me.tableCONSUMURI.InitVars
            End If
        End If
        Me.tableSAFT = CType(MyBase.Tables("SAFT"),SAFTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSAFT) Is Nothing) Then
                Me.tableSAFT.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the data set's fixed name, prefix, namespace and defaults, then creates and adds the
    ''' three typed tables in the order INTRARI, CONSUMURI, SAFT. That order fixes their indexes as
    ''' 0, 1 and 2 in Tables. It runs only between BeginInit and EndInit, from the public
    ''' constructor and from InitializeDerivedDataSet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ExportTorbeDex"
        Me.Prefix = ""
        ' GetTypedDataSetSchema puts this namespace on its wildcard, and GetTypedTableSchema puts
        ' it on the fixed namespace attribute. Changing it therefore changes what both schema
        ' providers report, as well as the target namespace of the written schema.
        Me.Namespace = "http://tempuri.org/ExportTorbeDex.xsd"
        ' With EnforceConstraints True, a constraint violation throws as soon as a row is added or
        ' changed, rather than being deferred.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each field is assigned before its table is added, so from the start the field and the
        ' collection entry are the same object and no InitVars pass is needed here.
        Me.tableINTRARI = New INTRARIDataTable()
        MyBase.Tables.Add(Me.tableINTRARI)
        Me.tableCONSUMURI = New CONSUMURIDataTable()
        MyBase.Tables.Add(Me.tableCONSUMURI)
        Me.tableSAFT = New SAFTDataTable()
        MyBase.Tables.Add(Me.tableSAFT)
    End Sub
    
    ''' <summary>
    ''' Handles changes to both the Tables and Relations collections. Only a Remove triggers a
    ''' refresh, which re-reads all three table fields and each present table's columns. Additions
    ''' are ignored, so a typed table that other code adds later stays invisible to the properties
    ''' until some InitVars call runs. For example, Tables.Remove("SAFT") raises Remove, InitVars
    ''' runs, and the SAFT property then returns Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named by the class attribute, used by XML serialization to describe this
    ''' type. It returns a complex type whose only content is a wildcard in the data set's
    ''' namespace. It also registers the full data set schema in xs, unless a schema already
    ''' registered under the same target namespace passes the byte comparison below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is built only to read its namespace and its schema; its tables stay
        ' empty and it is discarded after the method returns.
        Dim ds As ExportTorbeDex = New ExportTorbeDex()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The target namespace of dsSchema comes from the namespace InitClass gave the data set,
        ' so it matches the wildcard's namespace above.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A duplicate check is needed only when xs already holds schemas for that namespace.
        ' Otherwise control falls straight through to xs.Add.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The data set's schema is serialized once into s1, and each registered candidate
                ' is serialized into s2. This lets the two be compared as bytes rather than as
                ' object graphs.
                dsSchema.Write(s1)
                ' xs.Schemas with a namespace argument yields the schemas registered for that
                ' namespace. They are tested in turn, and the first match ends the method.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncating s2 before each candidate keeps bytes left from an earlier, longer
                    ' candidate from trailing the new one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' A candidate of a different length is ruled out without reading a single
                    ' byte.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams in step and stops either at the end of s1 or at the
                        ' first read where the two bytes differ. For example, two 10-byte streams
                        ' that differ at index 3 stop with s1.Position at 4. Since 4 is not 10,
                        ' that candidate is not a match.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match. The schema is then treated as
                        ' already registered, and type is returned without adding a second copy to
                        ' xs.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both memory streams on every exit, including the early
                ' Return from inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs had no schema for the namespace or no candidate matched. The schema is
        ' added so the wildcard in the returned type can be resolved against it.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature for the four typed INTRARI row events. The argument carries the row
    ''' already typed as INTRARIRow together with the DataRowAction that occurred.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub INTRARIRowChangeEventHandler(ByVal sender As Object, ByVal e As INTRARIRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for the CONSUMURI row events. CONSUMURIDataTable's OnRow overrides are
    ''' what raise events of this type.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CONSUMURIRowChangeEventHandler(ByVal sender As Object, ByVal e As CONSUMURIRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for the SAFT row events. Handlers receive the row typed as SAFTRow, so no
    ''' cast is needed on their side.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SAFTRowChangeEventHandler(ByVal sender As Object, ByVal e As SAFTRowChangeEvent)
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class INTRARIDataTable
        Inherits Global.System.Data.TypedTableBase(Of INTRARIRow)
        
        ''' <summary>
        ''' Creates an empty INTRARI table. The name is set before InitClass runs, so the table
        ''' already carries the name that the data set's InitVars looks it up by.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "INTRARI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds an empty typed shell from an untyped table. The data set uses it when a schema
        ''' read into a scratch DataSet is turned into typed tables. It copies table-level settings
        ''' only, not columns or rows; those arrive through the later Merge. The source must belong
        ''' to a DataSet, since three of the checks read table.DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrides its own data set's value. A value that was merely inherited is left to be
            ' inherited again from this table's future data set.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, that is by culture name. So two CultureInfo
            ' objects for the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, even when they equal the
            ' defaults.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Restores the table through the base serialization constructor, then calls InitVars so
        ''' cached state is bound to the restored columns before anyone reads them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns a cached DataColumn instead of looking it up by name on each call. The other
        ''' column properties of this table follow the same rule, so each is only as current as the
        ''' last InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LUNAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLUNA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NR_FACTURAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNR_FACTURA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATA_FACTURAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATA_FACTURA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POZITIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOZITIE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SUMA_FACTURAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMA_FACTURA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONT_SUMAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONT_SUMA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BAZA_FACTURAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBAZA_FACTURA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONT_BAZAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONT_BAZA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TVA_FACTURAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTVA_FACTURA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONT_TVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONT_TVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FURNIZORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFURNIZOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZILE_SCADENTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZILE_SCADENTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROCENT_TVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROCENT_TVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIP_JURNALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIP_JURNAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TAXARE_INVERSAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAXARE_INVERSA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EXPLICATIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXPLICATII
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GRUPA_NOTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRUPA_NOTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NR_NIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNR_NIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATA_NIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATA_NIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SUMA_NIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMA_NIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BAZA_NIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBAZA_NIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TVA_NIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTVA_NIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CNP_AVANSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNP_AVANS
            End Get
        End Property
        
        ''' <summary>
        ''' Number of entries in Rows. This includes rows marked Deleted, because the row collection
        ''' keeps them until AcceptChanges. For example, 5 rows followed by one Delete call still
        ''' give a Count of 5 until changes are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer, so table(i) returns row i already cast to INTRARIRow. i must lie
        ''' between 0 and Count minus 1; otherwise the row collection throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As INTRARIRow
            Get
                Return CType(Me.Rows(index),INTRARIRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of RowChanging, RowChanged, RowDeleting and RowDeleted. They are
        ''' declared with the INTRARI handler delegate so subscribers receive INTRARIRowChangeEvent
        ''' arguments.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event INTRARIRowChanging As INTRARIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event INTRARIRowChanged As INTRARIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event INTRARIRowDeleting As INTRARIRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event INTRARIRowDeleted As INTRARIRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row to this table. Rows.Add rejects a row that already belongs to a table or
        ''' was created by another table. With constraints enforced, a duplicate key or a null in a
        ''' column that forbids nulls throws here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddINTRARIRow(ByVal row As INTRARIRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
    Partial Public Class CONSUMURIDataTable
        Inherits Global.System.Data.TypedTableBase(Of CONSUMURIRow)
        
        ''' <summary>
        ''' Runs the base handling first, so the untyped RowChanged event fires before the typed
        ''' one. It then raises CONSUMURIRowChanged with the row cast to CONSUMURIRow.
        ''' CONSUMURIRowChangedEvent is the hidden delegate field Visual Basic creates for the
        ''' event, and testing it for Nothing avoids building an argument object when nobody
        ''' listens.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CONSUMURIRowChangedEvent) Is Nothing) Then
                RaiseEvent CONSUMURIRowChanged(Me, New CONSUMURIRowChangeEvent(CType(e.Row,CONSUMURIRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same order and guard as OnRowChanged, for the notification raised before a change is
        ''' applied. Typed handlers therefore run after untyped RowChanging handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CONSUMURIRowChangingEvent) Is Nothing) Then
                RaiseEvent CONSUMURIRowChanging(Me, New CONSUMURIRowChangeEvent(CType(e.Row,CONSUMURIRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for deletions. By the time this runs the row is already deleted, so reading
        ''' its values through the typed properties throws. Handlers that need the values should use
        ''' CONSUMURIRowDeleting instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CONSUMURIRowDeletedEvent) Is Nothing) Then
                RaiseEvent CONSUMURIRowDeleted(Me, New CONSUMURIRowChangeEvent(CType(e.Row,CONSUMURIRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row is still readable, before the deletion takes effect; the base
        ''' handler again runs first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CONSUMURIRowDeletingEvent) Is Nothing) Then
                RaiseEvent CONSUMURIRowDeleting(Me, New CONSUMURIRowChangeEvent(CType(e.Row,CONSUMURIRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Schema provider for the CONSUMURI table type. It returns a complex type made of two lax
        ''' wildcards, one in the XML Schema namespace and one in the diffgram namespace, plus two
        ''' fixed attributes naming the data set namespace and the table type. It registers the data
        ''' set schema in xs by the same byte comparison as GetTypedDataSetGenerator's counterpart,
        ''' GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ExportTorbeDex = New ExportTorbeDex()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded number of occurrences, and MinOccurs 0 lets
            ' this part be absent. Lax processing validates an element only where a declaration
            ' for it is known.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram part required, unlike the optional first wildcard.
            ' MaxOccurs is left at its default here.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed values let a schema consumer tell which data set namespace and which typed
            ' table class the content belongs to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CONSUMURIDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' From here on the logic matches GetTypedDataSetSchema: the schema is added to xs
            ' unless a schema registered under the same target namespace passes the byte-by-byte
            ' comparison.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SAFTDataTable
        Inherits Global.System.Data.TypedTableBase(Of SAFTRow)
        
        ''' <summary>
        ''' Cached DataColumn references, one per SAFT column, 32 in all. SAFTDataTable.InitVars
        ''' assigns each by name from Columns, and a field stays Nothing until InitVars runs or
        ''' whenever the table has no column of that name.
        ''' </summary>
        Private columnAN As Global.System.Data.DataColumn
        
        Private columnLUNA As Global.System.Data.DataColumn
        
        Private columnNR_FACTURA As Global.System.Data.DataColumn
        
        Private columnDATA_FACTURA As Global.System.Data.DataColumn
        
        Private columnPOZITIE As Global.System.Data.DataColumn
        
        Private columnSUMA_FACTURA As Global.System.Data.DataColumn
        
        Private columnCONT_SUMA As Global.System.Data.DataColumn
        
        Private columnBAZA_FACTURA As Global.System.Data.DataColumn
        
        Private columnCONT_BAZA As Global.System.Data.DataColumn
        
        Private columnTVA_FACTURA As Global.System.Data.DataColumn
        
        Private columnCONT_TVA As Global.System.Data.DataColumn
        
        Private columnFURNIZOR As Global.System.Data.DataColumn
        
        Private columnZILE_SCADENTE As Global.System.Data.DataColumn
        
        Private columnPROCENT_TVA As Global.System.Data.DataColumn
        
        Private columnTIP_JURNAL As Global.System.Data.DataColumn
        
        Private columnTAXARE_INVERSA As Global.System.Data.DataColumn
        
        Private columnEXPLICATII As Global.System.Data.DataColumn
        
        Private columnGRUPA_NOTA As Global.System.Data.DataColumn
        
        Private columnNR_NIR As Global.System.Data.DataColumn
        
        Private columnDATA_NIR As Global.System.Data.DataColumn
        
        Private columnSUMA_NIR As Global.System.Data.DataColumn
        
        Private columnBAZA_NIR As Global.System.Data.DataColumn
        
        Private columnTVA_NIR As Global.System.Data.DataColumn
        
        Private columnCNP_AVANS As Global.System.Data.DataColumn
        
        Private columnMONEDA As Global.System.Data.DataColumn
        
        Private columnCURS As Global.System.Data.DataColumn
        
        Private columnPRET_UNITAR As Global.System.Data.DataColumn
        
        Private columnCANTITATE As Global.System.Data.DataColumn
        
        Private columnDENUMIRE_ARTICOL As Global.System.Data.DataColumn
        
        Private columnUM As Global.System.Data.DataColumn
        
        Private columnCOD_NC8 As Global.System.Data.DataColumn
        
        Private columnTAX_CODE As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty SAFT table. The name is set before InitClass, between BeginInit and
        ''' EndInit, so the data set's InitVars can find the table under SAFT.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SAFT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Same copying rules as INTRARIDataTable's copy constructor: table-level settings only, no
        ''' columns or rows, and the source table must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        ''' <summary>
        ''' The base restores columns and rows, then InitVars fills all 32 column fields by name.
        ''' The data set's binary path relies on this when it calls InitVars(False).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' SAFTRow's properties index values through the fields these properties return. So if
        ''' InitVars found no AN column, this returns Nothing and every AN read or write on a row
        ''' fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LUNAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLUNA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NR_FACTURAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNR_FACTURA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATA_FACTURAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATA_FACTURA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POZITIEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOZITIE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SUMA_FACTURAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMA_FACTURA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONT_SUMAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONT_SUMA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BAZA_FACTURAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBAZA_FACTURA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONT_BAZAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONT_BAZA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TVA_FACTURAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTVA_FACTURA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONT_TVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONT_TVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FURNIZORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFURNIZOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZILE_SCADENTEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZILE_SCADENTE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROCENT_TVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROCENT_TVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIP_JURNALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIP_JURNAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TAXARE_INVERSAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAXARE_INVERSA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EXPLICATIIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXPLICATII
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GRUPA_NOTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRUPA_NOTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NR_NIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNR_NIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATA_NIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATA_NIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SUMA_NIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUMA_NIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BAZA_NIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBAZA_NIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TVA_NIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTVA_NIR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CNP_AVANSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCNP_AVANS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MONEDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMONEDA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CURSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCURS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRET_UNITARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRET_UNITAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CANTITATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCANTITATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DENUMIRE_ARTICOLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDENUMIRE_ARTICOL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COD_NC8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOD_NC8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TAX_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAX_CODE
            End Get
        End Property
        
        ''' <summary>
        ''' Number of entries in Rows, including rows marked Deleted until AcceptChanges runs;
        ''' Browsable False keeps it out of property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer returning row index cast to SAFTRow. Valid indexes run from 0 to Count
        ''' minus 1, and anything else throws from the row collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SAFTRow
            Get
                Return CType(Me.Rows(index),SAFTRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events for SAFT row changes and deletions, declared with SAFTRowChangeEventHandler
        ''' so subscribers receive the typed argument class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SAFTRowChanging As SAFTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SAFTRowChanged As SAFTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SAFTRowDeleting As SAFTRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SAFTRowDeleted As SAFTRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row made with this table's NewRow. A row already in a table is rejected, and
        ''' constraint violations throw here because the data set enforces constraints.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSAFTRow(ByVal row As SAFTRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and appends a row from 32 values in a single call. NewRow gives a
        ''' detached row with this table's columns, ItemArray assigns the array by position, and
        ''' Rows.Add attaches the row. A type or constraint failure throws before or during Add, and
        ''' in that case the row is not in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSAFTRow(ByVal AN As Integer, ByVal LUNA As Integer, ByVal NR_FACTURA As String, ByVal DATA_FACTURA As Date, ByVal POZITIE As Integer, ByVal SUMA_FACTURA As Decimal, ByVal CONT_SUMA As String, ByVal BAZA_FACTURA As Decimal, ByVal CONT_BAZA As String, ByVal TVA_FACTURA As Decimal, ByVal CONT_TVA As String, ByVal FURNIZOR As String, ByVal ZILE_SCADENTE As Integer, ByVal PROCENT_TVA As Decimal, ByVal TIP_JURNAL As Integer, ByVal TAXARE_INVERSA As Boolean, ByVal EXPLICATII As String, ByVal GRUPA_NOTA As String, ByVal NR_NIR As Long, ByVal DATA_NIR As Date, ByVal SUMA_NIR As Decimal, ByVal BAZA_NIR As Decimal, ByVal TVA_NIR As Decimal, ByVal CNP_AVANS As String, ByVal MONEDA As String, ByVal CURS As Decimal, ByVal PRET_UNITAR As Decimal, ByVal CANTITATE As Decimal, ByVal DENUMIRE_ARTICOL As String, ByVal UM As String, ByVal COD_NC8 As String, ByVal TAX_CODE As String) As SAFTRow
            Dim rowSAFTRow As SAFTRow = CType(Me.NewRow,SAFTRow)
            ' Position is all that matters here: element 0 goes to the first column, element 1 to
            ' the second, and so on. For example, the third argument, NR_FACTURA, is written to
            ' ordinal 2. Reordering the table's columns would therefore send values to the wrong
            ' columns or make them fail their type check.
            Dim columnValuesArray() As Object = New Object() {AN, LUNA, NR_FACTURA, DATA_FACTURA, POZITIE, SUMA_FACTURA, CONT_SUMA, BAZA_FACTURA, CONT_BAZA, TVA_FACTURA, CONT_TVA, FURNIZOR, ZILE_SCADENTE, PROCENT_TVA, TIP_JURNAL, TAXARE_INVERSA, EXPLICATII, GRUPA_NOTA, NR_NIR, DATA_NIR, SUMA_NIR, BAZA_NIR, TVA_NIR, CNP_AVANS, MONEDA, CURS, PRET_UNITAR, CANTITATE, DENUMIRE_ARTICOL, UM, COD_NC8, TAX_CODE}
            ' ItemArray converts each element to its column's type. An element that cannot be
            ' converted throws ArgumentException, and the row is never added.
            rowSAFTRow.ItemArray = columnValuesArray
            ' Add is where constraint checks run. The row is returned so the caller can keep
            ' editing it or use it in further lookups.
            Me.Rows.Add(rowSAFTRow)
            Return rowSAFTRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies structure without rows and creates the new instance through
        ''' CreateInstance. InitVars then binds the clone's column fields to the clone's own
        ''' columns, so its typed properties address its own data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SAFTDataTable = CType(MyBase.Clone,SAFTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' DataTable calls this when it needs a new empty instance of the same kind, as in Clone.
        ''' The result is a SAFTDataTable rather than a plain DataTable, built through the public
        ''' constructor with the name SAFT.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SAFTDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each of the 32 columns by name in the base Columns collection and caches the
        ''' result. A name with no matching column yields Nothing rather than an error, so a missing
        ''' or renamed column fails only later, when a row property uses it. Called from the
        ''' serialization constructor, Clone and the data set's InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAN = MyBase.Columns("AN")
            Me.columnLUNA = MyBase.Columns("LUNA")
            Me.columnNR_FACTURA = MyBase.Columns("NR_FACTURA")
            Me.columnDATA_FACTURA = MyBase.Columns("DATA_FACTURA")
            Me.columnPOZITIE = MyBase.Columns("POZITIE")
            Me.columnSUMA_FACTURA = MyBase.Columns("SUMA_FACTURA")
            Me.columnCONT_SUMA = MyBase.Columns("CONT_SUMA")
            Me.columnBAZA_FACTURA = MyBase.Columns("BAZA_FACTURA")
            Me.columnCONT_BAZA = MyBase.Columns("CONT_BAZA")
            Me.columnTVA_FACTURA = MyBase.Columns("TVA_FACTURA")
            Me.columnCONT_TVA = MyBase.Columns("CONT_TVA")
            Me.columnFURNIZOR = MyBase.Columns("FURNIZOR")
            Me.columnZILE_SCADENTE = MyBase.Columns("ZILE_SCADENTE")
            Me.columnPROCENT_TVA = MyBase.Columns("PROCENT_TVA")
            Me.columnTIP_JURNAL = MyBase.Columns("TIP_JURNAL")
            Me.columnTAXARE_INVERSA = MyBase.Columns("TAXARE_INVERSA")
            Me.columnEXPLICATII = MyBase.Columns("EXPLICATII")
            Me.columnGRUPA_NOTA = MyBase.Columns("GRUPA_NOTA")
            Me.columnNR_NIR = MyBase.Columns("NR_NIR")
            Me.columnDATA_NIR = MyBase.Columns("DATA_NIR")
            Me.columnSUMA_NIR = MyBase.Columns("SUMA_NIR")
            Me.columnBAZA_NIR = MyBase.Columns("BAZA_NIR")
            Me.columnTVA_NIR = MyBase.Columns("TVA_NIR")
            Me.columnCNP_AVANS = MyBase.Columns("CNP_AVANS")
            ' The last eight lookups, MONEDA through TAX_CODE, follow the same rule. Because each
            ' is found by name, the order of these statements does not affect the result.
            Me.columnMONEDA = MyBase.Columns("MONEDA")
            Me.columnCURS = MyBase.Columns("CURS")
            Me.columnPRET_UNITAR = MyBase.Columns("PRET_UNITAR")
            Me.columnCANTITATE = MyBase.Columns("CANTITATE")
            Me.columnDENUMIRE_ARTICOL = MyBase.Columns("DENUMIRE_ARTICOL")
            Me.columnUM = MyBase.Columns("UM")
            Me.columnCOD_NC8 = MyBase.Columns("COD_NC8")
            Me.columnTAX_CODE = MyBase.Columns("TAX_CODE")
        End Sub
    End Class
    
    Partial Public Class INTRARIRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed read and write of SUMA_NIR on this row. The getter casts the stored object to
        ''' Decimal. A DBNull value fails that cast with InvalidCastException, which is rethrown as
        ''' StrongTypingException with the original as inner exception, so callers should check
        ''' IsSUMA_NIRNull first. The setter stores through the column reference, and the column's
        ''' type and constraint rules apply.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SUMA_NIR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.SUMA_NIRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUMA_NIR' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.SUMA_NIRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern for BAZA_NIR. A Decimal argument can never be null, so clearing this column
        ''' needs SetBAZA_NIRNull rather than the setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BAZA_NIR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.BAZA_NIRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BAZA_NIR' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.BAZA_NIRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern for TVA_NIR. Writing 0 stores a real zero, which is different from DBNull:
        ''' after writing 0 IsTVA_NIRNull returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TVA_NIR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.TVA_NIRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TVA_NIR' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.TVA_NIRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String-typed read of CNP_AVANS. A missing value is stored as DBNull, and the getter
        ''' throws on it instead of returning Nothing, so test IsCNP_AVANSNull to tell absent from
        ''' empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CNP_AVANS() As String
            Get
                Try 
                    Return CType(Me(Me.tableINTRARI.CNP_AVANSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CNP_AVANS' in table 'INTRARI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINTRARI.CNP_AVANSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when AN holds DBNull in the row's current values. This is the guard to call before
        ''' any typed read that would throw on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsANNull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.ANColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in AN. Afterwards IsANNull returns True and a typed read of AN throws. If
        ''' the column forbids nulls, the assignment itself throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetANNull()
            Me(Me.tableINTRARI.ANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLUNANull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.LUNAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLUNANull()
            Me(Me.tableINTRARI.LUNAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNR_FACTURANull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.NR_FACTURAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNR_FACTURANull()
            Me(Me.tableINTRARI.NR_FACTURAColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests DATA_FACTURA for DBNull. A Date property cannot represent a missing date, so this
        ''' is the only way to detect one without catching an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDATA_FACTURANull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.DATA_FACTURAColumn)
        End Function
        
        ''' <summary>
        ''' Clearing DATA_FACTURA has to go through this method. Assigning a default Date instead
        ''' would store an actual date value, and IsDATA_FACTURANull would then return False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDATA_FACTURANull()
            Me(Me.tableINTRARI.DATA_FACTURAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOZITIENull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.POZITIEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOZITIENull()
            Me(Me.tableINTRARI.POZITIEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSUMA_FACTURANull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.SUMA_FACTURAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSUMA_FACTURANull()
            Me(Me.tableINTRARI.SUMA_FACTURAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCONT_SUMANull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.CONT_SUMAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCONT_SUMANull()
            Me(Me.tableINTRARI.CONT_SUMAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBAZA_FACTURANull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.BAZA_FACTURAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBAZA_FACTURANull()
            Me(Me.tableINTRARI.BAZA_FACTURAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCONT_BAZANull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.CONT_BAZAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCONT_BAZANull()
            Me(Me.tableINTRARI.CONT_BAZAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTVA_FACTURANull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.TVA_FACTURAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTVA_FACTURANull()
            Me(Me.tableINTRARI.TVA_FACTURAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCONT_TVANull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.CONT_TVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCONT_TVANull()
            Me(Me.tableINTRARI.CONT_TVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFURNIZORNull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.FURNIZORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFURNIZORNull()
            Me(Me.tableINTRARI.FURNIZORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZILE_SCADENTENull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.ZILE_SCADENTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZILE_SCADENTENull()
            Me(Me.tableINTRARI.ZILE_SCADENTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPROCENT_TVANull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.PROCENT_TVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPROCENT_TVANull()
            Me(Me.tableINTRARI.PROCENT_TVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIP_JURNALNull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.TIP_JURNALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIP_JURNALNull()
            Me(Me.tableINTRARI.TIP_JURNALColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For this flag column, DBNull is a third state besides True and False. Checking it first
        ''' keeps a missing value from being treated as False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTAXARE_INVERSANull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.TAXARE_INVERSAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTAXARE_INVERSANull()
            Me(Me.tableINTRARI.TAXARE_INVERSAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEXPLICATIINull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.EXPLICATIIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEXPLICATIINull()
            Me(Me.tableINTRARI.EXPLICATIIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGRUPA_NOTANull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.GRUPA_NOTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGRUPA_NOTANull()
            Me(Me.tableINTRARI.GRUPA_NOTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNR_NIRNull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.NR_NIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNR_NIRNull()
            Me(Me.tableINTRARI.NR_NIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDATA_NIRNull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.DATA_NIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDATA_NIRNull()
            Me(Me.tableINTRARI.DATA_NIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSUMA_NIRNull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.SUMA_NIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSUMA_NIRNull()
            Me(Me.tableINTRARI.SUMA_NIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBAZA_NIRNull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.BAZA_NIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBAZA_NIRNull()
            Me(Me.tableINTRARI.BAZA_NIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTVA_NIRNull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.TVA_NIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTVA_NIRNull()
            Me(Me.tableINTRARI.TVA_NIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pairs with the CNP_AVANS property above. For a string column, this check is the way to
        ''' tell a missing value from an empty string without catching an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCNP_AVANSNull() As Boolean
            Return Me.IsNull(Me.tableINTRARI.CNP_AVANSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCNP_AVANSNull()
            Me(Me.tableINTRARI.CNP_AVANSColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CONSUMURIRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, taken once in the constructor. Every property reads
        ''' its column through it, so a row always indexes the columns of the table that created it.
        ''' </summary>
        Private tableCONSUMURI As CONSUMURIDataTable
        
        ''' <summary>
        ''' Friend, so rows are created only through a DataRowBuilder supplied by the table. The
        ''' cast of Me.Table throws InvalidCastException if the builder belongs to a table that is
        ''' not a CONSUMURIDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCONSUMURI = CType(Me.Table,CONSUMURIDataTable)
        End Sub
        
        ''' <summary>
        ''' Integer read and write of AN. DBNull fails the cast and surfaces as
        ''' StrongTypingException naming the column and table. The setter stores the value through
        ''' the cached column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCONSUMURI.ANColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AN' in table 'CONSUMURI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONSUMURI.ANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LUNA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCONSUMURI.LUNAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LUNA' in table 'CONSUMURI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONSUMURI.LUNAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CONTB and CONTC are separate string columns with identical null rules: neither getter
        ''' returns Nothing for a missing value, both throw instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONTB() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONSUMURI.CONTBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTB' in table 'CONSUMURI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONSUMURI.CONTBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONTC() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONSUMURI.CONTCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTC' in table 'CONSUMURI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONSUMURI.CONTCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read of SUMA. Decimal arithmetic on the returned value is exact for decimal
        ''' fractions; for example, 0.1 plus 0.2 gives exactly 0.3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SUMA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCONSUMURI.SUMAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUMA' in table 'CONSUMURI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONSUMURI.SUMAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date read of DATA. There is no Nothing value for Date, so DBNull has to be caught here
        ''' or ruled out first with IsDATANull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCONSUMURI.DATAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATA' in table 'CONSUMURI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONSUMURI.DATAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EXPLICATII() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONSUMURI.EXPLICATIIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXPLICATII' in table 'CONSUMURI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONSUMURI.EXPLICATIIColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer read of TIP_OPERATIE. Nothing here limits which numbers are accepted; any range
        ''' rule would come from the column or from callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIP_OPERATIE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCONSUMURI.TIP_OPERATIEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIP_OPERATIE' in table 'CONSUMURI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONSUMURI.TIP_OPERATIEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null test for AN on this row. The CONSUMURI getters all throw on DBNull, so each has a
        ''' matching Is...Null test like this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsANNull() As Boolean
            Return Me.IsNull(Me.tableCONSUMURI.ANColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in AN. The column's null rule is checked on assignment, and a later typed
        ''' read of AN throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetANNull()
            Me(Me.tableCONSUMURI.ANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLUNANull() As Boolean
            Return Me.IsNull(Me.tableCONSUMURI.LUNAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLUNANull()
            Me(Me.tableCONSUMURI.LUNAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCONTBNull() As Boolean
            Return Me.IsNull(Me.tableCONSUMURI.CONTBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCONTBNull()
            Me(Me.tableCONSUMURI.CONTBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCONTCNull() As Boolean
            Return Me.IsNull(Me.tableCONSUMURI.CONTCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCONTCNull()
            Me(Me.tableCONSUMURI.CONTCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSUMANull() As Boolean
            Return Me.IsNull(Me.tableCONSUMURI.SUMAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSUMANull()
            Me(Me.tableCONSUMURI.SUMAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDATANull() As Boolean
            Return Me.IsNull(Me.tableCONSUMURI.DATAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDATANull()
            Me(Me.tableCONSUMURI.DATAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEXPLICATIINull() As Boolean
            Return Me.IsNull(Me.tableCONSUMURI.EXPLICATIIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEXPLICATIINull()
            Me(Me.tableCONSUMURI.EXPLICATIIColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for TIP_OPERATIE, the last column of this row type. It follows the same rule
        ''' as the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIP_OPERATIENull() As Boolean
            Return Me.IsNull(Me.tableCONSUMURI.TIP_OPERATIEColumn)
        End Function
        
        ''' <summary>
        ''' Clears TIP_OPERATIE to DBNull. The Integer setter above cannot do this, because any
        ''' Integer it receives is a real value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIP_OPERATIENull()
            Me(Me.tableCONSUMURI.TIP_OPERATIEColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SAFTRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning SAFT table, taken once in the constructor. All 32
        ''' properties reach their column fields through it.
        ''' </summary>
        Private tableSAFT As SAFTDataTable
        
        ''' <summary>
        ''' Rows come only from the table through a DataRowBuilder. The cast requires the builder's
        ''' table to be a SAFTDataTable and throws InvalidCastException otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSAFT = CType(Me.Table,SAFTDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads go through column fields filled by SAFTDataTable.InitVars. If InitVars found no AN
        ''' column, the field is Nothing and the indexer fails before any cast. Otherwise DBNull
        ''' becomes StrongTypingException, as in every property of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.ANColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AN' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.ANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LUNA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.LUNAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LUNA' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.LUNAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NR_FACTURA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.NR_FACTURAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NR_FACTURA' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.NR_FACTURAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date read of DATA_FACTURA. DBNull cannot be returned as a Date, so a missing invoice
        ''' date surfaces as StrongTypingException rather than as a default date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATA_FACTURA() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.DATA_FACTURAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATA_FACTURA' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.DATA_FACTURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property POZITIE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.POZITIEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POZITIE' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.POZITIEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SUMA_FACTURA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.SUMA_FACTURAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUMA_FACTURA' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.SUMA_FACTURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONT_SUMA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.CONT_SUMAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONT_SUMA' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.CONT_SUMAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BAZA_FACTURA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.BAZA_FACTURAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BAZA_FACTURA' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.BAZA_FACTURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONT_BAZA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.CONT_BAZAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONT_BAZA' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.CONT_BAZAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TVA_FACTURA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.TVA_FACTURAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TVA_FACTURA' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.TVA_FACTURAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONT_TVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.CONT_TVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONT_TVA' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.CONT_TVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FURNIZOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.FURNIZORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FURNIZOR' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.FURNIZORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZILE_SCADENTE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.ZILE_SCADENTEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZILE_SCADENTE' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.ZILE_SCADENTEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROCENT_TVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.PROCENT_TVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROCENT_TVA' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.PROCENT_TVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIP_JURNAL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.TIP_JURNALColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIP_JURNAL' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.TIP_JURNALColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean read of TAXARE_INVERSA. DBNull is not read as False; the getter throws, so check
        ''' IsTAXARE_INVERSANull when the value may be missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TAXARE_INVERSA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.TAXARE_INVERSAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAXARE_INVERSA' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.TAXARE_INVERSAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EXPLICATII() As String
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.EXPLICATIIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXPLICATII' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.EXPLICATIIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRUPA_NOTA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.GRUPA_NOTAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRUPA_NOTA' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.GRUPA_NOTAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NR_NIR is read as Long, 64-bit, unlike the Integer columns. Values above 2147483647
        ''' therefore fit here, but converting one to Integer in calling code would overflow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NR_NIR() As Long
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.NR_NIRColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NR_NIR' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.NR_NIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DATA_NIR() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.DATA_NIRColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATA_NIR' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.DATA_NIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SUMA_NIR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.SUMA_NIRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUMA_NIR' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.SUMA_NIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BAZA_NIR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.BAZA_NIRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BAZA_NIR' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.BAZA_NIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TVA_NIR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.TVA_NIRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TVA_NIR' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.TVA_NIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CNP_AVANS() As String
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.CNP_AVANSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CNP_AVANS' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.CNP_AVANSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MONEDA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.MONEDAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MONEDA' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.MONEDAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CURS, PRET_UNITAR and CANTITATE are all Decimal, so arithmetic combining them stays in
        ''' exact decimal form. For example, 2.5 times 4.1 gives exactly 10.25.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CURS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.CURSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CURS' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.CURSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRET_UNITAR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.PRET_UNITARColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRET_UNITAR' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.PRET_UNITARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CANTITATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.CANTITATEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CANTITATE' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.CANTITATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DENUMIRE_ARTICOL() As String
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.DENUMIRE_ARTICOLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DENUMIRE_ARTICOL' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.DENUMIRE_ARTICOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UM() As String
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.UMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UM' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.UMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COD_NC8() As String
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.COD_NC8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_NC8' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.COD_NC8Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String read of TAX_CODE, the last column of the SAFT table and the last element of the
        ''' AddSAFTRow value array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TAX_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSAFT.TAX_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAX_CODE' in table 'SAFT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSAFT.TAX_CODEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null test for AN on a SAFT row. Rows added through AddSAFTRow receive a value for every
        ''' column, so DBNull here comes from SetANNull or from loaded data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsANNull() As Boolean
            Return Me.IsNull(Me.tableSAFT.ANColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in AN. It throws if the column forbids nulls; otherwise IsANNull returns
        ''' True afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetANNull()
            Me(Me.tableSAFT.ANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLUNANull() As Boolean
            Return Me.IsNull(Me.tableSAFT.LUNAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLUNANull()
            Me(Me.tableSAFT.LUNAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNR_FACTURANull() As Boolean
            Return Me.IsNull(Me.tableSAFT.NR_FACTURAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNR_FACTURANull()
            Me(Me.tableSAFT.NR_FACTURAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDATA_FACTURANull() As Boolean
            Return Me.IsNull(Me.tableSAFT.DATA_FACTURAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDATA_FACTURANull()
            Me(Me.tableSAFT.DATA_FACTURAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPOZITIENull() As Boolean
            Return Me.IsNull(Me.tableSAFT.POZITIEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPOZITIENull()
            Me(Me.tableSAFT.POZITIEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSUMA_FACTURANull() As Boolean
            Return Me.IsNull(Me.tableSAFT.SUMA_FACTURAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSUMA_FACTURANull()
            Me(Me.tableSAFT.SUMA_FACTURAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCONT_SUMANull() As Boolean
            Return Me.IsNull(Me.tableSAFT.CONT_SUMAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCONT_SUMANull()
            Me(Me.tableSAFT.CONT_SUMAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBAZA_FACTURANull() As Boolean
            Return Me.IsNull(Me.tableSAFT.BAZA_FACTURAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBAZA_FACTURANull()
            Me(Me.tableSAFT.BAZA_FACTURAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCONT_BAZANull() As Boolean
            Return Me.IsNull(Me.tableSAFT.CONT_BAZAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCONT_BAZANull()
            Me(Me.tableSAFT.CONT_BAZAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTVA_FACTURANull() As Boolean
            Return Me.IsNull(Me.tableSAFT.TVA_FACTURAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTVA_FACTURANull()
            Me(Me.tableSAFT.TVA_FACTURAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCONT_TVANull() As Boolean
            Return Me.IsNull(Me.tableSAFT.CONT_TVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCONT_TVANull()
            Me(Me.tableSAFT.CONT_TVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFURNIZORNull() As Boolean
            Return Me.IsNull(Me.tableSAFT.FURNIZORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFURNIZORNull()
            Me(Me.tableSAFT.FURNIZORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZILE_SCADENTENull() As Boolean
            Return Me.IsNull(Me.tableSAFT.ZILE_SCADENTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZILE_SCADENTENull()
            Me(Me.tableSAFT.ZILE_SCADENTEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPROCENT_TVANull() As Boolean
            Return Me.IsNull(Me.tableSAFT.PROCENT_TVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPROCENT_TVANull()
            Me(Me.tableSAFT.PROCENT_TVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTIP_JURNALNull() As Boolean
            Return Me.IsNull(Me.tableSAFT.TIP_JURNALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTIP_JURNALNull()
            Me(Me.tableSAFT.TIP_JURNALColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the TAXARE_INVERSA flag. Call it before reading the flag, since the getter
        ''' throws on DBNull instead of returning False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTAXARE_INVERSANull() As Boolean
            Return Me.IsNull(Me.tableSAFT.TAXARE_INVERSAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTAXARE_INVERSANull()
            Me(Me.tableSAFT.TAXARE_INVERSAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEXPLICATIINull() As Boolean
            Return Me.IsNull(Me.tableSAFT.EXPLICATIIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEXPLICATIINull()
            Me(Me.tableSAFT.EXPLICATIIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGRUPA_NOTANull() As Boolean
            Return Me.IsNull(Me.tableSAFT.GRUPA_NOTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGRUPA_NOTANull()
            Me(Me.tableSAFT.GRUPA_NOTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNR_NIRNull() As Boolean
            Return Me.IsNull(Me.tableSAFT.NR_NIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNR_NIRNull()
            Me(Me.tableSAFT.NR_NIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDATA_NIRNull() As Boolean
            Return Me.IsNull(Me.tableSAFT.DATA_NIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDATA_NIRNull()
            Me(Me.tableSAFT.DATA_NIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSUMA_NIRNull() As Boolean
            Return Me.IsNull(Me.tableSAFT.SUMA_NIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSUMA_NIRNull()
            Me(Me.tableSAFT.SUMA_NIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBAZA_NIRNull() As Boolean
            Return Me.IsNull(Me.tableSAFT.BAZA_NIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBAZA_NIRNull()
            Me(Me.tableSAFT.BAZA_NIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTVA_NIRNull() As Boolean
            Return Me.IsNull(Me.tableSAFT.TVA_NIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTVA_NIRNull()
            Me(Me.tableSAFT.TVA_NIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCNP_AVANSNull() As Boolean
            Return Me.IsNull(Me.tableSAFT.CNP_AVANSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCNP_AVANSNull()
            Me(Me.tableSAFT.CNP_AVANSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMONEDANull() As Boolean
            Return Me.IsNull(Me.tableSAFT.MONEDAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMONEDANull()
            Me(Me.tableSAFT.MONEDAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCURSNull() As Boolean
            Return Me.IsNull(Me.tableSAFT.CURSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCURSNull()
            Me(Me.tableSAFT.CURSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRET_UNITARNull() As Boolean
            Return Me.IsNull(Me.tableSAFT.PRET_UNITARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRET_UNITARNull()
            Me(Me.tableSAFT.PRET_UNITARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCANTITATENull() As Boolean
            Return Me.IsNull(Me.tableSAFT.CANTITATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCANTITATENull()
            Me(Me.tableSAFT.CANTITATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDENUMIRE_ARTICOLNull() As Boolean
            Return Me.IsNull(Me.tableSAFT.DENUMIRE_ARTICOLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDENUMIRE_ARTICOLNull()
            Me(Me.tableSAFT.DENUMIRE_ARTICOLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUMNull() As Boolean
            Return Me.IsNull(Me.tableSAFT.UMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUMNull()
            Me(Me.tableSAFT.UMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOD_NC8Null() As Boolean
            Return Me.IsNull(Me.tableSAFT.COD_NC8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOD_NC8Null()
            Me(Me.tableSAFT.COD_NC8Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for TAX_CODE. As with the other string columns, this is how to tell a missing
        ''' value from an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTAX_CODENull() As Boolean
            Return Me.IsNull(Me.tableSAFT.TAX_CODEColumn)
        End Function
        
        ''' <summary>
        ''' Clears TAX_CODE to DBNull, after which the TAX_CODE getter throws until a new value is
        ''' written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTAX_CODENull()
            Me(Me.tableSAFT.TAX_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class INTRARIRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are set once in the constructor and only exposed read-only
        ''' afterwards, so every handler of one event sees the same pair.
        ''' </summary>
        Private eventRow As INTRARIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row reference and the action it receives. The row is the same object the
        ''' table raised the event for, not a copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As INTRARIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Because this is the table's own row object, a handler that writes through it changes the
        ''' table's data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As INTRARIRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction tells handlers what happened, such as Add, Change, Delete or Commit,
        ''' so one handler can serve several kinds of change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class CONSUMURIRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the CONSUMURI row the event is about. CONSUMURIDataTable's OnRow overrides pass in
        ''' e.Row cast to this type.
        ''' </summary>
        Private eventRow As CONSUMURIRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the row and action once. The argument object is built only when the event has
        ''' at least one subscriber.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As CONSUMURIRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored row. After a RowDeleted event its values are no longer readable
        ''' through the typed properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As CONSUMURIRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class SAFTRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the SAFT row and its action for one event, fixed for the life of the argument
        ''' object.
        ''' </summary>
        Private eventRow As SAFTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row reference and action unchanged; no validation is done on either.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As SAFTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As SAFTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction given at construction. Compare it, for example with
        ''' DataRowAction.Delete, to tell deletions from edits in a shared handler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
