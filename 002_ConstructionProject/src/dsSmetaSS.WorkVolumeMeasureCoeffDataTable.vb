' Defines two typed DataTable classes nested in the dsSmetaSS DataSet. Each holds measure
' coefficients and a new measure text per estimate, one alongside a resource code and the other
' alongside an integer SN. InitClass creates each table's four columns, and InitVars re-reads them
' by name into cached fields after cloning or deserialization. The typed column properties and row
' casts depend on those fields matching the base Columns collection. Rows come from the base
' NewRow, which calls the NewRowFromBuilder override so every row is the typed row class.
' GetTypedTableSchema supplies the XML schema used when a table is serialized on its own, adding
' the DataSet schema to the caller's set unless an identical one is already there.
Option Explicit On
Option Infer Off

Imports ConstructionProject.dsSmetaSS
Imports ConstructionProject.dsSmetaSSTableAdapters
Imports System.Collections.Generic
Imports System.Linq
Imports System.ServiceModel
Imports System.Xml
Imports System.Data.SqlClient

Partial Public Class dsSmetaSS
    Inherits Global.System.Data.DataSet

    Partial Public Class ResourceCountMeasureCoeff_SelectBySmetaIdDataTable
        Inherits Global.System.Data.TypedTableBase(Of ResourceCountMeasureCoeff_SelectBySmetaIdRow)

        ''' <summary>
        ''' The base DataTable calls this when it needs a fresh empty copy, for example during
        ''' Clone, so the copy is again the typed class with its typed row factory rather than a
        ''' plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ResourceCountMeasureCoeff_SelectBySmetaIdDataTable()
        End Function

        ''' <summary>
        ''' Binds the cached column fields to columns that already exist in the base collection,
        ''' looked up by name. If a name is absent the lookup yields Nothing, and the matching typed
        ''' property would then return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
            Me.columnSmetaId = MyBase.Columns("SmetaId")
            Me.columnResourceCode = MyBase.Columns("ResourceCode")
            Me.columnMeasureCoeff = MyBase.Columns("MeasureCoeff")
            Me.columnNewMeasure = MyBase.Columns("NewMeasure")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitClass()
            Me.columnSmetaId = New Global.System.Data.DataColumn("SmetaId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmetaId)
            Me.columnResourceCode = New Global.System.Data.DataColumn("ResourceCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResourceCode)
            Me.columnMeasureCoeff = New Global.System.Data.DataColumn("MeasureCoeff", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeasureCoeff)
            Me.columnNewMeasure = New Global.System.Data.DataColumn("NewMeasure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewMeasure)
            ' Assigning a ResourceCode longer than 255 characters raises an ArgumentException from
            ' the column, while NewMeasure is given no practical length limit.
            Me.columnResourceCode.MaxLength = 255
            Me.columnNewMeasure.MaxLength = Integer.MaxValue
        End Sub

        ''' <summary>
        ''' The returned row is detached and only joins the table once passed to Rows.Add or a typed
        ''' Add method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function NewResourceCountMeasureCoeff_SelectBySmetaIdRow() As ResourceCountMeasureCoeff_SelectBySmetaIdRow
            Return CType(Me.NewRow, ResourceCountMeasureCoeff_SelectBySmetaIdRow)
        End Function

        ''' <summary>
        ''' The base NewRow routes through here, which is why casting any row of this table to the
        ''' typed row class succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ResourceCountMeasureCoeff_SelectBySmetaIdRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class it holds, so arrays of rows it creates have the
        ''' typed element type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ResourceCountMeasureCoeff_SelectBySmetaIdRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged subscribers see the change before the
        ''' typed event fires with the same action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ResourceCountMeasureCoeff_SelectBySmetaIdRowChanged(Me, New ResourceCountMeasureCoeff_SelectBySmetaIdRowChangeEvent(CType(e.Row, ResourceCountMeasureCoeff_SelectBySmetaIdRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the change is committed, with the typed row and the pending action passed
        ''' through unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ResourceCountMeasureCoeff_SelectBySmetaIdRowChanging(Me, New ResourceCountMeasureCoeff_SelectBySmetaIdRowChangeEvent(CType(e.Row, ResourceCountMeasureCoeff_SelectBySmetaIdRow), e.Action))
        End Sub

        ''' <summary>
        ''' By the time this fires the row is in the Deleted state, so its current column values can
        ''' no longer be read through normal accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ResourceCountMeasureCoeff_SelectBySmetaIdRowDeleted(Me, New ResourceCountMeasureCoeff_SelectBySmetaIdRowChangeEvent(CType(e.Row, ResourceCountMeasureCoeff_SelectBySmetaIdRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires while the row still holds its values, which makes this the point to read them
        ''' before deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ResourceCountMeasureCoeff_SelectBySmetaIdRowDeleting(Me, New ResourceCountMeasureCoeff_SelectBySmetaIdRowChangeEvent(CType(e.Row, ResourceCountMeasureCoeff_SelectBySmetaIdRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table completely instead of marking it Deleted, so
        ''' no pending delete remains to be sent to the database.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub RemoveResourceCountMeasureCoeff_SelectBySmetaIdRow(ByVal row As ResourceCountMeasureCoeff_SelectBySmetaIdRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Builds the schema type used when this table is serialized as XML: a sequence that allows
        ''' an inline schema followed by a diffgram, plus fixed attributes naming the DataSet
        ''' namespace and the table class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSmetaSS = New dsSmetaSS()
            ' First wildcard: any number of elements, including none, from the XML Schema
            ' namespace, validated laxly, which allows an embedded schema to precede the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: exactly one element from the DataSet diffgram namespace, since
            ' MaxOccurs stays at its default of one, carrying the row data.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Both attributes carry fixed values, so a reader learns which DataSet namespace and
            ' which typed table class the content belongs to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ResourceCountMeasureCoeff_SelectBySmetaIdDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The table type refers to the full DataSet schema, so the caller's schema set must
            ' end up containing it exactly once.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable()
            ' To avoid a duplicate, every schema already registered under the same target
            ' namespace is written out and compared byte by byte with the DataSet schema. A match
            ' returns early without adding anything.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator()
                    Do While schemas.MoveNext()
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each candidate, so it is truncated before each write to
                        ' avoid leftover bytes from the previous schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap precondition for the byte comparison. For
                        ' example, a 4000-byte candidate against a 4012-byte DataSet schema is
                        ' skipped at once.
                        If s1.Length = s2.Length Then
                            s1.Position = 0
                            s2.Position = 0
                            ' Both streams advance together and stop at the first differing pair
                            ' or when s1 reaches its end. Reaching the end is what the next test
                            ' treats as a match.
                            Do While (s1.Position <> s1.Length) AndAlso (s1.ReadByte() = s2.ReadByte())
                            Loop
                            If s1.Position = s1.Length Then
                                Return type
                            End If
                        End If
                    Loop
                Finally
                    ' Runs on every exit path, including the early Return inside the loop, so both
                    ' memory streams are always closed.
                    If s1 IsNot Nothing Then
                        s1.Close()
                    End If
                    If s2 IsNot Nothing Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when the namespace is not yet in the set or no byte-identical schema was
            ' found, so the DataSet schema is added before returning.
            xs.Add(dsSchema)
            Return type
        End Function

    End Class

    <Global.System.Serializable(),
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class WorkVolumeMeasureCoeff_SelectBySmetaIdDataTable
        Inherits Global.System.Data.TypedTableBase(Of WorkVolumeMeasureCoeff_SelectBySmetaIdRow)

        ''' <summary>
        ''' Cached reference to the SmetaId column, set by InitClass for a new table or by InitVars
        ''' after cloning or deserialization. SmetaIdColumn returns it directly.
        ''' </summary>
        Private columnSmetaId As Global.System.Data.DataColumn

        ''' <summary>
        ''' Cached reference to the integer SN column. This table stores SN where the resource table
        ''' stores a resource code.
        ''' </summary>
        Private columnSN As Global.System.Data.DataColumn

        Private columnMeasureCoeff As Global.System.Data.DataColumn

        Private columnNewMeasure As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass. BeginInit and EndInit bracket column creation so the
        ''' table finishes initializing only after all four columns exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "WorkVolumeMeasureCoeff_SelectBySmetaId"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing untyped table, requiring it to belong to a
        ''' DataSet. CaseSensitive, Locale and Namespace are copied only where they differ from that
        ''' DataSet's values, leaving them otherwise inherited. No columns are created here, so the
        ''' column fields stay Nothing until InitVars runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings rather than by object identity.
            If table.Locale.ToString() <> table.DataSet.Locale.ToString() Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The base constructor restores columns and rows from serialized data. InitVars then binds
        ''' the cached fields to those restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property SmetaIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmetaId
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property SNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property MeasureCoeffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeasureCoeff
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property NewMeasureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewMeasure
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count. Browsable(False) keeps it out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based. An index outside 0 to Count minus 1 raises IndexOutOfRangeException from the
        ''' row collection, and the cast succeeds because every row is created by NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Default Public ReadOnly Property Item(ByVal index As Integer) As WorkVolumeMeasureCoeff_SelectBySmetaIdRow
            Get
                Return CType(Me.Rows(index), WorkVolumeMeasureCoeff_SelectBySmetaIdRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the DataTable row events, whose handlers receive the typed row and
        ''' the change action.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event WorkVolumeMeasureCoeff_SelectBySmetaIdRowChanging As WorkVolumeMeasureCoeff_SelectBySmetaIdRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event WorkVolumeMeasureCoeff_SelectBySmetaIdRowChanged As WorkVolumeMeasureCoeff_SelectBySmetaIdRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event WorkVolumeMeasureCoeff_SelectBySmetaIdRowDeleting As WorkVolumeMeasureCoeff_SelectBySmetaIdRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event WorkVolumeMeasureCoeff_SelectBySmetaIdRowDeleted As WorkVolumeMeasureCoeff_SelectBySmetaIdRowChangeEventHandler

        ''' <summary>
        ''' The row must have been created by this table's NewRow and must not already belong to a
        ''' table, otherwise Rows.Add raises an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Sub AddWorkVolumeMeasureCoeff_SelectBySmetaIdRow(ByVal row As WorkVolumeMeasureCoeff_SelectBySmetaIdRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values go into ItemArray by position in the column order set in InitClass. For example,
        ''' (12, 3, 1.5D, "m2") yields SmetaId 12, SN 3, MeasureCoeff 1.5 and NewMeasure "m2", and
        ''' the row is added and returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Function AddWorkVolumeMeasureCoeff_SelectBySmetaIdRow(ByVal SmetaId As Integer, ByVal SN As Integer, ByVal MeasureCoeff As Decimal, ByVal NewMeasure As String) As WorkVolumeMeasureCoeff_SelectBySmetaIdRow
            Dim rowWorkVolumeMeasureCoeff As WorkVolumeMeasureCoeff_SelectBySmetaIdRow = CType(Me.NewRow, WorkVolumeMeasureCoeff_SelectBySmetaIdRow)
            Dim columnValuesArray() As Object = New Object() {SmetaId, SN, MeasureCoeff, NewMeasure}
            rowWorkVolumeMeasureCoeff.ItemArray = columnValuesArray
            Me.Rows.Add(rowWorkVolumeMeasureCoeff)
            Return rowWorkVolumeMeasureCoeff
        End Function

        ''' <summary>
        ''' The base Clone copies structure only, not rows, using CreateInstance. InitVars then
        ''' re-points the cached fields at the clone's own columns, since otherwise they would still
        ''' be Nothing in the copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WorkVolumeMeasureCoeff_SelectBySmetaIdDataTable = CType(MyBase.Clone, WorkVolumeMeasureCoeff_SelectBySmetaIdDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WorkVolumeMeasureCoeff_SelectBySmetaIdDataTable()
        End Function

        ''' <summary>
        ''' Must use the same column names as InitClass. A renamed column would leave its field
        ''' Nothing after cloning or deserialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
            Me.columnSmetaId = MyBase.Columns("SmetaId")
            Me.columnSN = MyBase.Columns("SN")
            Me.columnMeasureCoeff = MyBase.Columns("MeasureCoeff")
            Me.columnNewMeasure = MyBase.Columns("NewMeasure")
        End Sub

        ''' <summary>
        ''' Column order here sets the ItemArray order used by the four-value Add overload: SmetaId,
        ''' SN, MeasureCoeff, NewMeasure.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitClass()
            Me.columnSmetaId = New Global.System.Data.DataColumn("SmetaId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmetaId)
            Me.columnSN = New Global.System.Data.DataColumn("SN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSN)
            Me.columnMeasureCoeff = New Global.System.Data.DataColumn("MeasureCoeff", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeasureCoeff)
            Me.columnNewMeasure = New Global.System.Data.DataColumn("NewMeasure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewMeasure)
            ' Only NewMeasure gets a MaxLength, set to Integer.MaxValue. SN is an integer column,
            ' where a length limit does not apply.
            Me.columnNewMeasure.MaxLength = Integer.MaxValue
        End Sub

        ''' <summary>
        ''' The returned row is detached until it is added, so its values can be filled in before
        ''' Add runs the column checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function NewWorkVolumeMeasureCoeff_SelectBySmetaIdRow() As WorkVolumeMeasureCoeff_SelectBySmetaIdRow
            Return CType(Me.NewRow, WorkVolumeMeasureCoeff_SelectBySmetaIdRow)
        End Function

        ''' <summary>
        ''' Called by the base NewRow for every new row, which is what makes the typed casts in Item
        ''' and NewWorkVolumeMeasureCoeff_SelectBySmetaIdRow valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WorkVolumeMeasureCoeff_SelectBySmetaIdRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base table, which uses it when creating row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WorkVolumeMeasureCoeff_SelectBySmetaIdRow)
        End Function

    End Class


End Class
