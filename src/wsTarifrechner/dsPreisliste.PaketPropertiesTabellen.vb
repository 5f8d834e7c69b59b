' Defines two typed tables of the dsPreisliste dataset: one row per package with its count, its
' dimensions in two unit sets, a volume weight and a cbm value, and a properties table holding an
' owner number, a version number and a last-update date. Each table creates its columns in
' InitClass and keeps them in fields, and InitVars binds those fields again by column name on a
' cloned or deserialized table, so the column names in both methods must stay the same. The
' table's row events are passed on as typed events that carry the typed row and the action.
' GetTypedTableSchema supplies the XML schema used for serialization and adds the dataset schema
' to the caller's schema set unless an identical copy is already there.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsTarifrechner
Partial Public Class dsPreisliste
    Inherits DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PaketDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Typed form of RowChanged, raised from OnRowChanged after the base handler, so
        ''' subscribers to the untyped event are told first.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PaketRowChanged As PaketRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row is still in the table, before the delete is
        ''' carried out.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PaketRowDeleting As PaketRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the delete has been carried out, so handlers see the row
        ''' after its removal or deleted marking.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PaketRowDeleted As PaketRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPaketRow(ByVal row As PaketRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPaketRow(ByVal Colli As Integer, ByVal Laenge As Double, ByVal Breite As Double, ByVal Hoehe As Double, ByVal Volumengewicht As Double, ByVal cbm As Double, ByVal Laenge_Inch As Double, ByVal Breite_Inch As Double, ByVal Hoehe_Inch As Double) As PaketRow
            Dim rowPaketRow As PaketRow = CType(Me.NewRow,PaketRow)
            ' Values go in by position, so the order must match the column order in InitClass: ID,
            ' Colli, Laenge, Breite, Hoehe, Volumengewicht, cbm, then the three inch values. The
            ' Nothing in the ID slot leaves the auto-increment value in place, so with seed 1 the
            ' first row added gets ID 1 and the next one 2.
            Dim columnValuesArray() As Object = New Object() {Nothing, Colli, Laenge, Breite, Hoehe, Volumengewicht, cbm, Laenge_Inch, Breite_Inch, Hoehe_Inch}
            ' The row is still detached here, so assigning ItemArray raises no table events. The
            ' change events fire only on the Add below, with action Add.
            rowPaketRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPaketRow)
            Return rowPaketRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields untyped DataRow objects. Each one can be cast to PaketRow because
            ' NewRowFromBuilder creates every row of this table.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the copy through CreateInstance, so the cast holds. InitVars
            ' then reads the column fields again from the copy's own Columns, so its typed
            ' accessors refer to the copy and not to this table.
            Dim cln As PaketDataTable = CType(MyBase.Clone,PaketDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Used by the base Clone and Copy to produce the derived type instead of a plain
            ' DataTable.
            Return New PaketDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The name lookup returns Nothing for a column that does not exist, so renaming a
            ' column in InitClass without changing it here leaves the matching field empty.
            Me.columnID = MyBase.Columns("ID")
            Me.columnColli = MyBase.Columns("Colli")
            Me.columnLaenge = MyBase.Columns("Laenge")
            Me.columnBreite = MyBase.Columns("Breite")
            Me.columnHoehe = MyBase.Columns("Hoehe")
            Me.columnVolumengewicht = MyBase.Columns("Volumengewicht")
            Me.columncbm = MyBase.Columns("cbm")
            Me.columnLaenge_Inch = MyBase.Columns("Laenge_Inch")
            Me.columnBreite_Inch = MyBase.Columns("Breite_Inch")
            Me.columnHoehe_Inch = MyBase.Columns("Hoehe_Inch")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added fixes their positions, and both the ItemArray
            ' in AddPaketRow and the InitVars lookups depend on that layout.
            Me.columnID = New DataColumn("ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnColli = New DataColumn("Colli", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColli)
            Me.columnLaenge = New DataColumn("Laenge", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaenge)
            Me.columnBreite = New DataColumn("Breite", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreite)
            Me.columnHoehe = New DataColumn("Hoehe", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoehe)
            Me.columnVolumengewicht = New DataColumn("Volumengewicht", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVolumengewicht)
            Me.columncbm = New DataColumn("cbm", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncbm)
            Me.columnLaenge_Inch = New DataColumn("Laenge_Inch", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaenge_Inch)
            Me.columnBreite_Inch = New DataColumn("Breite_Inch", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreite_Inch)
            Me.columnHoehe_Inch = New DataColumn("Hoehe_Inch", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoehe_Inch)
            ' With seed 1 and the default step of 1, IDs run 1, 2, 3 in the order rows are added.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = 1
            ' A fresh row means one package (Colli 1) with every size, weight and volume value at
            ' 0 until the caller sets them.
            Me.columnColli.DefaultValue = CType(1,Integer)
            Me.columnLaenge.DefaultValue = CType(0,Double)
            Me.columnBreite.DefaultValue = CType(0,Double)
            Me.columnHoehe.DefaultValue = CType(0,Double)
            Me.columnVolumengewicht.DefaultValue = CType(0,Double)
            Me.columncbm.DefaultValue = CType(0,Double)
            Me.columnLaenge_Inch.DefaultValue = CType(0,Double)
            Me.columnBreite_Inch.DefaultValue = CType(0,Double)
            Me.columnHoehe_Inch.DefaultValue = CType(0,Double)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPaketRow() As PaketRow
            ' Returns a detached row that carries the column defaults. It joins the table only
            ' when passed to AddPaketRow.
            Return CType(Me.NewRow,PaketRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base table calls this for every row it creates, which is what makes the casts to
            ' PaketRow in the event handlers and in NewPaketRow valid.
            Return New PaketRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class this table uses, for example when it builds
            ' typed row arrays.
            Return GetType(PaketRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Wraps the untyped event arguments, keeping the same row and action, for the typed
            ' event.
            RaiseEvent PaketRowChanged(Me, New PaketRowChangeEvent(CType(e.Row,PaketRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Runs before the change is committed, so typed handlers can still inspect the pending
            ' change.
            RaiseEvent PaketRowChanging(Me, New PaketRowChangeEvent(CType(e.Row,PaketRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Same forwarding pattern: the base handler runs first, then the typed event fires
            ' with the same row and action.
            RaiseEvent PaketRowDeleted(Me, New PaketRowChangeEvent(CType(e.Row,PaketRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Fires before the row is deleted, so handlers can still read the row's current
            ' values.
            RaiseEvent PaketRowDeleting(Me, New PaketRowChangeEvent(CType(e.Row,PaketRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePaketRow(ByVal row As PaketRow)
            ' Rows.Remove deletes the row and accepts that change at once, so the row leaves the
            ' table entirely instead of staying behind marked as deleted for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsPreisliste = New dsPreisliste()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue makes the occurrence count unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs keeps its default of 1, so the DiffGram element must appear exactly once.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PaketDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is added to xs at most once per identical content. Several
            ' schemas with the same target namespace are compared below before anything is added.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Schemas are compared by writing each one to a memory stream and checking the
                ' bytes.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is emptied for every candidate so that the length check below covers
                        ' only that candidate's output.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be equal, so only candidates of
                        ' matching length are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop keeps going while bytes match. It stops at the end of s1 or
                            ' at the first byte that differs, which leaves Position short of
                            ' Length.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end means every byte matched, so the schema is already
                            ' present and is not added a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no byte-identical schema was found. In the
            ' second case the set then holds more than one schema for that namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PropertiesDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are set by InitClass on construction and by InitVars after Clone or
        ''' deserialization, and they back the typed column properties below.
        ''' </summary>
        Private columnSystemOwner As DataColumn
        
        Private columnVersion As DataColumn
        
        Private columnLastUpdate As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Properties"
            ' BeginInit and EndInit bracket the column setup so that the table finishes its
            ' initialization only after all columns exist.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            ' Copies only table-level settings and no columns or rows. The passed table must
            ' belong to a DataSet, because its DataSet settings are read below.
            Me.TableName = table.TableName
            ' Settings are copied only where they differ from the dataset's values, so that in
            ' every other case the new table goes on inheriting them from its dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names through ToString, not by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then binds the fields to them by name.
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SystemOwnerColumn() As DataColumn
            Get
                Return Me.columnSystemOwner
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VersionColumn() As DataColumn
            Get
                Return Me.columnVersion
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateColumn() As DataColumn
            Get
                Return Me.columnLastUpdate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked as deleted that have not yet
                ' been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PropertiesRow
            Get
                ' The index is a position in Rows. A value outside 0 to Count - 1 makes the row
                ' collection throw.
                Return CType(Me.Rows(index),PropertiesRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PropertiesRowChanging As PropertiesRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PropertiesRowChanged As PropertiesRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PropertiesRowDeleting As PropertiesRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PropertiesRowDeleted As PropertiesRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPropertiesRow(ByVal row As PropertiesRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPropertiesRow(ByVal SystemOwner As Integer, ByVal Version As Integer, ByVal LastUpdate As Date) As PropertiesRow
            Dim rowPropertiesRow As PropertiesRow = CType(Me.NewRow,PropertiesRow)
            ' No placeholder is needed because no column auto-increments: the three values fill
            ' SystemOwner, Version and LastUpdate in that order. For example, (0, 3, a date) gives
            ' a row with owner 0 and version 3.
            Dim columnValuesArray() As Object = New Object() {SystemOwner, Version, LastUpdate}
            rowPropertiesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPropertiesRow)
            Return rowPropertiesRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields untyped DataRow objects, just as the package table's enumerator does.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As PropertiesDataTable = CType(MyBase.Clone,PropertiesDataTable)
            ' Same cloning step as in the package table: InitVars binds the copy's column fields
            ' to the copy's own columns.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New PropertiesDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' These names must match the ones in InitClass, or the lookup returns Nothing for the
            ' missing column.
            Me.columnSystemOwner = MyBase.Columns("SystemOwner")
            Me.columnVersion = MyBase.Columns("Version")
            Me.columnLastUpdate = MyBase.Columns("LastUpdate")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Column order here sets the positions that AddPropertiesRow fills through ItemArray.
            Me.columnSystemOwner = New DataColumn("SystemOwner", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSystemOwner)
            Me.columnVersion = New DataColumn("Version", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersion)
            Me.columnLastUpdate = New DataColumn("LastUpdate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdate)
            ' Only SystemOwner gets a default (0). Version and LastUpdate keep the DataColumn
            ' default of DBNull, so a new row holds no value in them until one is set.
            Me.columnSystemOwner.DefaultValue = CType(0,Integer)
        End Sub
        
    End Class
    
End Class
End Namespace
