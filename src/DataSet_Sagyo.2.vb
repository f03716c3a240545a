' Holds two typed tables of a DataSet, U020 and U042, each with fixed columns and typed rows. U020
' builds its 43 columns in a fixed order in InitClass and makes L000 plus A000 its primary key.
' InitVars later rebinds the same column fields by name when the columns already exist. Rows are
' created through NewRowFromBuilder, so every row is a U020Row, and each base row event is passed
' on as a typed event after the base handlers run. GetTypedTableSchema describes U020 for XML
' schema export and adds the DataSet's schema to the caller's set unless an equal one is already
' there. U042 copies table settings from an existing table, returns its columns through
' properties, declares typed row events and adds typed rows.
Partial Public Class DataSet_Sagyo
    Inherits Global.System.Data.DataSet

    Partial Public Class U020DataTable
        Inherits Global.System.Data.TypedTableBase(Of U020Row)

        ''' <summary>
        ''' Cached column references. InitClass assigns them when the table builds its own columns,
        ''' and InitVars assigns them when the columns already exist. Both methods must cover the
        ''' same set of names, or some fields stay Nothing.
        ''' </summary>
        Private columnB000 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Integer column that forms the primary key together with A000; it may not be null.
        ''' </summary>
        Private columnL000 As Global.System.Data.DataColumn

        ''' <summary>
        ''' String column of at most 30 characters and the second part of the primary key; it may
        ''' not be null.
        ''' </summary>
        Private columnA000 As Global.System.Data.DataColumn

        Private columnA002 As Global.System.Data.DataColumn

        Private columnA004 As Global.System.Data.DataColumn

        Private columnD010 As Global.System.Data.DataColumn

        Private columnA010 As Global.System.Data.DataColumn

        Private columnM020 As Global.System.Data.DataColumn

        Private columnC010 As Global.System.Data.DataColumn

        Private columnC011 As Global.System.Data.DataColumn

        Private columnC012 As Global.System.Data.DataColumn

        Private columnC013 As Global.System.Data.DataColumn

        Private columnC014 As Global.System.Data.DataColumn

        Private columnC015 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Every S column holds a Single, with about seven significant digits, while every C column
        ''' holds a Decimal, so values moved between the two groups can lose precision.
        ''' </summary>
        Private columnS010 As Global.System.Data.DataColumn

        Private columnS011 As Global.System.Data.DataColumn

        Private columnS012 As Global.System.Data.DataColumn

        Private columnS013 As Global.System.Data.DataColumn

        Private columnS014 As Global.System.Data.DataColumn

        Private columnS015 As Global.System.Data.DataColumn

        Private columnS016 As Global.System.Data.DataColumn

        Private columnS017 As Global.System.Data.DataColumn

        Private columnS018 As Global.System.Data.DataColumn

        Private columnS019 As Global.System.Data.DataColumn

        Private columnS020 As Global.System.Data.DataColumn

        Private columnS021 As Global.System.Data.DataColumn

        Private columnS022 As Global.System.Data.DataColumn

        Private columnS023 As Global.System.Data.DataColumn

        Private columnM010 As Global.System.Data.DataColumn

        Private columnS030 As Global.System.Data.DataColumn

        Private columnS031 As Global.System.Data.DataColumn

        Private columnS032 As Global.System.Data.DataColumn

        Private columnS033 As Global.System.Data.DataColumn

        Private columnS034 As Global.System.Data.DataColumn

        Private columnS035 As Global.System.Data.DataColumn

        Private columnS036 As Global.System.Data.DataColumn

        Private columnS040 As Global.System.Data.DataColumn

        Private columnS041 As Global.System.Data.DataColumn

        Private columnC040 As Global.System.Data.DataColumn

        Private columnC041 As Global.System.Data.DataColumn

        Private columnC042 As Global.System.Data.DataColumn

        Private columnC043 As Global.System.Data.DataColumn

        Private columnM900 As Global.System.Data.DataColumn

