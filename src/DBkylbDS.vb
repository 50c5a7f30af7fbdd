''' <summary>
''' Holds one table, fysikaliskadata, in a typed DataSet: each row has an auto-numbered Integer key
''' PostKey, a string Vara of at most 20 characters and seven Double columns. Every load path (new
''' instance, deserialization, XML read, clone) first builds or restores the table and then calls
''' InitVars, which rebinds the cached table field and, through the table's own InitVars, its cached
''' column fields. Typed rows come from the table's NewRowFromBuilder, and their properties read
''' values through the table's column properties. Both schema provider functions add the dataset
''' schema to a caller's schema set only when no byte-identical schema is already in it.
''' </summary>
<Serializable(), System.ComponentModel.ToolboxItem(True), System.ComponentModel.DesignerCategory("code"), System.Xml.Serialization.XmlSchemaProvider("GetTypedDataSetSchema"), System.Xml.Serialization.XmlRoot("DBkylbDS"), System.ComponentModel.Design.HelpKeyword("vs.data.DataSet")> _
Public Class DBkylbDS
    Inherits DataSet

    ''' <summary>
    ''' Cached reference to the table inside MyBase.Tables, set by InitClass and reset by InitVars;
    ''' it becomes Nothing once the table is removed or when a loaded schema has no table by that
    ''' name.
    ''' </summary>
    Private tablefysikaliskadata As fysikaliskadataDataTable

    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode; it starts as IncludeSchema, and
    ''' InitClass sets it to the same value again.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        ' InitClass runs between BeginInit and EndInit, so the table is added as part of a single
        ' initialization.
        Me.BeginInit()
        Me.InitClass()
        ' The handler is attached only after InitClass, so adding the table does not reach
        ' SchemaChanged; it reacts only to removals anyway.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' Passing False keeps the base constructor from building the schema, which leaves the
        ' schema and the data to the two branches below.
        MyBase.New(info, context, False)
        ' In the binary case the base has already restored the tables, and the table's own
        ' serialization constructor has bound its columns, so InitVars(False) only rebinds the
        ' table field.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
        Else
            ' In the XML case the schema arrives as a string stored under the name "XmlSchema".
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
            ' With IncludeSchema the schema is first read into a plain DataSet, so the typed table
            ' can be built from it and the other settings copied over before Merge brings in the
            ' structure.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As DataSet = New DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                ' If the incoming schema has no fysikaliskadata table, no typed table is added,
                ' and InitVars later leaves the table field as Nothing.
                If (Not (ds.Tables("fysikaliskadata")) Is Nothing) Then
                    ' The copy constructor copies only table-level settings such as name, prefix
                    ' and capacity, so the new typed table starts with no columns.
                    MyBase.Tables.Add(New fysikaliskadataDataTable(ds.Tables("fysikaliskadata")))
                End If
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' MissingSchemaAction.Add makes Merge create every column the typed table lacks,
                ' which here is all of them, along with any other tables in the schema.
                Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
                ' InitVars must follow Merge, because only now do the columns exist for the cached
                ' fields to bind to.
                Me.InitVars()
            Else
                ' Otherwise the schema string is read straight into this dataset.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is loaded only after the schema is in place, because rows need the columns
            ' to exist.
            Me.GetSerializationData(info, context)
            ' The handlers are attached last, so the table changes made during loading do not
            ' reach SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property fysikaliskadata() As fysikaliskadataDataTable
        Get
            ' Can return Nothing when the table has been removed or a loaded schema did not
            ' contain it.
            Return Me.tablefysikaliskadata
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), System.ComponentModel.BrowsableAttribute(True), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(value As System.Data.SchemaSerializationMode)
            ' Any mode is stored as given, and Clone copies it to the clone.
            Me._schemaSerializationMode = value
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            ' Shadows only to add Hidden designer visibility; it returns the same collection as
            ' MyBase.Tables.
            Return MyBase.Tables
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            ' Like Tables, this returns the base collection unchanged and only hides it from
            ' designer serialization.
            Return MyBase.Relations
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Builds this type's schema through the same InitClass as the public constructor, but
        ' without attaching the SchemaChanged handlers.
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As DataSet
        ' InitVars rebinds the clone's cached table and column fields to the clone's own objects,
        ' and the mode is copied by hand because it lives in a private field.
        Dim cln As DBkylbDS = CType(MyBase.Clone, DBkylbDS)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the Tables and Relations collections from being persisted as
        ' designer content.
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        ' The IncludeSchema branch follows the same steps as the XML path of the serialization
        ' constructor, but reads the data together with the schema from the reader.
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the existing tables; that removal fires SchemaChanged, which sets the
            ' table field to Nothing until InitVars runs at the end of this branch.
            Me.Reset()
            Dim ds As DataSet = New DataSet()
            ' A plain DataSet takes the XML first, so the typed table below can be built from the
            ' table read into it.
            ds.ReadXml(reader)
            If (Not (ds.Tables("fysikaliskadata")) Is Nothing) Then
                MyBase.Tables.Add(New fysikaliskadataDataTable(ds.Tables("fysikaliskadata")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' As in the serialization constructor, Merge adds the columns and brings the rows into
            ' the typed table.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' Without an embedded schema the XML is read into the existing typed table, and
            ' InitVars then rebinds the fields in case the read changed the tables.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' The schema is written to memory and parsed back, because the base only provides a writer
        ' and this override must return an XmlSchema object.
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream is rewound so the reader starts at the first byte the writer produced.
        stream.Position = 0
        ' With no validation handler, an error in the schema makes Read throw instead of returning
        ' a partial schema.
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        ' The parameterless overload always rebinds the table's column fields as well.
        Me.InitVars(True)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A missing table gives Nothing; a table under this name that is not the typed class makes
        ' the cast throw InvalidCastException.
        Me.tablefysikaliskadata = CType(MyBase.Tables("fysikaliskadata"), fysikaliskadataDataTable)
        ' False is passed only where the table's own constructor has already bound its columns.
        If (initTable = True) Then
            If (Not (Me.tablefysikaliskadata) Is Nothing) Then
                Me.tablefysikaliskadata.InitVars()
            End If
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        ' Both the public constructor and InitializeDerivedDataSet go through this method, so the
        ' name, namespace, constraint enforcement and single table are set the same way each time.
        Me.DataSetName = "DBkylbDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DBkylbDS1.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablefysikaliskadata = New fysikaliskadataDataTable()
        MyBase.Tables.Add(Me.tablefysikaliskadata)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializefysikaliskadata() As Boolean
        ' Returns False, so the fysikaliskadata property is not persisted by the designer.
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter: removing the table must clear the cached field, while additions
        ' are followed by an explicit InitVars at the end of each load path.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance provides the namespace and the schema text that callers of this
        ' provider receive.
        Dim ds As DBkylbDS = New DBkylbDS()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        ' The returned type is a sequence holding one wildcard element restricted to the dataset's
        ' namespace.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Before adding, the code looks for an identical schema already stored under the same
        ' target namespace, so repeated calls do not register it twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' The new schema is written once to s1; each existing candidate is then written to
                ' s2 and compared with it.
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 so it can be reused for each candidate.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different lengths are skipped without reading any bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        ' The loop stops at the first pair of bytes that differ or at the end of
                        ' s1; for example, two 1200-byte schemas that differ at byte 40 stop with
                        ' Position 41, so that candidate does not match.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        ' Only a full run to the end of s1 counts as a match.
                        If (s1.Position = s1.Length) Then
                            ' On a match the existing schema is kept and xs.Add is skipped.
                            Return type
                        End If
                    End If

                Loop
            Finally
                ' Finally closes both streams on the early return as well as on an exception.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' Reached when no schema with this target namespace exists yet or no candidate matched
        ' byte for byte.
        xs.Add(dsSchema)
        Return type
    End Function

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Delegate Sub fysikaliskadataRowChangeEventHandler(ByVal sender As Object, ByVal e As fysikaliskadataRowChangeEvent)

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(), System.Xml.Serialization.XmlSchemaProvider("GetTypedTableSchema")> _
    Public Class fysikaliskadataDataTable
        Inherits TypedTableBase(Of fysikaliskadataRow)

        ''' <summary>
        ''' Column references cached by InitClass or InitVars; the Column properties return them,
        ''' and the row class reads every value through them.
        ''' </summary>
        Private columnPostKey As DataColumn

        Private columnVara As DataColumn

        Private columnCpkyl As DataColumn

        Private columnCplat As DataColumn

        Private columnCpfrys As DataColumn

        Private columnFrysp As DataColumn

        Private columnDensi As DataColumn

        Private columnVatten As DataColumn

        Private columnMogning As DataColumn

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            ' The name is set before InitClass so the table is complete before it is added to a
            ' dataset.
            Me.TableName = "fysikaliskadata"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table's value
            ' differs from its dataset's, so otherwise this table keeps whatever it would inherit.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base restores the columns from the serialized data, and InitVars then binds the
            ' cached fields to them.
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PostKeyColumn() As DataColumn
            Get
                Return Me.columnPostKey
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property VaraColumn() As DataColumn
            Get
                Return Me.columnVara
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CpkylColumn() As DataColumn
            Get
                Return Me.columnCpkyl
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CplatColumn() As DataColumn
            Get
                Return Me.columnCplat
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CpfrysColumn() As DataColumn
            Get
                Return Me.columnCpfrys
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FryspColumn() As DataColumn
            Get
                Return Me.columnFrysp
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DensiColumn() As DataColumn
            Get
                Return Me.columnDensi
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property VattenColumn() As DataColumn
            Get
                Return Me.columnVatten
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MogningColumn() As DataColumn
            Get
                Return Me.columnMogning
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count also counts rows that are marked deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As fysikaliskadataRow
            Get
                ' The cast is always valid because NewRowFromBuilder makes every row in this table
                ' a fysikaliskadataRow; an out-of-range index throws from Rows.
                Return CType(Me.Rows(index), fysikaliskadataRow)
            End Get
        End Property

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event fysikaliskadataRowChanging As fysikaliskadataRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event fysikaliskadataRowChanged As fysikaliskadataRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event fysikaliskadataRowDeleting As fysikaliskadataRowChangeEventHandler

        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event fysikaliskadataRowDeleted As fysikaliskadataRowChangeEventHandler

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddfysikaliskadataRow(ByVal row As fysikaliskadataRow)
            ' The row must have been created by this table, for example by NewfysikaliskadataRow;
            ' otherwise Rows.Add throws.
            Me.Rows.Add(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddfysikaliskadataRow(ByVal Vara As String, ByVal Cpkyl As Double, ByVal Cplat As Double, ByVal Cpfrys As Double, ByVal Frysp As Double, ByVal Densi As Double, ByVal Vatten As Double, ByVal Mogning As Double) As fysikaliskadataRow
            Dim rowfysikaliskadataRow As fysikaliskadataRow = CType(Me.NewRow, fysikaliskadataRow)
            ' Slot 0 is left as Nothing so PostKey takes the next auto-increment value; the other
            ' values must follow the column order set in InitClass.
            Dim columnValuesArray() As Object = New Object() {Nothing, Vara, Cpkyl, Cplat, Cpfrys, Frysp, Densi, Vatten, Mogning}
            ' The MaxLength check on Vara applies here, so a Vara of more than 20 characters
            ' throws before the row is added.
            rowfysikaliskadataRow.ItemArray = columnValuesArray
            ' Adding enforces the unique PostKey constraint; a row that breaks it is not added and
            ' an exception is thrown.
            Me.Rows.Add(rowfysikaliskadataRow)
            Return rowfysikaliskadataRow
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByPostKey(ByVal PostKey As Integer) As fysikaliskadataRow
            ' Find searches the primary key set in InitClass and returns Nothing when no row has
            ' that PostKey.
            Return CType(Me.Rows.Find(New Object() {PostKey}), fysikaliskadataRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As DataTable
            ' The clone's column fields are rebound so they point at the clone's own columns, not
            ' at this table's.
            Dim cln As fysikaliskadataDataTable = CType(MyBase.Clone, fysikaliskadataDataTable)
            cln.InitVars()
            Return cln
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base uses this to create empty tables of the typed class, for example when
            ' cloning.
            Return New fysikaliskadataDataTable()
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            ' Columns are looked up by name, so a missing column leaves its field Nothing and any
            ' row property that uses it then fails.
            Me.columnPostKey = MyBase.Columns("PostKey")
            Me.columnVara = MyBase.Columns("Vara")
            Me.columnCpkyl = MyBase.Columns("Cpkyl")
            Me.columnCplat = MyBase.Columns("Cplat")
            Me.columnCpfrys = MyBase.Columns("Cpfrys")
            Me.columnFrysp = MyBase.Columns("Frysp")
            Me.columnDensi = MyBase.Columns("Densi")
            Me.columnVatten = MyBase.Columns("Vatten")
            Me.columnMogning = MyBase.Columns("Mogning")
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            ' Column order is fixed here; the array in AddfysikaliskadataRow depends on it.
            Me.columnPostKey = New DataColumn("PostKey", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostKey)
            Me.columnVara = New DataColumn("Vara", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVara)
            Me.columnCpkyl = New DataColumn("Cpkyl", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpkyl)
            Me.columnCplat = New DataColumn("Cplat", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCplat)
            Me.columnCpfrys = New DataColumn("Cpfrys", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpfrys)
            Me.columnFrysp = New DataColumn("Frysp", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrysp)
            Me.columnDensi = New DataColumn("Densi", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDensi)
            Me.columnVatten = New DataColumn("Vatten", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVatten)
            Me.columnMogning = New DataColumn("Mogning", GetType(System.Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMogning)
            ' The True argument makes this unique constraint on PostKey the table's primary key,
            ' which FindByPostKey relies on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnPostKey}, True))
            Me.columnPostKey.AutoIncrement = True
            ' Seed and step of -1 make added rows count down as -1, -2, -3 and so on, which keeps
            ' them apart from any non-negative PostKey values in the table.
            Me.columnPostKey.AutoIncrementSeed = -1
            Me.columnPostKey.AutoIncrementStep = -1
            Me.columnPostKey.AllowDBNull = False
            Me.columnPostKey.Unique = True
            ' Vara holds at most 20 characters; a longer value throws ArgumentException when it is
            ' assigned.
            Me.columnVara.MaxLength = 20
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewfysikaliskadataRow() As fysikaliskadataRow
            ' The new row is detached until it is passed to AddfysikaliskadataRow.
            Return CType(Me.NewRow, fysikaliskadataRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base calls this for every row it creates, which is why all rows in the table are
            ' typed rows.
            Return New fysikaliskadataRow(builder)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As System.Type
            ' Reports the typed row class to the base table, so row arrays it builds use that
            ' type.
            Return GetType(fysikaliskadataRow)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handling runs first; the typed event is raised only when it has
            ' subscribers, each getting the row cast to the typed class and the same action.
            MyBase.OnRowChanged(e)
            If (Not (Me.fysikaliskadataRowChangedEvent) Is Nothing) Then
                RaiseEvent fysikaliskadataRowChanged(Me, New fysikaliskadataRowChangeEvent(CType(e.Row, fysikaliskadataRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged: base first, then the typed event with the row and
            ' action passed on.
            MyBase.OnRowChanging(e)
            If (Not (Me.fysikaliskadataRowChangingEvent) Is Nothing) Then
                RaiseEvent fysikaliskadataRowChanging(Me, New fysikaliskadataRowChangeEvent(CType(e.Row, fysikaliskadataRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Same pattern for deletion: base first, then the typed event for subscribers.
            MyBase.OnRowDeleted(e)
            If (Not (Me.fysikaliskadataRowDeletedEvent) Is Nothing) Then
                RaiseEvent fysikaliskadataRowDeleted(Me, New fysikaliskadataRowChangeEvent(CType(e.Row, fysikaliskadataRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Same pattern again: base handling, then the typed event for subscribers.
            MyBase.OnRowDeleting(e)
            If (Not (Me.fysikaliskadataRowDeletingEvent) Is Nothing) Then
                RaiseEvent fysikaliskadataRowDeleting(Me, New fysikaliskadataRowChangeEvent(CType(e.Row, fysikaliskadataRow), e.Action))
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemovefysikaliskadataRow(ByVal row As fysikaliskadataRow)
            ' Rows.Remove takes the row out of the collection at once, unlike DataRow.Delete,
            ' which only marks it as deleted.
            Me.Rows.Remove(row)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Schema type for the table alone: a sequence of a lax XML Schema wildcard and a
            ' required lax diffgram wildcard, with fixed attributes naming the dataset namespace
            ' and the table type.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DBkylbDS = New DBkylbDS()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded number of schema elements.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with no MaxOccurs set makes exactly one diffgram element required.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "fysikaliskadataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema added to the set is that of the whole dataset, taken from a fresh
            ' instance.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as in the dataset provider: lengths are compared first, then
            ' bytes.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Stops at the first pair of bytes that differ or at the end of s1, as
                            ' in the dataset provider.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                ' A matching schema is already in the set, so nothing is added.
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no stored schema matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class fysikaliskadataRow
        Inherits DataRow

        ''' <summary>
        ''' Typed table that owns this row, cached once in the constructor so each property reaches
        ''' its columns without casting.
        ''' </summary>
        Private tablefysikaliskadata As fysikaliskadataDataTable

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already tied the row to its table, so Me.Table is available and is
            ' always the typed table.
            Me.tablefysikaliskadata = CType(Me.Table, fysikaliskadataDataTable)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PostKey() As Integer
            Get
                ' No DBNull handling here; PostKey has AllowDBNull False and gets an
                ' auto-increment value when the row is created.
                Return CType(Me(Me.tablefysikaliskadata.PostKeyColumn), Integer)
            End Get
            Set(value As Integer)
                Me(Me.tablefysikaliskadata.PostKeyColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Vara() As String
            Get
                ' A DBNull value fails the cast with InvalidCastException, which is rethrown as
                ' StrongTypingException; callers should check IsVaraNull first.
                Try
                    Return CType(Me(Me.tablefysikaliskadata.VaraColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Vara' in table 'fysikaliskadata' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                ' Strings over 20 characters throw here because of the column's MaxLength.
                Me(Me.tablefysikaliskadata.VaraColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Cpkyl() As Double
            Get
                ' DBNull is turned into StrongTypingException in the same way as for Vara; check
                ' IsCpkylNull before reading.
                Try
                    Return CType(Me(Me.tablefysikaliskadata.CpkylColumn), Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Cpkyl' in table 'fysikaliskadata' is DBNull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tablefysikaliskadata.CpkylColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Cplat() As Double
            Get
                ' Same DBNull handling as Cpkyl.
                Try
                    Return CType(Me(Me.tablefysikaliskadata.CplatColumn), Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Cplat' in table 'fysikaliskadata' is DBNull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tablefysikaliskadata.CplatColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Cpfrys() As Double
            Get
                ' Same DBNull handling as Cpkyl.
                Try
                    Return CType(Me(Me.tablefysikaliskadata.CpfrysColumn), Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Cpfrys' in table 'fysikaliskadata' is DBNull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tablefysikaliskadata.CpfrysColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Frysp() As Double
            Get
                ' Same DBNull handling as Cpkyl.
                Try
                    Return CType(Me(Me.tablefysikaliskadata.FryspColumn), Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Frysp' in table 'fysikaliskadata' is DBNull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tablefysikaliskadata.FryspColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Densi() As Double
            Get
                ' Same DBNull handling as Cpkyl.
                Try
                    Return CType(Me(Me.tablefysikaliskadata.DensiColumn), Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Densi' in table 'fysikaliskadata' is DBNull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tablefysikaliskadata.DensiColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Vatten() As Double
            Get
                ' Same DBNull handling as Cpkyl.
                Try
                    Return CType(Me(Me.tablefysikaliskadata.VattenColumn), Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Vatten' in table 'fysikaliskadata' is DBNull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tablefysikaliskadata.VattenColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Mogning() As Double
            Get
                ' Same DBNull handling as Cpkyl; check IsMogningNull first.
                Try
                    Return CType(Me(Me.tablefysikaliskadata.MogningColumn), Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Mogning' in table 'fysikaliskadata' is DBNull.", e)
                End Try
            End Get
            Set(value As Double)
                Me(Me.tablefysikaliskadata.MogningColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsVaraNull() As Boolean
            ' Lets callers test for DBNull before using the Vara getter, which would otherwise
            ' throw.
            Return Me.IsNull(Me.tablefysikaliskadata.VaraColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetVaraNull()
            ' Convert.DBNull is DBNull.Value; after this the Vara getter throws until a value is
            ' set again.
            Me(Me.tablefysikaliskadata.VaraColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsCpkylNull() As Boolean
            ' Each IsXNull and SetXNull pair below works the same way on its own column.
            Return Me.IsNull(Me.tablefysikaliskadata.CpkylColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetCpkylNull()
            Me(Me.tablefysikaliskadata.CpkylColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsCplatNull() As Boolean
            Return Me.IsNull(Me.tablefysikaliskadata.CplatColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetCplatNull()
            Me(Me.tablefysikaliskadata.CplatColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsCpfrysNull() As Boolean
            Return Me.IsNull(Me.tablefysikaliskadata.CpfrysColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetCpfrysNull()
            Me(Me.tablefysikaliskadata.CpfrysColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFryspNull() As Boolean
            Return Me.IsNull(Me.tablefysikaliskadata.FryspColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFryspNull()
            Me(Me.tablefysikaliskadata.FryspColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDensiNull() As Boolean
            Return Me.IsNull(Me.tablefysikaliskadata.DensiColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDensiNull()
            Me(Me.tablefysikaliskadata.DensiColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsVattenNull() As Boolean
            Return Me.IsNull(Me.tablefysikaliskadata.VattenColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetVattenNull()
            Me(Me.tablefysikaliskadata.VattenColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsMogningNull() As Boolean
            Return Me.IsNull(Me.tablefysikaliskadata.MogningColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetMogningNull()
            ' After this, reading Mogning throws StrongTypingException until a new value is
            ' assigned.
            Me(Me.tablefysikaliskadata.MogningColumn) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Class fysikaliskadataRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Row and action are set once in the constructor and exposed read-only.
        ''' </summary>
        Private eventRow As fysikaliskadataRow

        Private eventAction As DataRowAction

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New(ByVal row As fysikaliskadataRow, ByVal action As DataRowAction)
            MyBase.New()
            ' The row is stored as given; the table's On... overrides pass the typed row taken
            ' from the base event arguments.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Row() As fysikaliskadataRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
