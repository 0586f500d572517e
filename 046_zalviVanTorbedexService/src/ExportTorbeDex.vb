' Defines a typed DataSet, ExportTorbeDex, with an INTRARI table of 24 columns and a CONSUMURI
' table of 8 columns. Each table exposes typed rows in place of untyped DataRow access. Each table
' creates its columns in InitClass and caches them in private fields, and InitVars re-binds those
' fields by column name when the columns already exist, as after Clone or deserialization. NewRow
' is routed by the base class through NewRowFromBuilder, so every row is the typed row class. The
' value-list Add...Row overloads fill rows by position in the column order that InitClass sets. In
' INTRARI, base row notifications are passed on to typed events, and GetTypedTableSchema supplies
' the XML schema type used when the table is serialized.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Partial Public Class ExportTorbeDex
    Inherits DataSet
    
    Partial Public Class INTRARIDataTable
        Inherits TypedTableBase(Of INTRARIRow)
        
        ''' <summary>
        ''' Cached column references, one per INTRARI column. InitClass sets them when it creates
        ''' the columns, and InitVars sets them by name lookup, so they must stay in step with the
        ''' names used in both methods.
        ''' </summary>
        Private columnAN As DataColumn
        
        Private columnLUNA As DataColumn
        
        Private columnNR_FACTURA As DataColumn
        
        Private columnDATA_FACTURA As DataColumn
        
        Private columnPOZITIE As DataColumn
        
        Private columnSUMA_FACTURA As DataColumn
        
        Private columnCONT_SUMA As DataColumn
        
        Private columnBAZA_FACTURA As DataColumn
        
        Private columnCONT_BAZA As DataColumn
        
        Private columnTVA_FACTURA As DataColumn
        
        Private columnCONT_TVA As DataColumn
        
        Private columnFURNIZOR As DataColumn
        
        Private columnZILE_SCADENTE As DataColumn
        
        Private columnPROCENT_TVA As DataColumn
        
        Private columnTIP_JURNAL As DataColumn
        
        Private columnTAXARE_INVERSA As DataColumn
        
        Private columnEXPLICATII As DataColumn
        
        Private columnGRUPA_NOTA As DataColumn
        
        Private columnNR_NIR As DataColumn
        
        Private columnDATA_NIR As DataColumn
        
        Private columnSUMA_NIR As DataColumn
        
        Private columnBAZA_NIR As DataColumn
        
        Private columnTVA_NIR As DataColumn
        
        Private columnCNP_AVANS As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddINTRARIRow(ByVal AN As Integer, ByVal LUNA As Integer, ByVal NR_FACTURA As String, ByVal DATA_FACTURA As Date, ByVal POZITIE As Integer, ByVal SUMA_FACTURA As Decimal, ByVal CONT_SUMA As String, ByVal BAZA_FACTURA As Decimal, ByVal CONT_BAZA As String, ByVal TVA_FACTURA As Decimal, ByVal CONT_TVA As String, ByVal FURNIZOR As String, ByVal ZILE_SCADENTE As Integer, ByVal PROCENT_TVA As Decimal, ByVal TIP_JURNAL As Integer, ByVal TAXARE_INVERSA As Boolean, ByVal EXPLICATII As String, ByVal GRUPA_NOTA As String, ByVal NR_NIR As Long, ByVal DATA_NIR As Date, ByVal SUMA_NIR As Decimal, ByVal BAZA_NIR As Decimal, ByVal TVA_NIR As Decimal, ByVal CNP_AVANS As String) As INTRARIRow
            ' NewRow reaches NewRowFromBuilder, which builds an INTRARIRow, so this cast cannot
            ' fail for rows made by this table.
            Dim rowINTRARIRow As INTRARIRow = CType(Me.NewRow,INTRARIRow)
            ' Values are matched to columns purely by position, so this order must equal the order
            ' in which InitClass adds the columns. A value placed in the wrong slot is converted
            ' to that column's type, and a conversion that cannot be made, such as a Date into a
            ' Decimal column, makes the ItemArray assignment throw.
            Dim columnValuesArray() As Object = New Object() {AN, LUNA, NR_FACTURA, DATA_FACTURA, POZITIE, SUMA_FACTURA, CONT_SUMA, BAZA_FACTURA, CONT_BAZA, TVA_FACTURA, CONT_TVA, FURNIZOR, ZILE_SCADENTE, PROCENT_TVA, TIP_JURNAL, TAXARE_INVERSA, EXPLICATII, GRUPA_NOTA, NR_NIR, DATA_NIR, SUMA_NIR, BAZA_NIR, TVA_NIR, CNP_AVANS}
            ' The ItemArray assignment converts each value to its column's type and stores it,
            ' while the row is still detached from the table.
            rowINTRARIRow.ItemArray = columnValuesArray
            ' Adding the row raises RowChanging and RowChanged with action Add, which reach the
            ' OnRowChanging and OnRowChanged overrides below and then the typed events.
            Me.Rows.Add(rowINTRARIRow)
            Return rowINTRARIRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the copy through CreateInstance and gives it this table's
            ' schema. InitVars then points the clone's column fields at the clone's own columns,
            ' so its typed accessors never read this table's columns.
            Dim cln As INTRARIDataTable = CType(MyBase.Clone,INTRARIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this factory when it needs a new table of the same type, as
            ' Clone does, so the copy is an INTRARIDataTable and not a plain DataTable.
            Return New INTRARIDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks up existing columns by name, without creating them. A name that is not in
            ' Columns leaves its field set to Nothing, so the names here must match those in
            ' InitClass exactly.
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
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order that AddINTRARIRow's value array assumes, so
            ' inserting or moving a column here also shifts that array. Each column uses
            ' MappingType.Element, so its value is written as a child element in XML output, and
            ' none has an expression.
            Me.columnAN = New DataColumn("AN", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAN)
            Me.columnLUNA = New DataColumn("LUNA", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLUNA)
            Me.columnNR_FACTURA = New DataColumn("NR_FACTURA", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNR_FACTURA)
            Me.columnDATA_FACTURA = New DataColumn("DATA_FACTURA", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATA_FACTURA)
            Me.columnPOZITIE = New DataColumn("POZITIE", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOZITIE)
            Me.columnSUMA_FACTURA = New DataColumn("SUMA_FACTURA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMA_FACTURA)
            Me.columnCONT_SUMA = New DataColumn("CONT_SUMA", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONT_SUMA)
            Me.columnBAZA_FACTURA = New DataColumn("BAZA_FACTURA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBAZA_FACTURA)
            Me.columnCONT_BAZA = New DataColumn("CONT_BAZA", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONT_BAZA)
            Me.columnTVA_FACTURA = New DataColumn("TVA_FACTURA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTVA_FACTURA)
            Me.columnCONT_TVA = New DataColumn("CONT_TVA", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONT_TVA)
            Me.columnFURNIZOR = New DataColumn("FURNIZOR", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFURNIZOR)
            Me.columnZILE_SCADENTE = New DataColumn("ZILE_SCADENTE", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZILE_SCADENTE)
            Me.columnPROCENT_TVA = New DataColumn("PROCENT_TVA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROCENT_TVA)
            Me.columnTIP_JURNAL = New DataColumn("TIP_JURNAL", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIP_JURNAL)
            Me.columnTAXARE_INVERSA = New DataColumn("TAXARE_INVERSA", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAXARE_INVERSA)
            Me.columnEXPLICATII = New DataColumn("EXPLICATII", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPLICATII)
            Me.columnGRUPA_NOTA = New DataColumn("GRUPA_NOTA", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUPA_NOTA)
            ' NR_NIR is the only Long column, and AddINTRARIRow takes it as Long to match. The
            ' other whole-number columns are Integer.
            Me.columnNR_NIR = New DataColumn("NR_NIR", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNR_NIR)
            Me.columnDATA_NIR = New DataColumn("DATA_NIR", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATA_NIR)
            Me.columnSUMA_NIR = New DataColumn("SUMA_NIR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMA_NIR)
            Me.columnBAZA_NIR = New DataColumn("BAZA_NIR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBAZA_NIR)
            Me.columnTVA_NIR = New DataColumn("TVA_NIR", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTVA_NIR)
            Me.columnCNP_AVANS = New DataColumn("CNP_AVANS", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCNP_AVANS)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewINTRARIRow() As INTRARIRow
            ' Returns a detached row that belongs to this table's schema but is not yet in Rows.
            ' It joins the table only when it is passed to Rows.Add or to an Add overload.
            Return CType(Me.NewRow,INTRARIRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base class calls this for every new row, so this is the single place that makes
            ' NewRow return INTRARIRow instances.
            Return New INTRARIRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type this table holds, so that typed row arrays it
            ' builds use INTRARIRow.
            Return GetType(INTRARIRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first. The typed event is raised only when a handler is
            ' attached, because INTRARIRowChangedEvent is the event's backing delegate and is
            ' Nothing when no handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.INTRARIRowChangedEvent) Is Nothing) Then
                RaiseEvent INTRARIRowChanged(Me, New INTRARIRowChangeEvent(CType(e.Row,INTRARIRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before the change is committed, so an exception thrown by a typed handler
            ' propagates out of the call that made the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.INTRARIRowChangingEvent) Is Nothing) Then
                RaiseEvent INTRARIRowChanging(Me, New INTRARIRowChangeEvent(CType(e.Row,INTRARIRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after a row is deleted; e.Row is the deleted row itself, cast to its typed
            ' class.
            MyBase.OnRowDeleted(e)
            If (Not (Me.INTRARIRowDeletedEvent) Is Nothing) Then
                RaiseEvent INTRARIRowDeleted(Me, New INTRARIRowChangeEvent(CType(e.Row,INTRARIRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the deletion takes effect, with the same null check on the typed
            ' event's backing delegate.
            MyBase.OnRowDeleting(e)
            If (Not (Me.INTRARIRowDeletingEvent) Is Nothing) Then
                RaiseEvent INTRARIRowDeleting(Me, New INTRARIRowChangeEvent(CType(e.Row,INTRARIRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveINTRARIRow(ByVal row As INTRARIRow)
            ' Rows.Remove detaches the row at once rather than marking it Deleted, so no pending
            ' deletion remains in the table's change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Used by XML serialization through XmlSchemaProviderAttribute. It returns a complex
            ' type and makes sure the set xs holds this DataSet's schema, adding that schema at
            ' most once.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new, empty ExportTorbeDex supplies the namespace and the schema. No rows from
            ' any live instance are involved.
            Dim ds As ExportTorbeDex = New ExportTorbeDex()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace,
            ' validated laxly, so an inline schema may come before the data.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the diffgram namespace:
            ' MinOccurs is 1 and MaxOccurs is left at its default of 1.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Two fixed attributes let a reader identify the table: the DataSet's namespace and
            ' the typed table name.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "INTRARIDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' If xs already holds a schema for the same target namespace, each such schema is
            ' compared byte by byte with dsSchema before anything is added.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds dsSchema written once, and s2 is reused for each candidate schema.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes from a previous, longer
                        ' candidate from remaining in the stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch rules out a candidate without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte at a time while the bytes agree. For
                            ' example, with both streams 500 bytes long and the first difference
                            ' at byte 120, reading stops with s1.Position at 121, which is not
                            ' 500, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the loop has consumed all of s1, the schema is treated as
                            ' already present and the type is returned without adding dsSchema
                            ' again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path: the early return, a
                    ' normal end of the loop, or an exception while writing.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the target namespace or no candidate matched.
            ' dsSchema is added, and the same type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CONSUMURIDataTable
        Inherits TypedTableBase(Of CONSUMURIRow)
        
        ''' <summary>
        ''' Cached column references for CONSUMURI. They are filled by InitClass when the table is
        ''' built fresh and by InitVars when the columns already exist.
        ''' </summary>
        Private columnAN As DataColumn
        
        Private columnLUNA As DataColumn
        
        Private columnCONTB As DataColumn
        
        Private columnCONTC As DataColumn
        
        Private columnSUMA As DataColumn
        
        Private columnDATA As DataColumn
        
        Private columnEXPLICATII As DataColumn
        
        Private columnTIP_OPERATIE As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass runs. BeginInit and EndInit wrap the column
            ' creation so that the whole schema is applied as one initialization.
            Me.TableName = "CONSUMURI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            ' Copies settings from an existing table but not its columns or rows. table.DataSet is
            ' read on the following lines, so the source table must belong to a DataSet.
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its DataSet. Otherwise this table keeps inheriting them from whatever DataSet
            ' it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two CultureInfo objects with the same
            ' name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, since no DataSet-level value
            ' is inherited for them here.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data. InitVars then
            ' binds the column fields to them, because InitClass is not run on this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ANColumn() As DataColumn
            Get
                ' Returns Nothing if the column field was never bound by InitClass or InitVars.
                Return Me.columnAN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LUNAColumn() As DataColumn
            Get
                Return Me.columnLUNA
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONTBColumn() As DataColumn
            Get
                Return Me.columnCONTB
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CONTCColumn() As DataColumn
            Get
                Return Me.columnCONTC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SUMAColumn() As DataColumn
            Get
                Return Me.columnSUMA
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATAColumn() As DataColumn
            Get
                Return Me.columnDATA
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EXPLICATIIColumn() As DataColumn
            Get
                Return Me.columnEXPLICATII
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TIP_OPERATIEColumn() As DataColumn
            Get
                Return Me.columnTIP_OPERATIE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted but not yet accepted, so it can exceed
                ' the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CONSUMURIRow
            Get
                ' The cast succeeds because NewRowFromBuilder creates every row in this table. An
                ' index outside 0 to Count - 1 makes Rows(index) throw.
                Return CType(Me.Rows(index),CONSUMURIRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, with CONSUMURIRow arguments in place of
        ''' DataRow.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CONSUMURIRowChanging As CONSUMURIRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CONSUMURIRowChanged As CONSUMURIRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CONSUMURIRowDeleting As CONSUMURIRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CONSUMURIRowDeleted As CONSUMURIRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCONSUMURIRow(ByVal row As CONSUMURIRow)
            ' The row must come from NewCONSUMURIRow on this table. Rows.Add rejects a row that
            ' belongs to another table or is already in this one.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCONSUMURIRow(ByVal AN As Integer, ByVal LUNA As Integer, ByVal CONTB As String, ByVal CONTC As String, ByVal SUMA As Decimal, ByVal DATA As Date, ByVal EXPLICATII As String, ByVal TIP_OPERATIE As Integer) As CONSUMURIRow
            ' Built through NewRowFromBuilder, so the cast to CONSUMURIRow holds.
            Dim rowCONSUMURIRow As CONSUMURIRow = CType(Me.NewRow,CONSUMURIRow)
            ' Values follow the column order of InitClass: AN, LUNA, CONTB, CONTC, SUMA, DATA,
            ' EXPLICATII, TIP_OPERATIE. Swapping CONTB and CONTC would pass type checks, since
            ' both are String, and silently store each value in the other column.
            Dim columnValuesArray() As Object = New Object() {AN, LUNA, CONTB, CONTC, SUMA, DATA, EXPLICATII, TIP_OPERATIE}
            rowCONSUMURIRow.ItemArray = columnValuesArray
            ' Adding the row raises the base RowChanging and RowChanged events with action Add.
            Me.Rows.Add(rowCONSUMURIRow)
            Return rowCONSUMURIRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' As in INTRARI, InitVars re-binds the column fields to the clone's own columns after
            ' the base copy.
            Dim cln As CONSUMURIDataTable = CType(MyBase.Clone,CONSUMURIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Factory used by the base class so that copies of this table keep the
            ' CONSUMURIDataTable type.
            Return New CONSUMURIDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Name-based lookup. A name missing from Columns leaves the matching typed column
            ' property returning Nothing.
            Me.columnAN = MyBase.Columns("AN")
            Me.columnLUNA = MyBase.Columns("LUNA")
            Me.columnCONTB = MyBase.Columns("CONTB")
            Me.columnCONTC = MyBase.Columns("CONTC")
            Me.columnSUMA = MyBase.Columns("SUMA")
            Me.columnDATA = MyBase.Columns("DATA")
            Me.columnEXPLICATII = MyBase.Columns("EXPLICATII")
            Me.columnTIP_OPERATIE = MyBase.Columns("TIP_OPERATIE")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The creation order here is the positional contract for AddCONSUMURIRow's value
            ' array. SUMA is Decimal, DATA is Date, and AN, LUNA and TIP_OPERATIE are Integer.
            Me.columnAN = New DataColumn("AN", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAN)
            Me.columnLUNA = New DataColumn("LUNA", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLUNA)
            Me.columnCONTB = New DataColumn("CONTB", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTB)
            Me.columnCONTC = New DataColumn("CONTC", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTC)
            Me.columnSUMA = New DataColumn("SUMA", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUMA)
            Me.columnDATA = New DataColumn("DATA", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATA)
            Me.columnEXPLICATII = New DataColumn("EXPLICATII", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPLICATII)
            Me.columnTIP_OPERATIE = New DataColumn("TIP_OPERATIE", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIP_OPERATIE)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCONSUMURIRow() As CONSUMURIRow
            ' Returns a detached typed row, which must be added to Rows before it takes part in
            ' the table.
            Return CType(Me.NewRow,CONSUMURIRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The single point where CONSUMURI rows are created as CONSUMURIRow, which the Item
            ' property and AddCONSUMURIRow rely on for their casts.
            Return New CONSUMURIRow(builder)
        End Function
        
    End Class
    
End Class
