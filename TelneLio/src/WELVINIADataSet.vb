' Defines typed DataTable classes nested in WELVINIADataSet, each exposing named accessors for the
' Address, Parameter, Data, Unit, Scaler, Signed/Unsigned and Size columns, with
' WELVINIAAxis2ParametersDataTable adding an auto-numbered ID key. A new table runs InitClass
' between BeginInit and EndInit to build its columns. The deserialization constructor and Clone
' instead call InitVars, which rebinds the column fields by name to columns that already exist.
' Rows are created through NewRowFromBuilder, so they are always the typed row class, which lets
' the row-change overrides cast e.Row and re-raise typed events after the base handlers.
' GetTypedTableSchema supplies the XML schema used when a table is serialized by itself, and it
' adds the data set's schema to the caller's set at most once.
Option Strict Off
Option Explicit On

Partial Public Class WELVINIADataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class WELVINIAAxis2ParametersDataTable
        Inherits Global.System.Data.TypedTableBase(Of WELVINIAAxis2ParametersRow)
        
        ''' <summary>
        ''' Column fields are set by InitClass for a new table and by InitVars after deserialization
        ''' or cloning, and the public Column properties hand them back unchanged.
        ''' </summary>
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnParameter As Global.System.Data.DataColumn
        
        Private columnData As Global.System.Data.DataColumn
        
        Private columnUnit As Global.System.Data.DataColumn
        
        Private columnScaler As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Holds the column named Signed/Unsigned, and because a slash cannot appear in an
        ''' identifier, the field and its property carry a leading underscore instead.
        ''' </summary>
        Private _columnSigned_Unsigned As Global.System.Data.DataColumn
        
        Private columnSize As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ID is the table's primary key, auto-incrementing, non-null and unique, as InitClass sets
        ''' it up.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "WELVINIAAxis2Parameters"
            ' BeginInit and EndInit bracket InitClass so the columns and the ID constraint are
            ' built as one initialization of the table.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table that belongs to a data set, and
        ''' builds no columns itself. CaseSensitive, Locale and Namespace are assigned only when
        ''' they differ from the owning data set, because setting them explicitly would stop this
        ''' table from following the data set's value. table.DataSet must be set, since all three
        ''' comparisons read it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names through ToString, so two cultures that
            ' both print as en-US count as equal.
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
        ''' The base restores columns and rows from info, and then InitVars points the column fields
        ''' at those restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the DataColumn object itself, not a value, for use wherever
        ''' the DataTable API takes a column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParameterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParameter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ScalerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScaler
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _Signed_UnsignedColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSigned_Unsigned
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted that have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position from 0 to Count - 1, and an index outside that range throws
        ''' from Rows. The cast holds because NewRowFromBuilder creates each row as the typed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As WELVINIAAxis2ParametersRow
            Get
                Return CType(Me.Rows(index),WELVINIAAxis2ParametersRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These are typed counterparts of the DataTable row events, raised from the OnRow
        ''' overrides further down.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event WELVINIAAxis2ParametersRowChanging As WELVINIAAxis2ParametersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event WELVINIAAxis2ParametersRowChanged As WELVINIAAxis2ParametersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event WELVINIAAxis2ParametersRowDeleting As WELVINIAAxis2ParametersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event WELVINIAAxis2ParametersRowDeleted As WELVINIAAxis2ParametersRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewWELVINIAAxis2ParametersRow and must not already
        ''' belong to a table; Rows.Add then checks the ID constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddWELVINIAAxis2ParametersRow(ByVal row As WELVINIAAxis2ParametersRow)
            ' The row must come from this table's NewWELVINIAAxis2ParametersRow and must not already be
            ' attached to a table.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from values given in column order and appends it. The array order must
        ''' match the column order fixed in InitClass: Address, Parameter, Data, Unit, Scaler,
        ''' Signed/Unsigned, Size, ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddWELVINIAAxis2ParametersRow(ByVal Address As Integer, ByVal Parameter As String, ByVal Data As Object, ByVal Unit As String, ByVal Scaler As Integer, ByVal _Signed_Unsigned As String, ByVal Size As String) As WELVINIAAxis2ParametersRow
            ' NewRow goes through NewRowFromBuilder, so the cast succeeds, and the new row already
            ' holds the next auto-increment ID.
            Dim rowWELVINIAAxis2ParametersRow As WELVINIAAxis2ParametersRow = CType(Me.NewRow,WELVINIAAxis2ParametersRow)
            ' ID is passed as Nothing, and ItemArray skips Nothing entries, so the row keeps the
            ' ID that NewRow assigned, for example -1 for the first row and -2 for the second.
            Dim columnValuesArray() As Object = New Object() {Address, Parameter, Data, Unit, Scaler, _Signed_Unsigned, Size, Nothing}
            ' Assigning ItemArray converts each value to its column type, so a string over the
            ' 255-character MaxLength or a value that cannot convert throws here, before the row
            ' joins the table.
            rowWELVINIAAxis2ParametersRow.ItemArray = columnValuesArray
            ' Adding the row enforces the unique ID and raises the changing and changed events.
            Me.Rows.Add(rowWELVINIAAxis2ParametersRow)
            Return rowWELVINIAAxis2ParametersRow
        End Function
        
        ''' <summary>
        ''' Looks a row up by primary key through Rows.Find, which works because InitClass registers
        ''' Constraint1 as the primary key. It returns Nothing when no row has that ID. Locally
        ''' numbered IDs are negative, so FindByID(-1) returns the row that received -1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As WELVINIAAxis2ParametersRow
            Return CType(Me.Rows.Find(New Object() {ID}),WELVINIAAxis2ParametersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WELVINIAAxis2ParametersDataTable = CType(MyBase.Clone,WELVINIAAxis2ParametersDataTable)
            ' MyBase.Clone copies the schema into a new instance from CreateInstance, and InitVars
            ' then rebinds this type's column fields to the clone's own columns by name.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Clone and Copy call this so that copies stay typed as WELVINIAAxis2ParametersDataTable.
            Return New WELVINIAAxis2ParametersDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name, so these names must match InitClass exactly, including
        ''' Signed/Unsigned. A name with no matching column leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnParameter = MyBase.Columns("Parameter")
            Me.columnData = MyBase.Columns("Data")
            Me.columnUnit = MyBase.Columns("Unit")
            Me.columnScaler = MyBase.Columns("Scaler")
            Me._columnSigned_Unsigned = MyBase.Columns("Signed/Unsigned")
            Me.columnSize = MyBase.Columns("Size")
            Me.columnID = MyBase.Columns("ID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the order that the ItemArray in AddWELVINIAAxis2ParametersRow
            ' depends on. Data is typed Object, so it accepts a value of any type.
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnParameter = New Global.System.Data.DataColumn("Parameter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParameter)
            Me.columnData = New Global.System.Data.DataColumn("Data", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData)
            Me.columnUnit = New Global.System.Data.DataColumn("Unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit)
            Me.columnScaler = New Global.System.Data.DataColumn("Scaler", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScaler)
            Me._columnSigned_Unsigned = New Global.System.Data.DataColumn("Signed/Unsigned", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Extended properties record the field name and the user-facing column name for the
            ' Signed/Unsigned column, whose name cannot serve as an identifier.
            Me._columnSigned_Unsigned.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSigned_Unsigned")
            Me._columnSigned_Unsigned.ExtendedProperties.Add("Generator_UserColumnName", "Signed/Unsigned")
            MyBase.Columns.Add(Me._columnSigned_Unsigned)
            Me.columnSize = New Global.System.Data.DataColumn("Size", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSize)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            ' The final True makes Constraint1 the table's primary key on ID, which Rows.Find in
            ' FindByID requires.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' Each string column rejects values longer than 255 characters with an exception.
            Me.columnParameter.MaxLength = 255
            Me.columnUnit.MaxLength = 255
            Me._columnSigned_Unsigned.MaxLength = 255
            Me.columnSize.MaxLength = 255
            ' Seed -1 and step -1 number new rows -1, -2, -3 and so on, so locally numbered IDs
            ' never reach zero or positive values.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' ID cannot be null, and together with auto-increment each row has an ID before
            ' Rows.Add.
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row that holds defaults and its next ID. It joins the table
        ''' only when passed to AddWELVINIAAxis2ParametersRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewWELVINIAAxis2ParametersRow() As WELVINIAAxis2ParametersRow
            Return CType(Me.NewRow,WELVINIAAxis2ParametersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row is created as WELVINIAAxis2ParametersRow, which keeps the casts in Item,
            ' FindByID and the events valid.
            Return New WELVINIAAxis2ParametersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the same row type that NewRowFromBuilder creates, so the base and the
            ' factory agree.
            Return GetType(WELVINIAAxis2ParametersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handlers run first, and the typed event is then raised only if a handler is
            ' attached. The three overrides below follow the same pattern.
            MyBase.OnRowChanged(e)
            If (Not (Me.WELVINIAAxis2ParametersRowChangedEvent) Is Nothing) Then
                RaiseEvent WELVINIAAxis2ParametersRowChanged(Me, New WELVINIAAxis2ParametersRowChangeEvent(CType(e.Row,WELVINIAAxis2ParametersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.WELVINIAAxis2ParametersRowChangingEvent) Is Nothing) Then
                RaiseEvent WELVINIAAxis2ParametersRowChanging(Me, New WELVINIAAxis2ParametersRowChangeEvent(CType(e.Row,WELVINIAAxis2ParametersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.WELVINIAAxis2ParametersRowDeletedEvent) Is Nothing) Then
                ' e.Row is still passed for a deleted row, but reading its current values at this
                ' point throws, because the row is in the Deleted state.
                RaiseEvent WELVINIAAxis2ParametersRowDeleted(Me, New WELVINIAAxis2ParametersRowChangeEvent(CType(e.Row,WELVINIAAxis2ParametersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.WELVINIAAxis2ParametersRowDeletingEvent) Is Nothing) Then
                RaiseEvent WELVINIAAxis2ParametersRowDeleting(Me, New WELVINIAAxis2ParametersRowChangeEvent(CType(e.Row,WELVINIAAxis2ParametersRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove raises the deleting and deleted events and then drops the row outright,
        ''' rather than leaving it in the Deleted state the way row.Delete would, so no pending
        ''' deletion remains.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveWELVINIAAxis2ParametersRow(ByVal row As WELVINIAAxis2ParametersRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the schema type named in XmlSchemaProviderAttribute. It builds a sequence of
        ''' XML Schema elements followed by a diffgram element, plus fixed namespace and
        ''' tableTypeName attributes. It also ensures that xs holds the data set's own schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh WELVINIADataSet is built only to read its namespace and schema.
            Dim ds As WELVINIADataSet = New WELVINIADataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' Allows zero to unbounded elements from the XML Schema namespace, with lax
            ' validation.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Requires exactly one element from the diffgram namespace, since MaxOccurs keeps its
            ' default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixes the namespace attribute to the data set's namespace and the tableTypeName
            ' attribute to this class's name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "WELVINIAAxis2ParametersDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A byte comparison is needed only when xs already has schemas for this target
            ' namespace; otherwise dsSchema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written once to s1, and each candidate schema is written to s2
                    ' and compared against it, with lengths checked first so most mismatches skip
                    ' the byte loop.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 so each candidate is written from the start
                        ' rather than appended to the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance while their bytes agree, and the loop body is
                            ' empty because the condition itself does the reading.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, and the method returns
                            ' without adding dsSchema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No candidate matched, or the namespace was absent, so dsSchema is added to xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class WELVINIADeviceParametersDataTable
        Inherits Global.System.Data.TypedTableBase(Of WELVINIADeviceParametersRow)
        
        ''' <summary>
        ''' Names the table and then builds its columns inside BeginInit and EndInit, as the first
        ''' table's constructor does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "WELVINIADeviceParameters"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, assigning CaseSensitive, Locale and
        ''' Namespace only where they differ from its data set, which must be set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        ''' Restores the table from serialized data, then rebinds the column fields by name through
        ''' InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These accessors return the column fields directly, so they yield Nothing until the
        ''' fields have been bound to columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ParameterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParameter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ScalerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScaler
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the column named Signed/Unsigned under an underscored name, as the first table
        ''' does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _Signed_UnsignedColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnSigned_Unsigned
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize
            End Get
        End Property
        
    End Class
    
End Class