#Region "Accessor"
        ''' <summary>
        ''' Rebinds every column field by name from the existing Columns collection, for a table
        ''' whose columns were created without running InitClass. The string indexer of
        ''' DataColumnCollection returns Nothing for an unknown name, so a missing or renamed column
        ''' leaves its field as Nothing instead of raising an error here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub InitVars()
            columnB000 = MyBase.Columns("B000")
            columnL000 = MyBase.Columns("L000")
            columnA000 = MyBase.Columns("A000")
            columnA002 = MyBase.Columns("A002")
            columnA004 = MyBase.Columns("A004")
            columnD010 = MyBase.Columns("D010")
            columnA010 = MyBase.Columns("A010")
            columnM020 = MyBase.Columns("M020")
            columnC010 = MyBase.Columns("C010")
            columnC011 = MyBase.Columns("C011")
            columnC012 = MyBase.Columns("C012")
            columnC013 = MyBase.Columns("C013")
            columnC014 = MyBase.Columns("C014")
            columnC015 = MyBase.Columns("C015")
            columnS010 = MyBase.Columns("S010")
            columnS011 = MyBase.Columns("S011")
            columnS012 = MyBase.Columns("S012")
            columnS013 = MyBase.Columns("S013")
            columnS014 = MyBase.Columns("S014")
            columnS015 = MyBase.Columns("S015")
            columnS016 = MyBase.Columns("S016")
            columnS017 = MyBase.Columns("S017")
            columnS018 = MyBase.Columns("S018")
            columnS019 = MyBase.Columns("S019")
            columnS020 = MyBase.Columns("S020")
            columnS021 = MyBase.Columns("S021")
            columnS022 = MyBase.Columns("S022")
            columnS023 = MyBase.Columns("S023")
            columnM010 = MyBase.Columns("M010")
            columnS030 = MyBase.Columns("S030")
            columnS031 = MyBase.Columns("S031")
            columnS032 = MyBase.Columns("S032")
            columnS033 = MyBase.Columns("S033")
            columnS034 = MyBase.Columns("S034")
            columnS035 = MyBase.Columns("S035")
            columnS036 = MyBase.Columns("S036")
            columnS040 = MyBase.Columns("S040")
            columnS041 = MyBase.Columns("S041")
            columnC040 = MyBase.Columns("C040")
            columnC041 = MyBase.Columns("C041")
            columnC042 = MyBase.Columns("C042")
            columnC043 = MyBase.Columns("C043")
            columnM900 = MyBase.Columns("M900")
        End Sub

        ''' <summary>
        ''' Creates all 43 columns and adds them in this order, which fixes their ordinal positions,
        ''' so reordering the Add calls changes which column each index refers to. Each column is
        ''' mapped as an XML element, and the key, null and length rules are set only after every
        ''' column is in Columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Private Sub InitClass()
            columnB000 = New Global.System.Data.DataColumn("B000", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnB000)
            columnL000 = New Global.System.Data.DataColumn("L000", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnL000)
            columnA000 = New Global.System.Data.DataColumn("A000", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnA000)
            columnA002 = New Global.System.Data.DataColumn("A002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnA002)
            columnA004 = New Global.System.Data.DataColumn("A004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnA004)
            columnD010 = New Global.System.Data.DataColumn("D010", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnD010)
            columnA010 = New Global.System.Data.DataColumn("A010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnA010)
            columnM020 = New Global.System.Data.DataColumn("M020", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnM020)
            columnC010 = New Global.System.Data.DataColumn("C010", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnC010)
            columnC011 = New Global.System.Data.DataColumn("C011", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnC011)
            columnC012 = New Global.System.Data.DataColumn("C012", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnC012)
            columnC013 = New Global.System.Data.DataColumn("C013", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnC013)
            columnC014 = New Global.System.Data.DataColumn("C014", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnC014)
            columnC015 = New Global.System.Data.DataColumn("C015", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnC015)
            columnS010 = New Global.System.Data.DataColumn("S010", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS010)
            columnS011 = New Global.System.Data.DataColumn("S011", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS011)
            columnS012 = New Global.System.Data.DataColumn("S012", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS012)
            columnS013 = New Global.System.Data.DataColumn("S013", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS013)
            columnS014 = New Global.System.Data.DataColumn("S014", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS014)
            columnS015 = New Global.System.Data.DataColumn("S015", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS015)
            columnS016 = New Global.System.Data.DataColumn("S016", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS016)
            columnS017 = New Global.System.Data.DataColumn("S017", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS017)
            columnS018 = New Global.System.Data.DataColumn("S018", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS018)
            columnS019 = New Global.System.Data.DataColumn("S019", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS019)
            columnS020 = New Global.System.Data.DataColumn("S020", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS020)
            columnS021 = New Global.System.Data.DataColumn("S021", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS021)
            columnS022 = New Global.System.Data.DataColumn("S022", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS022)
            columnS023 = New Global.System.Data.DataColumn("S023", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS023)
            columnM010 = New Global.System.Data.DataColumn("M010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnM010)
            columnS030 = New Global.System.Data.DataColumn("S030", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS030)
            columnS031 = New Global.System.Data.DataColumn("S031", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS031)
            columnS032 = New Global.System.Data.DataColumn("S032", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS032)
            columnS033 = New Global.System.Data.DataColumn("S033", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS033)
            columnS034 = New Global.System.Data.DataColumn("S034", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS034)
            columnS035 = New Global.System.Data.DataColumn("S035", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS035)
            columnS036 = New Global.System.Data.DataColumn("S036", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS036)
            columnS040 = New Global.System.Data.DataColumn("S040", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS040)
            columnS041 = New Global.System.Data.DataColumn("S041", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnS041)
            columnC040 = New Global.System.Data.DataColumn("C040", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnC040)
            columnC041 = New Global.System.Data.DataColumn("C041", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnC041)
            columnC042 = New Global.System.Data.DataColumn("C042", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnC042)
            columnC043 = New Global.System.Data.DataColumn("C043", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnC043)
            columnM900 = New Global.System.Data.DataColumn("M900", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnM900)
            ' Rows must have a unique pair of L000 and A000 values. The True argument makes this
            ' constraint the primary key, so Rows.Find takes the two values in the order L000,
            ' then A000. For example, rows (1, "X") and (1, "Y") may coexist, but a second (1,
            ' "X") is rejected.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {columnL000, columnA000}, True))
            ' Neither key column accepts DBNull, so both must be set before a row is added to
            ' Rows. Every other column keeps the default of allowing nulls.
            columnL000.AllowDBNull = False
            columnA000.AllowDBNull = False
            ' Assigning a longer string than MaxLength raises an error at assignment time. A000,
            ' A002 and A004 allow 30 characters, and A010 allows 50.
            columnA000.MaxLength = 30
            columnA002.MaxLength = 30
            columnA004.MaxLength = 30
            columnA010.MaxLength = 50
            ' M020, M010 and M900 share one very large limit, far above the limits of the A
            ' columns.
            columnM020.MaxLength = 536870910
            columnM010.MaxLength = 536870910
            columnM900.MaxLength = 536870910
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function NewU020Row() As U020Row
            ' NewRow goes through NewRowFromBuilder, so this cast succeeds. The new row has the
            ' table's columns but stays detached until it is added to Rows, so the key and null
            ' rules are checked only at that point.
            Return CType(Me.NewRow, U020Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base table calls this whenever it creates a row, whether through NewRow or while
            ' loading data. Returning U020Row here is what lets the typed methods and events cast
            ' any row of this table to U020Row.
            Return New U020Row(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Must name the same class that NewRowFromBuilder creates, because the base table uses
            ' this type wherever it needs the row type, such as for typed row arrays.
            Return GetType(U020Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanged(e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so handlers of the untyped RowChanged event see each
            ' change before handlers of U020RowChanged. e.Row and e.Action are passed on
            ' unchanged, apart from the cast to U020Row.
            MyBase.OnRowChanged(e)
            RaiseEvent U020RowChanged(Me, New U020RowChangeEvent(CType(e.Row, U020Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanging(e As Global.System.Data.DataRowChangeEventArgs)
            ' Because the base call comes first, an exception thrown by a handler of the untyped
            ' RowChanging event propagates from here and U020RowChanging is never raised for that
            ' change.
            MyBase.OnRowChanging(e)
            RaiseEvent U020RowChanging(Me, New U020RowChangeEvent(CType(e.Row, U020Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleted(e As Global.System.Data.DataRowChangeEventArgs)
            ' Typed handlers receive the same DataRowAction as base handlers, so one handler can
            ' tell a delete apart from other actions by checking Action.
            MyBase.OnRowDeleted(e)
            RaiseEvent U020RowDeleted(Me, New U020RowChangeEvent(CType(e.Row, U020Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleting(e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the row is marked deleted, so base and typed handlers can still read the
            ' row's current values here.
            MyBase.OnRowDeleting(e)
            RaiseEvent U020RowDeleting(Me, New U020RowChangeEvent(CType(e.Row, U020Row), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub RemoveU020Row(row As U020Row)
            ' Rows.Remove takes the row out of the table at once instead of leaving it marked
            ' Deleted, so no later update sees a pending delete for it. It throws if the row is
            ' not in this table. The row's own Delete method keeps the deletion tracked.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Shared Function GetTypedTableSchema(xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Describes the table as a complex type whose content is made of open wildcards. The
            ' actual column layout is carried by the DataSet schema that this method adds to xs,
            ' so the returned type only names the table and points at that schema.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet_Sagyo instance is created on each call only to supply its namespace
            ' and its full schema.
            Dim ds As DataSet_Sagyo = New DataSet_Sagyo()
            ' First wildcard: any number of elements, from zero with no upper bound, from the XML
            ' Schema namespace, processed laxly so that unknown elements are not rejected.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: exactly one element from the diffgram namespace, since MaxOccurs
            ' keeps its default of 1 and MinOccurs is set to 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two fixed attributes record the DataSet namespace and the table type name, so a
            ' reader of the schema can link this type back to its typed table.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "U020DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' If xs already holds schemas for the same target namespace, each of them is
            ' serialized and compared with this DataSet's schema, so that the schema is not added
            ' to the set a second time.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the serialized DataSet schema, written once. s2 is emptied with
                ' SetLength(0) and refilled for each candidate schema, so one buffer serves the
                ' whole loop.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only candidates of the same byte length reach the byte loop. That loop
                        ' stops at the first pair of bytes that differ or once s1 has been read to
                        ' its end. Reaching the end returns type at once, which skips xs.Add.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the target namespace or when no candidate led to
            ' the early return. The DataSet schema is added here, and the same complex type is
            ' returned on both paths.
            xs.Add(dsSchema)
            Return type
        End Function
#End Region
    End Class

    <Global.System.Serializable(),
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class U042DataTable
        Inherits Global.System.Data.TypedTableBase(Of U042Row)

        ''' <summary>
        ''' Builds an empty table named U042. BeginInit and EndInit wrap InitClass, so the table is
        ''' flagged as initializing while its columns are set up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "U042"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies table-level settings from another table, but not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source
        ''' DataSet's values; otherwise they keep following the DataSet this table joins. For
        ''' example, a ja-JP table inside an en-US DataSet copies ja-JP. Locale is compared through
        ''' its ToString text. table.DataSet must not be Nothing, or these comparisons throw. Prefix
        ''' and MinimumCapacity are copied in every case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub New(table As Global.System.Data.DataTable)
            MyBase.New()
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
        ''' Runs on deserialization. The base constructor restores the table from info, and InitVars
        ''' then binds the column fields to the restored columns, since nothing else on this path
        ''' assigns them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Sub New(info As Global.System.Runtime.Serialization.SerializationInfo, context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

#Region "Accessor"
        ''' <summary>
        ''' Each Column property returns its cached field without a name lookup. The field is
        ''' Nothing until InitClass or InitVars has assigned it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property B000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnB000
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property L000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL000
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property L001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL001
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property L002Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnL002
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property I000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI000
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property A001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA001
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property A010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA010
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property A011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA011
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property A012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA012
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property A013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA013
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property C010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC010
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property I010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI010
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property M010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM010
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property M011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM011
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property M900Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM900
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that have not yet been accepted.
        ''' Browsable(False) keeps this property out of designer property lists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position and casts the result to U042Row. An index outside 0 to Count
        ''' minus 1 throws from the Rows collection, and deleted rows that have not been accepted
        ''' still occupy positions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Default Public ReadOnly Property Item(index As Integer) As U042Row
            Get
                Return CType(Me.Rows(index), U042Row)
            End Get
        End Property
#End Region

        ''' <summary>
        ''' Typed counterparts of the table's row change and delete notifications, each declared
        ''' with the U042RowChangeEventHandler signature.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event U042RowChanging As U042RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event U042RowChanged As U042RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event U042RowDeleting As U042RowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event U042RowDeleted As U042RowChangeEventHandler

        ''' <summary>
        ''' The row must have been created for this table and not yet added. Rows.Add throws if the
        ''' row belongs to another table, is already in this one, or breaks one of the table's
        ''' constraints. On success the row's state becomes Added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Sub AddU042Row(row As U042Row)
            Me.Rows.Add(row)
        End Sub

    End Class

End Class
