Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace wsTarifrechner
    
    Partial Public Class dsPreisliste
        Inherits DataSet
        
        ''' <summary>
        ''' The mode starts as IncludeSchema, so XML serialization carries the schema along with the
        ''' rows. The SchemaSerializationMode override reads and writes only this field, and Clone
        ''' copies it to the new instance.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Each field caches one table of Tables so that the typed accessors need no lookup.
        ''' InitClass fills the fields when it builds the tables. InitVars rebinds them by name
        ''' after deserialization, cloning or a removal, and a field becomes Nothing once its table
        ''' is gone.
        ''' </summary>
        Private tablePartner As PartnerDataTable
        Private tableZonenliste As ZonenlisteDataTable
        Private tableFormelklasse As FormelklasseDataTable
        Private tablePreisliste As PreislisteDataTable
        Private tablePaket As PaketDataTable
        Private tableProperties As PropertiesDataTable
        Private tablePLZListe As PLZListeDataTable
        Private tableLaufzeit As LaufzeitDataTable
        
        ''' <summary>
        ''' Builds the eight empty tables through InitClass, then hooks SchemaChanged to both the
        ''' Tables and the Relations collection. The handlers are attached after InitClass, so none
        ''' of its eight adds reaches them.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.BeginInit
            Me.InitClass
            ' One delegate serves both collections, so a removal from either one runs the same
            ' rebinding in SchemaChanged.
            Dim schemaChangedHandler As CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Restores the dataset from serialized data. Both branches end with the same handler
        ''' hookup as the public constructor, so a deserialized instance reacts to table removals
        ''' the same way.
        ''' </summary>
        Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
            MyBase.New(info, context, false)
            ' In the binary branch the base constructor has already rebuilt the tables with their
            ' rows. InitVars(False) only rebinds the dataset's fields. Column fields are left to
            ' the tables' serialization constructors, which call their own InitVars, as the
            ' PartnerDataTable and ZonenlisteDataTable ones do.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
            Else
                ' In the XML branch the schema string is read first, because rows can only load
                ' into tables that already exist. GetSerializationData then fills them after
                ' InitVars has bound the fields.
                Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                Me.InitVars
                Me.GetSerializationData(info, context)
            End If
            Dim schemaChangedHandler As CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Returns the cached field rather than looking the table up. It reflects the last
        ''' InitClass or InitVars call and is Nothing once the Partner table has been removed.
        ''' </summary>
        Public ReadOnly Property Partner() As PartnerDataTable
            Get
                Return Me.tablePartner
            End Get
        End Property
        
        Public ReadOnly Property Zonenliste() As ZonenlisteDataTable
            Get
                Return Me.tableZonenliste
            End Get
        End Property
        
        Public ReadOnly Property Formelklasse() As FormelklasseDataTable
            Get
                Return Me.tableFormelklasse
            End Get
        End Property
        
        Public ReadOnly Property Preisliste() As PreislisteDataTable
            Get
                Return Me.tablePreisliste
            End Get
        End Property
        
        Public ReadOnly Property Paket() As PaketDataTable
            Get
                Return Me.tablePaket
            End Get
        End Property
        
        Public ReadOnly Property Properties() As PropertiesDataTable
            Get
                Return Me.tableProperties
            End Get
        End Property
        
        Public ReadOnly Property PLZListe() As PLZListeDataTable
            Get
                Return Me.tablePLZListe
            End Get
        End Property
        
        Public ReadOnly Property Laufzeit() As LaufzeitDataTable
            Get
                Return Me.tableLaufzeit
            End Get
        End Property
        
        ''' <summary>
        ''' Reads and writes only the private field, not the base property. The field initializer
        ''' and InitClass both set IncludeSchema, so another mode lasts only if it is set after
        ''' construction.
        ''' </summary>
        Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
            Get
                Return Me._schemaSerializationMode
            End Get
            Set
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' The base DataSet calls this when it has to build the fixed tables itself instead of
        ''' reading them from a serialized schema. It repeats the construction steps of the public
        ''' constructor without the handler hookup.
        ''' </summary>
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The base Clone yields a new dsPreisliste carrying this dataset's structure but none of
        ''' its rows. InitVars rebinds the clone's fields to the tables it actually holds. Copying
        ''' the mode keeps an ExcludeSchema setting that the clone's construction would otherwise
        ''' reset to IncludeSchema.
        ''' </summary>
        Public Overrides Function Clone() As DataSet
            Dim cln As dsPreisliste = CType(MyBase.Clone,dsPreisliste)
            cln.InitVars
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning False keeps the base from persisting the Tables collection as a property,
        ''' since InitClass rebuilds the tables on every construction.
        ''' </summary>
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' This does for Relations what ShouldSerializeTables does for Tables. InitClass adds no
        ''' relations, so there is nothing to persist.
        ''' </summary>
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' Die Tabellen stehen fest, eingelesen werden nur die Zeilen.
            Me.ReadXml(reader)
            ' InitVars runs after ReadXml so that the table fields, and through InitVars(True)
            ' each table's column fields, are bound by name to whatever tables the reader left in
            ' Tables.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Serializes the current schema to memory and parses it back into an XmlSchema object.
        ''' Both schema provider methods below use the result to register the schema in an
        ''' XmlSchemaSet.
        ''' </summary>
        Protected Overrides Function GetSchemaSerializable() As XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' Writing leaves the position at the end of the stream. Without the rewind,
            ' XmlSchema.Read would start at the end and find no content.
            stream.Position = 0
            Return XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' This overload also reruns each table's own InitVars. That is needed whenever a table's
        ''' column fields may point at columns the table no longer holds.
        ''' </summary>
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' A lookup by name returns Nothing when the table is absent, and the Nothing check then
        ''' skips that table's InitVars. Example: after Tables.Remove on Paket, tablePaket becomes
        ''' Nothing and Paket returns Nothing, while the other seven fields rebind normally. With
        ''' initTable False only the dataset fields are set.
        ''' </summary>
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tablePartner = CType(MyBase.Tables("Partner"),PartnerDataTable)
            If initTable AndAlso (Not (Me.tablePartner) Is Nothing) Then
                Me.tablePartner.InitVars
            End If
            Me.tableZonenliste = CType(MyBase.Tables("Zonenliste"),ZonenlisteDataTable)
            If initTable AndAlso (Not (Me.tableZonenliste) Is Nothing) Then
                Me.tableZonenliste.InitVars
            End If
            Me.tableFormelklasse = CType(MyBase.Tables("Formelklasse"),FormelklasseDataTable)
            If initTable AndAlso (Not (Me.tableFormelklasse) Is Nothing) Then
                Me.tableFormelklasse.InitVars
            End If
            Me.tablePreisliste = CType(MyBase.Tables("Preisliste"),PreislisteDataTable)
            If initTable AndAlso (Not (Me.tablePreisliste) Is Nothing) Then
                Me.tablePreisliste.InitVars
            End If
            Me.tablePaket = CType(MyBase.Tables("Paket"),PaketDataTable)
            If initTable AndAlso (Not (Me.tablePaket) Is Nothing) Then
                Me.tablePaket.InitVars
            End If
            Me.tableProperties = CType(MyBase.Tables("Properties"),PropertiesDataTable)
            If initTable AndAlso (Not (Me.tableProperties) Is Nothing) Then
                Me.tableProperties.InitVars
            End If
            Me.tablePLZListe = CType(MyBase.Tables("PLZListe"),PLZListeDataTable)
            If initTable AndAlso (Not (Me.tablePLZListe) Is Nothing) Then
                Me.tablePLZListe.InitVars
            End If
            Me.tableLaufzeit = CType(MyBase.Tables("Laufzeit"),LaufzeitDataTable)
            If initTable AndAlso (Not (Me.tableLaufzeit) Is Nothing) Then
                Me.tableLaufzeit.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Names the dataset, sets its XML namespace and adds the eight tables in a fixed order, so
        ''' Tables(0) is Partner and Tables(7) is Laufzeit. The public constructor and
        ''' InitializeDerivedDataSet call it, each between BeginInit and EndInit.
        ''' </summary>
        Private Sub InitClass()
            ' DataSetName and Namespace decide the root element and namespace that ReadXml and
            ' WriteXml use. GetTypedDataSetSchema and GetTypedTableSchema publish the same
            ' Namespace value, so changing either changes the XML this dataset accepts.
            Me.DataSetName = "dsPreisliste"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/dsPreisliste.xsd"
            ' Constraint checking stays on, so rows that break a constraint are rejected as they
            ' change rather than when checking is switched back on.
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
            Me.tablePartner = New PartnerDataTable()
            MyBase.Tables.Add(Me.tablePartner)
            Me.tableZonenliste = New ZonenlisteDataTable()
            MyBase.Tables.Add(Me.tableZonenliste)
            Me.tableFormelklasse = New FormelklasseDataTable()
            MyBase.Tables.Add(Me.tableFormelklasse)
            Me.tablePreisliste = New PreislisteDataTable()
            MyBase.Tables.Add(Me.tablePreisliste)
            Me.tablePaket = New PaketDataTable()
            MyBase.Tables.Add(Me.tablePaket)
            Me.tableProperties = New PropertiesDataTable()
            MyBase.Tables.Add(Me.tableProperties)
            Me.tablePLZListe = New PLZListeDataTable()
            MyBase.Tables.Add(Me.tablePLZListe)
            Me.tableLaufzeit = New LaufzeitDataTable()
            MyBase.Tables.Add(Me.tableLaufzeit)
        End Sub
        
        ''' <summary>
        ''' Only removals need action. InitVars then sets the removed table's field to Nothing, so
        ''' its accessor stops returning a table that is no longer in the dataset. Adds are ignored,
        ''' so a table added later under one of the eight names is not bound until a removal or
        ''' another InitVars call.
        ''' </summary>
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As CollectionChangeEventArgs)
            If (e.Action = CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Acts as the schema provider for the whole dataset. It returns a complex type whose only
        ''' content is a wildcard for elements in the dataset namespace, and registers the full
        ''' dataset schema in xs so that the wildcard can be resolved. Each call builds a fresh
        ''' dsPreisliste just to read its namespace and schema.
        ''' </summary>
        Public Shared Function GetTypedDataSetSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim ds As dsPreisliste = New dsPreisliste()
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim any As XmlSchemaAny = New XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' The check goes by target namespace only, so a schema already in xs for that
            ' namespace is kept even if its content differs. GetTypedTableSchema compares the
            ' content byte by byte instead.
            If Not xs.Contains(dsSchema.TargetNamespace) Then xs.Add(dsSchema)
            Return type
        End Function
        
        ''' <summary>
        ''' Each table's four row events use the delegate of the same name, whose argument carries
        ''' the typed row and the action.
        ''' </summary>
        Public Delegate Sub PartnerRowChangeEventHandler(ByVal sender As Object, ByVal e As PartnerRowChangeEvent)
        
        Public Delegate Sub ZonenlisteRowChangeEventHandler(ByVal sender As Object, ByVal e As ZonenlisteRowChangeEvent)
        
        Public Delegate Sub FormelklasseRowChangeEventHandler(ByVal sender As Object, ByVal e As FormelklasseRowChangeEvent)
        
        Public Delegate Sub PreislisteRowChangeEventHandler(ByVal sender As Object, ByVal e As PreislisteRowChangeEvent)
        
        Public Delegate Sub PaketRowChangeEventHandler(ByVal sender As Object, ByVal e As PaketRowChangeEvent)
        
        Public Delegate Sub PropertiesRowChangeEventHandler(ByVal sender As Object, ByVal e As PropertiesRowChangeEvent)
        
        Public Delegate Sub PLZListeRowChangeEventHandler(ByVal sender As Object, ByVal e As PLZListeRowChangeEvent)
        
        Public Delegate Sub LaufzeitRowChangeEventHandler(ByVal sender As Object, ByVal e As LaufzeitRowChangeEvent)
        
        Partial Public Class PartnerDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' The column fields are set by InitClass on construction and rebound by InitVars after
            ''' cloning or deserialization. The column accessors below return them directly.
            ''' </summary>
            Private columnID As DataColumn
            
            Private columnPartnerName As DataColumn
            
            Private columnLogo As DataColumn
            
            Private columnMinGewichtBeiEuropalette As DataColumn
            
            ''' <summary>
            ''' OnRowChanging and OnRowChanged raise these two events, and only when a handler is
            ''' attached, since both overrides check the backing field before building the typed
            ''' argument.
            ''' </summary>
            Public Event PartnerRowChanging As PartnerRowChangeEventHandler
            
            Public Event PartnerRowChanged As PartnerRowChangeEventHandler
            
            ''' <summary>
            ''' Used by InitClass of dsPreisliste and by CreateInstance, so every Partner table
            ''' built this way starts with the same four columns and ID settings.
            ''' </summary>
            Public Sub New()
                MyBase.New
                Me.TableName = "Partner"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Unlike the public constructor, this creates no columns, so the caller has to supply
            ''' them. Prefix and MinimumCapacity are copied whatever their value.
            ''' </summary>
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
            
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the field bound by InitClass or InitVars, so code can address the column
            ''' without a name lookup. It is Nothing if no column named ID existed at the last
            ''' InitVars call.
            ''' </summary>
            Public ReadOnly Property IDColumn() As DataColumn
                Get
                    Return Me.columnID
                End Get
            End Property
            
            Public ReadOnly Property PartnerNameColumn() As DataColumn
                Get
                    Return Me.columnPartnerName
                End Get
            End Property
            
            Public ReadOnly Property LogoColumn() As DataColumn
                Get
                    Return Me.columnLogo
                End Get
            End Property
            
            Public ReadOnly Property MinGewichtBeiEuropaletteColumn() As DataColumn
                Get
                    Return Me.columnMinGewichtBeiEuropalette
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted until AcceptChanges
            ''' removes them.
            ''' </summary>
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Indexes Rows directly, so a row marked Deleted still occupies its position. The cast
            ''' holds because NewRowFromBuilder creates only PartnerRow objects.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As PartnerRow
                Get
                    Return CType(Me.Rows(index),PartnerRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers of the two deletion events receive the typed row together with the action
            ''' passed on from the base event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event PartnerRowDeleting As PartnerRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event PartnerRowDeleted As PartnerRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Sub AddPartnerRow(ByVal row As PartnerRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Function AddPartnerRow(ByVal PartnerName As String, ByVal Logo() As Byte, ByVal MinGewichtBeiEuropalette As Double) As PartnerRow
                Dim rowPartnerRow As PartnerRow = CType(Me.NewRow,PartnerRow)
                ' Nothing in an ItemArray slot keeps that column's default, so ID takes the next
                ' auto-increment value. Example: three calls on an empty table give IDs 1, 2 and
                ' 3. A Nothing Logo stays DBNull because Logo has no default.
                Dim columnValuesArray() As Object = New Object() {Nothing, PartnerName, Logo, MinGewichtBeiEuropalette}
                ' Assigning ItemArray writes the four values in the order ID, PartnerName, Logo,
                ' MinGewichtBeiEuropalette, which is the order InitClass added the columns.
                rowPartnerRow.ItemArray = columnValuesArray
                ' The row stays detached until this Add. After it, the row counts in Count and
                ' raises the changing and changed events with action Add.
                Me.Rows.Add(rowPartnerRow)
                Return rowPartnerRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                ' This enumerates the rows as Object, so callers cast each one to PartnerRow.
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base clone is built through CreateInstance. InitVars then looks the columns
                ' up in the clone, so its fields point at the clone's columns.
                Dim cln As PartnerDataTable = CType(MyBase.Clone,PartnerDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone builds its new table through this method, so it gets a
                ' PartnerDataTable that the cast in Clone accepts. Returning a plain DataTable
                ' here would make that cast throw.
                Return New PartnerDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are found by name, so every name here has to match the one used in
                ' InitClass. A mismatch leaves the field Nothing, and the matching column accessor
                ' then returns Nothing.
                Me.columnID = MyBase.Columns("ID")
                Me.columnPartnerName = MyBase.Columns("PartnerName")
                Me.columnLogo = MyBase.Columns("Logo")
                Me.columnMinGewichtBeiEuropalette = MyBase.Columns("MinGewichtBeiEuropalette")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Adds fixes the ItemArray positions that AddPartnerRow relies
                ' on: ID 0, PartnerName 1, Logo 2, MinGewichtBeiEuropalette 3. MappingType.Element
                ' writes each column as a child element in XML.
                Me.columnID = New DataColumn("ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.columnPartnerName = New DataColumn("PartnerName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPartnerName)
                ' Logo holds raw bytes. DataSet XML writes such a column as base64 text and reads
                ' it back into a Byte array.
                Me.columnLogo = New DataColumn("Logo", GetType(Byte()), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLogo)
                Me.columnMinGewichtBeiEuropalette = New DataColumn("MinGewichtBeiEuropalette", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMinGewichtBeiEuropalette)
                ' IDs start at 1 and rise by the default step of 1 for each row added. They are
                ' never reused after a row is removed.
                Me.columnID.AutoIncrement = true
                Me.columnID.AutoIncrementSeed = 1
                ' A row added without setting this column stores 0, not DBNull.
                Me.columnMinGewichtBeiEuropalette.DefaultValue = CType(0,Double)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function NewPartnerRow() As PartnerRow
                ' Creates a detached row with the column defaults already in place. It joins the
                ' table only through AddPartnerRow or Rows.Add, and an unused row needs no
                ' removal.
                Return CType(Me.NewRow,PartnerRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this override, which is why every row of this table is a
                ' PartnerRow and why the casts in Item, NewPartnerRow and the event overrides
                ' hold.
                Return New PartnerRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row type to use when it builds arrays of rows for
                ' this table.
                Return GetType(PartnerRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The base handler runs first. The typed event args are created only when a
                ' handler is attached, and the cast always holds because NewRowFromBuilder creates
                ' PartnerRow instances.
                If (Not (Me.PartnerRowChangedEvent) Is Nothing) Then
                    RaiseEvent PartnerRowChanged(Me, New PartnerRowChangeEvent(CType(e.Row,PartnerRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' A handler that throws here cancels the change, because the exception reaches the
                ' code that changed the row before the change is committed.
                MyBase.OnRowChanging(e)
                If (Not (Me.PartnerRowChangingEvent) Is Nothing) Then
                    RaiseEvent PartnerRowChanging(Me, New PartnerRowChangeEvent(CType(e.Row,PartnerRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' The row in e is already deleted. Handlers reading its current values get
                ' DeletedRowInaccessibleException, so only original values can be read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.PartnerRowDeletedEvent) Is Nothing) Then
                    RaiseEvent PartnerRowDeleted(Me, New PartnerRowChangeEvent(CType(e.Row,PartnerRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' This event fires while the row still holds its current values, so its handlers
                ' can read them, unlike those of PartnerRowDeleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.PartnerRowDeletingEvent) Is Nothing) Then
                    RaiseEvent PartnerRowDeleting(Me, New PartnerRowChangeEvent(CType(e.Row,PartnerRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub RemovePartnerRow(ByVal row As PartnerRow)
                ' Rows.Remove takes the row out of the table at once, unlike row.Delete. The
                ' removed row never shows up as deleted in GetChanges.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' Acts as the schema provider for a single table. The returned type allows an
                ' optional inline schema followed by diffgram data, and its two fixed attributes
                ' name the dataset namespace and this table's class.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' This instance exists only to supply Namespace and the serialized schema. Its
                ' tables stay empty.
                Dim ds As dsPreisliste = New dsPreisliste()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' The first wildcard admits any number of XML Schema elements, from none to
                ' unbounded (Decimal.MaxValue), so an inline schema may precede the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue here stands for maxOccurs unbounded.
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates a matched element only where a schema for it is known
                ' and skips it otherwise.
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                ' The second wildcard requires at least one element in the diffgram namespace,
                ' which is where DataSet XML carries the rows themselves.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The attribute is fixed to the dataset namespace, the same value that
                ' GetTypedDataSetSchema uses for its wildcard.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This fixed string must equal the class name. Renaming PartnerDataTable without
                ' changing it breaks the schema's link to the type.
                attribute2.FixedValue = "PartnerDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' GetSchemaSerializable produces this schema afresh on each call, so it always
                ' reflects the tables built by InitClass.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' The dataset schema is written out once into s1 and checked against every schema
                ' xs already holds for the same target namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 holds the dataset schema once it is written. s2 is reused for each
                    ' candidate schema already in xs.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' The enumeration covers only the schemas that xs holds under the
                        ' dataset's target namespace.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Clearing s2 first matters because it is reused for every candidate:
                            ' leftover bytes from a longer earlier schema would keep its length
                            ' and spoil the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only schemas whose written form has the same length are compared
                            ' byte by byte. Any other length is rejected without reading.
                            If (s1.Length = s2.Length) Then
                                ' Write left both streams positioned at their end, so they are
                                ' rewound before comparing.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams advance in step, one byte each per pass, while the
                                ' bytes agree. Each ReadByte call consumes a byte even when the
                                ' comparison fails.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match. Returning here
                                ' leaves xs unchanged, so the dataset schema is not added a second
                                ' time for the same target namespace.
                                If (s1.Position = s1.Length) Then
                                    ' Example: if xs holds two schemas for this namespace and only
                                    ' the second writes out to the same bytes as s1, the first
                                    ' fails the comparison, the second reaches this Return, and
                                    ' the set stays as it was.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' This runs on the early Return inside the loop too, so both streams are
                        ' closed on every exit path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when xs holds no schema for this namespace or none of them
                ' matched. xs then receives the dataset schema.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class ZonenlisteDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Bound by InitClass and rebound by InitVars. The seven fields match the seven columns
            ''' in ItemArray order.
            ''' </summary>
            Private columnID As DataColumn
            
            Private columnPLZ As DataColumn
            
            Private columnPLZ_Bis As DataColumn
            
            Private columnOrt As DataColumn
            
            ''' <summary>
            ''' PartnerID is a plain Integer column. No relation in this dataset ties it to
            ''' Partner.ID, so a value with no matching partner row is accepted.
            ''' </summary>
            Private columnPartnerID As DataColumn
            
            Private columnZone As DataColumn
            
            Private columnLaufzeitOption As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' TableName is set before InitClass. BeginInit and EndInit bracket the column
                ' setup so it completes as one initialization.
                Me.TableName = "Zonenliste"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Settings are copied only where the source table differs from its DataSet, so
                ' otherwise the new table follows the dataset's own value. table.DataSet must not
                ' be Nothing, or this line throws.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString.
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
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                ' This path does not run InitClass: the base constructor restores the columns from
                ' the serialized data, and InitVars then binds the fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached field, which is Nothing if InitVars found no column of that name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property IDColumn() As DataColumn
                Get
                    Return Me.columnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property PLZColumn() As DataColumn
                Get
                    Return Me.columnPLZ
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property PLZ_BisColumn() As DataColumn
                Get
                    Return Me.columnPLZ_Bis
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property OrtColumn() As DataColumn
                Get
                    Return Me.columnOrt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property PartnerIDColumn() As DataColumn
                Get
                    Return Me.columnPartnerID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ZoneColumn() As DataColumn
                Get
                    Return Me.columnZone
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property LaufzeitOptionColumn() As DataColumn
                Get
                    Return Me.columnLaufzeitOption
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) hides this property from designers. It counts every entry of Rows,
            ''' deleted ones included until AcceptChanges.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As ZonenlisteRow
                Get
                    ' Throws for an index outside 0 to Count minus 1.
                    Return CType(Me.Rows(index),ZonenlisteRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Handlers of the four Zonenliste events receive a ZonenlisteRowChangeEvent that
            ''' carries the row, already typed as ZonenlisteRow, and the action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event ZonenlisteRowChanging As ZonenlisteRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event ZonenlisteRowChanged As ZonenlisteRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event ZonenlisteRowDeleting As ZonenlisteRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event ZonenlisteRowDeleted As ZonenlisteRowChangeEventHandler
            
            ''' <summary>
            ''' Takes a row built and filled by the caller, such as one from NewRow with PLZ set. A
            ''' row that already belongs to a table throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Sub AddZonenlisteRow(ByVal row As ZonenlisteRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Function AddZonenlisteRow(ByVal PLZ As Integer, ByVal PLZ_Bis As Integer, ByVal Ort As String, ByVal PartnerID As Integer, ByVal Zone As String, ByVal LaufzeitOption As Integer) As ZonenlisteRow
                Dim rowZonenlisteRow As ZonenlisteRow = CType(Me.NewRow,ZonenlisteRow)
                ' ID is left to auto-increment. Passing Nothing for Ort or Zone stores "" from
                ' their defaults, not DBNull. PLZ, PLZ_Bis and PartnerID are typed Integer, so
                ' they can never arrive null.
                Dim columnValuesArray() As Object = New Object() {Nothing, PLZ, PLZ_Bis, Ort, PartnerID, Zone, LaufzeitOption}
                ' The slots follow InitClass. Example: AddZonenlisteRow(1000, 1999, Ort, 3, Zone,
                ' 2) places 1000 in PLZ, 1999 in PLZ_Bis, 3 in PartnerID and 2 in LaufzeitOption,
                ' leaving slot 0 for the auto-increment ID.
                rowZonenlisteRow.ItemArray = columnValuesArray
                ' Rows.Add enforces the AllowDBNull rules set in InitClass and throws if a row
                ' breaks them.
                Me.Rows.Add(rowZonenlisteRow)
                Return rowZonenlisteRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                ' Yields the rows as Object in Rows order, deleted ones included. A For Each
                ' therefore needs a cast to ZonenlisteRow, plus a RowState check where deleted
                ' rows matter.
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' InitVars rebinds the column fields to the clone's own columns, not to this
                ' table's.
                Dim cln As ZonenlisteDataTable = CType(MyBase.Clone,ZonenlisteDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets the base Clone create a ZonenlisteDataTable, which the cast in Clone
                ' depends on.
                Return New ZonenlisteDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub InitVars()
                ' The names must stay identical to those given in InitClass. A missing name leaves
                ' the field Nothing without raising an error.
                Me.columnID = MyBase.Columns("ID")
                Me.columnPLZ = MyBase.Columns("PLZ")
                Me.columnPLZ_Bis = MyBase.Columns("PLZ_Bis")
                Me.columnOrt = MyBase.Columns("Ort")
                Me.columnPartnerID = MyBase.Columns("PartnerID")
                Me.columnZone = MyBase.Columns("Zone")
                Me.columnLaufzeitOption = MyBase.Columns("LaufzeitOption")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Adds fixes the ItemArray slots: ID 0, PLZ 1, PLZ_Bis 2, Ort 3,
                ' PartnerID 4, Zone 5, LaufzeitOption 6.
                Me.columnID = New DataColumn("ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.columnPLZ = New DataColumn("PLZ", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPLZ)
                Me.columnPLZ_Bis = New DataColumn("PLZ_Bis", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPLZ_Bis)
                Me.columnOrt = New DataColumn("Ort", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOrt)
                Me.columnPartnerID = New DataColumn("PartnerID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPartnerID)
                Me.columnZone = New DataColumn("Zone", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnZone)
                Me.columnLaufzeitOption = New DataColumn("LaufzeitOption", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLaufzeitOption)
                ' IDs count up from 1 by one per added row, the same as in the Partner table.
                Me.columnID.AutoIncrement = true
                Me.columnID.AutoIncrementSeed = 1
                ' ID, PLZ, PLZ_Bis and PartnerID reject DBNull. PLZ, PLZ_Bis and PartnerID fall
                ' back to 0 when a row is added without setting them.
                Me.columnID.AllowDBNull = false
                Me.columnPLZ.AllowDBNull = false
                Me.columnPLZ.DefaultValue = CType(0,Integer)
                Me.columnPLZ_Bis.AllowDBNull = false
                Me.columnPLZ_Bis.DefaultValue = CType(0,Integer)
                ' Ort and Zone default to "" but still accept DBNull when it is set explicitly.
                ' LaufzeitOption has no default and accepts DBNull.
                Me.columnOrt.DefaultValue = CType("",String)
                Me.columnPartnerID.AllowDBNull = false
                Me.columnPartnerID.DefaultValue = CType(0,Integer)
                Me.columnZone.DefaultValue = CType("",String)
            End Sub
            
        End Class
        
        ''' <summary>
        ''' Typed row of the Properties table. Each property reads or writes one column through the
        ''' column accessors of PropertiesDataTable and turns a DBNull read into
        ''' StrongTypingException.
        ''' </summary>
        Public Class PropertiesRow
            Inherits DataRow
            
            ''' <summary>
            ''' Cached at construction, so each property reaches its column without casting Table
            ''' again.
            ''' </summary>
            Private tableProperties As PropertiesDataTable
            
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast assumes the row belongs to a PropertiesDataTable. A row of any other
                ' table type would throw InvalidCastException here.
                Me.tableProperties = CType(Me.Table,PropertiesDataTable)
            End Sub
            
            Public Property SystemOwner() As Integer
                Get
                    Try 
                        ' A DBNull value fails the Integer cast with InvalidCastException. That is
                        ' rethrown as StrongTypingException, which carries the column name and the
                        ' original exception.
                        Return CType(Me(Me.tableProperties.SystemOwnerColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SystemOwner' in table 'Properties' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter takes an Integer, so it cannot write DBNull. Clearing the column
                    ' means assigning DBNull.Value through the row indexer.
                    Me(Me.tableProperties.SystemOwnerColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Version is read the same way as SystemOwner. Of the three columns only Version has
            ''' an IsNull helper here, so callers test the other two with IsNull on the column.
            ''' </summary>
            Public Property Version() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableProperties.VersionColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Version' in table 'Properties' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProperties.VersionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The value is converted to Date, and DBNull fails the same way as in the Integer
            ''' columns.
            ''' </summary>
            Public Property LastUpdate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableProperties.LastUpdateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LastUpdate' in table 'Properties' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableProperties.LastUpdateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True when Version holds DBNull. Checking this first lets callers avoid the
            ''' StrongTypingException the getter would throw.
            ''' </summary>
            Public Function IsVersionNull() As Boolean
                Return Me.IsNull(Me.tableProperties.VersionColumn)
            End Function
        End Class
        
        ''' <summary>
        ''' Typed row of PLZListe, with one property each for ID, PLZ, Ort and Bundesland. Each
        ''' getter throws StrongTypingException when its column holds DBNull.
        ''' </summary>
        Public Class PLZListeRow
            Inherits DataRow
            
            Private tablePLZListe As PLZListeDataTable
            
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablePLZListe = CType(Me.Table,PLZListeDataTable)
            End Sub
            
            Public Property ID() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablePLZListe.IDColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ID' in table 'PLZListe' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePLZListe.IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PLZ is a String here, while Zonenliste stores PLZ and PLZ_Bis as Integer. Matching
            ''' the two needs a conversion, and a String keeps the leading zeros that an Integer
            ''' drops.
            ''' </summary>
            Public Property PLZ() As String
                Get
                    Try 
                        ' Converting DBNull to String fails as well, so an empty column throws
                        ' StrongTypingException instead of returning Nothing or "".
                        Return CType(Me(Me.tablePLZListe.PLZColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PLZ' in table 'PLZListe' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePLZListe.PLZColumn) = value
                End Set
            End Property
            
            Public Property Ort() As String
                Get
                    Try 
                        Return CType(Me(Me.tablePLZListe.OrtColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Ort' in table 'PLZListe' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePLZListe.OrtColumn) = value
                End Set
            End Property
            
            Public Property Bundesland() As String
                Get
                    Try 
                        Return CType(Me(Me.tablePLZListe.BundeslandColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Bundesland' in table 'PLZListe' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePLZListe.BundeslandColumn) = value
                End Set
            End Property
        End Class
        
        ''' <summary>
        ''' Typed row of Laufzeit, holding PLZ as String and Lieferzeit as Integer. Both getters
        ''' throw StrongTypingException on DBNull.
        ''' </summary>
        Public Class LaufzeitRow
            Inherits DataRow
            
            Private tableLaufzeit As LaufzeitDataTable
            
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tableLaufzeit = CType(Me.Table,LaufzeitDataTable)
            End Sub
            
            Public Property PLZ() As String
                Get
                    Try 
                        Return CType(Me(Me.tableLaufzeit.PLZColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PLZ' in table 'Laufzeit' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLaufzeit.PLZColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A DBNull Lieferzeit cannot become an Integer, so reading it throws rather than
            ''' returning 0.
            ''' </summary>
            Public Property Lieferzeit() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableLaufzeit.LieferzeitColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Lieferzeit' in table 'Laufzeit' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableLaufzeit.LieferzeitColumn) = value
                End Set
            End Property
        End Class
        
        ''' <summary>
        ''' Row event argument class
        ''' </summary>
        Public MustInherit Class RowChangeEvent(Of TRow As DataRow)
            Inherits EventArgs
            
            ''' <summary>
            ''' The row and the action are set once by the constructor and are read-only afterwards.
            ''' </summary>
            Private eventRow As TRow
            
            Private eventAction As DataRowAction
            
            ''' <summary>
            ''' The constructor is Protected and the class is MustInherit, so instances come only
            ''' from the per-table subclasses below, which fix TRow to their own row type.
            ''' </summary>
            Protected Sub New(ByVal row As TRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            ''' <summary>
            ''' The property is typed as TRow, so a handler gets, for example, a PartnerRow without
            ''' casting.
            ''' </summary>
            Public ReadOnly Property Row() As TRow
                Get
                    Return Me.eventRow
                End Get
            End Property
            
            ''' <summary>
            ''' This is the DataRowAction from the base table event, for example Add for a newly
            ''' added row or Change for an edited one.
            ''' </summary>
            Public ReadOnly Property Action() As DataRowAction
                Get
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        ''' <summary>
        ''' Typed argument for the four Partner row events. It only passes the row and the action on
        ''' to RowChangeEvent.
        ''' </summary>
        Public Class PartnerRowChangeEvent
            Inherits RowChangeEvent(Of PartnerRow)
            Public Sub New(ByVal row As PartnerRow, ByVal action As DataRowAction)
                MyBase.New(row, action)
            End Sub
        End Class
        
        ''' <summary>
        ''' The same pattern for ZonenlisteRow. Each of the eight subclasses differs only in its row
        ''' type.
        ''' </summary>
        Public Class ZonenlisteRowChangeEvent
            Inherits RowChangeEvent(Of ZonenlisteRow)
            Public Sub New(ByVal row As ZonenlisteRow, ByVal action As DataRowAction)
                MyBase.New(row, action)
            End Sub
        End Class
        
        Public Class FormelklasseRowChangeEvent
            Inherits RowChangeEvent(Of FormelklasseRow)
            Public Sub New(ByVal row As FormelklasseRow, ByVal action As DataRowAction)
                MyBase.New(row, action)
            End Sub
        End Class
        
        Public Class PreislisteRowChangeEvent
            Inherits RowChangeEvent(Of PreislisteRow)
            Public Sub New(ByVal row As PreislisteRow, ByVal action As DataRowAction)
                MyBase.New(row, action)
            End Sub
        End Class
        
        Public Class PaketRowChangeEvent
            Inherits RowChangeEvent(Of PaketRow)
            Public Sub New(ByVal row As PaketRow, ByVal action As DataRowAction)
                MyBase.New(row, action)
            End Sub
        End Class
        
        Public Class PropertiesRowChangeEvent
            Inherits RowChangeEvent(Of PropertiesRow)
            Public Sub New(ByVal row As PropertiesRow, ByVal action As DataRowAction)
                MyBase.New(row, action)
            End Sub
        End Class
        
        Public Class PLZListeRowChangeEvent
            Inherits RowChangeEvent(Of PLZListeRow)
            Public Sub New(ByVal row As PLZListeRow, ByVal action As DataRowAction)
                MyBase.New(row, action)
            End Sub
        End Class
        
        Public Class LaufzeitRowChangeEvent
            Inherits RowChangeEvent(Of LaufzeitRow)
            Public Sub New(ByVal row As LaufzeitRow, ByVal action As DataRowAction)
                MyBase.New(row, action)
            End Sub
        End Class
        
    End Class
    
End Namespace
