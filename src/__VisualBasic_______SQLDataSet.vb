' Defines part of a typed ADO.NET DataSet that holds employee-style records, with two nested table
' types built on TypedTableBase. The first table type publishes an XML schema for itself: it
' describes its XML form and registers the owning DataSet's schema in a caller's XmlSchemaSet only
' when an equal copy is not already there. The second table type keeps 38 DataColumn references
' behind read-only properties and offers typed row indexing, a row count, four row-change events
' and two ways to add a row. A row built from values depends on the order of the value array
' matching the table's column order, because it is applied through DataRow.ItemArray.
Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q社員マスターメイン３DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q社員マスターメイン３Row)
        
        ''' <summary>
        ''' Returns the XML schema type for the table and, as a side effect, may add the DataSet
        ''' schema to xs; a caller such as XmlSerializer passes in the set it is building. The
        ''' returned complex type is the same whether or not the DataSet schema was added, so
        ''' callers cannot tell from the result which path ran.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type gets a sequence of two wildcard elements and two fixed attributes,
            ' which together describe an inline schema followed by a diffgram.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is created only to read its Namespace and its serializable
            ' schema; no data from any live DataSet is involved.
            Dim ds As __VisualBasic人事システム_SQLDataSet = New __VisualBasic人事システム_SQLDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits elements from the XML Schema namespace, so an inline
            ' schema can precede the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part be absent or
            ' repeat without a practical limit.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates wildcard content only when a matching schema is available
            ' and otherwise accepts it unchecked.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard admits the diffgram element, in which DataSet row data and row
            ' states are carried.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 means exactly one diffgram element is
            ' expected after the optional schema part.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue ties the namespace attribute to the DataSet's own Namespace, so a
            ' document naming a different namespace fails validation against this type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The tableTypeName attribute is fixed to the table's type name, letting a reader of
            ' the XML identify which typed table the content belongs to.
            attribute2.FixedValue = "Q社員マスターメイン３DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable is a protected DataSet member; it is reachable here because
            ' this class is nested inside the DataSet subclass.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Contains checks by target namespace only, so a different schema with the same
            ' namespace also enters the comparison loop below instead of being added straight
            ' away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the serialized DataSet schema and s2 holds each candidate schema in
                ' turn, so the two can be compared as raw bytes.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once, before the loop, since it is the fixed
                    ' side of every comparison.
                    dsSchema.Write(s1)
                    ' Only schemas stored under the same target namespace are enumerated; schemas
                    ' in other namespaces are ignored.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes from an earlier, longer
                        ' candidate from trailing the current one and skewing the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A cheap length check comes first: if s1 is 3 bytes and s2 is 4 bytes the
                        ' candidate is skipped without reading a single byte.
                        If (s1.Length = s2.Length) Then
                            ' Both Write calls left their stream positioned at the end, so each is
                            ' rewound before the byte-by-byte walk.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each ReadByte advances both streams together; the loop stops at the
                            ' end of s1 or after the first pair of bytes that differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, so the method returns
                            ' without adding a second copy of the schema to xs.
                            If (s1.Position = s1.Length) Then
                                ' Returning from inside Try still runs the Finally block, so both
                                ' streams are closed on this early exit.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams whether the loop returns early,
                    ' finishes, or throws while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for this namespace or when no stored schema matched
            ' byte for byte; the DataSet schema is then added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EmployeeMaster4Table
        Inherits Global.System.Data.TypedTableBase(Of EmployeeMaster4Row)
        
        ''' <summary>
        ''' One DataColumn reference is held for each of the 38 columns; each field is exposed
        ''' unchanged through the matching read-only Column property below.
        ''' </summary>
        Private column社員番号 As Global.System.Data.DataColumn
        
        Private column氏名 As Global.System.Data.DataColumn
        
        Private columnフリガナ As Global.System.Data.DataColumn
        
        Private column性別 As Global.System.Data.DataColumn
        
        Private column生年月日 As Global.System.Data.DataColumn
        
        Private column年齢 As Global.System.Data.DataColumn
        
        Private column入社年月日 As Global.System.Data.DataColumn
        
        Private column勤続１ As Global.System.Data.DataColumn
        
        Private column退職年月日 As Global.System.Data.DataColumn
        
        Private column勤続２ As Global.System.Data.DataColumn
        
        Private column自宅郵便番号 As Global.System.Data.DataColumn
        
        Private column自宅住所１ As Global.System.Data.DataColumn
        
        Private column自宅住所２ As Global.System.Data.DataColumn
        
        Private column電話番号 As Global.System.Data.DataColumn
        
        Private column最終学歴 As Global.System.Data.DataColumn
        
        Private column学校名 As Global.System.Data.DataColumn
        
        Private column履修専攻 As Global.System.Data.DataColumn
        
        Private column卒業年月日 As Global.System.Data.DataColumn
        
        Private column写真 As Global.System.Data.DataColumn
        
        Private column卒業中退 As Global.System.Data.DataColumn
        
        Private column異動年月日 As Global.System.Data.DataColumn
        
        Private column部署コード As Global.System.Data.DataColumn
        
        Private column部署名 As Global.System.Data.DataColumn
        
        Private column役職コード As Global.System.Data.DataColumn
        
        Private column役職名 As Global.System.Data.DataColumn
        
        Private column等級コード As Global.System.Data.DataColumn
        
        Private column等級名 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Unlike the other columns, this one has a Latin name; it is handled the same way as every
        ''' other column field.
        ''' </summary>
        Private columntxtImageNote As Global.System.Data.DataColumn
        
        Private column備考 As Global.System.Data.DataColumn
        
        Private column携帯電話 As Global.System.Data.DataColumn
        
        Private columnＥメール As Global.System.Data.DataColumn
        
        Private column赴任先郵便番号 As Global.System.Data.DataColumn
        
        Private column赴任先住所１ As Global.System.Data.DataColumn
        
        Private column赴任先住所２ As Global.System.Data.DataColumn
        
        Private column赴任先電話番号 As Global.System.Data.DataColumn
        
        Private column本籍 As Global.System.Data.DataColumn
        
        Private column繰越日数 As Global.System.Data.DataColumn
        
        Private column新規取得日数 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty table with a fixed TableName; the name differs from the class name, and
        ''' code that finds the table by name must use this string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q社員マスターメイン４"
            ' BeginInit and EndInit wrap InitClass, so DataTable setup work that is deferred
            ' during initialization runs once, after InitClass has finished.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another DataTable without copying its columns or rows;
        ''' the source table must belong to a DataSet, because table.DataSet is dereferenced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source table overrides its DataSet's setting,
            ' so a table that inherits the DataSet value keeps inheriting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which compares culture names rather than
            ' CultureInfo object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: it is copied only when the source table sets its
            ' own value instead of using its DataSet's.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, whatever the DataSet holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Rebuilds the table during deserialization; the base constructor restores table state
        ''' from info, and InitVars runs afterwards so the column fields can be set from the
        ''' restored columns rather than from new ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns its stored field as is, so the result is Nothing until that
        ''' field has been assigned; callers use these properties to refer to columns without name
        ''' lookups.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 社員番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column社員番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 氏名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column氏名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property フリガナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnフリガナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 性別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column性別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 生年月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column生年月日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 年齢Column() As Global.System.Data.DataColumn
            Get
                Return Me.column年齢
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入社年月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入社年月日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 勤続１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column勤続１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 退職年月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column退職年月日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 勤続２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column勤続２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 自宅郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column自宅郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 自宅住所１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column自宅住所１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 自宅住所２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column自宅住所２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 電話番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column電話番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 最終学歴Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最終学歴
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 学校名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column学校名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 履修専攻Column() As Global.System.Data.DataColumn
            Get
                Return Me.column履修専攻
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 卒業年月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column卒業年月日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 写真Column() As Global.System.Data.DataColumn
            Get
                Return Me.column写真
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 卒業中退Column() As Global.System.Data.DataColumn
            Get
                Return Me.column卒業中退
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 異動年月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column異動年月日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 部署コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column部署コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 部署名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column部署名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 役職コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column役職コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 役職名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column役職名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 等級コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column等級コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 等級名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column等級名
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column referenced by the txtImageNote field, with the same rules as the
        ''' other Column properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property txtImageNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntxtImageNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 携帯電話Column() As Global.System.Data.DataColumn
            Get
                Return Me.column携帯電話
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ＥメールColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnＥメール
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 赴任先郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column赴任先郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 赴任先住所１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column赴任先住所１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 赴任先住所２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column赴任先住所２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 赴任先電話番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column赴任先電話番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 本籍Column() As Global.System.Data.DataColumn
            Get
                Return Me.column本籍
            End Get
        End Property
        
        ''' <summary>
        ''' Together with the next property, this is one of the two columns whose add-row parameters
        ''' are typed Short rather than String, Date or Integer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 繰越日数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column繰越日数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 新規取得日数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column新規取得日数
            End Get
        End Property
        
        ''' <summary>
        ''' Count reads Rows.Count on every call, so it reflects rows that have been added or
        ''' removed since the last read; Browsable(false) hides it from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes the Rows collection by position and casts the row to EmployeeMaster4Row; an
        ''' index below 0 or at or above Count raises the DataRowCollection's range exception before
        ''' any cast happens.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EmployeeMaster4Row
            Get
                Return CType(Me.Rows(index),EmployeeMaster4Row)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events share one handler type, EmployeeMaster4RowChangeEventHandler, covering
        ''' changes and deletions both before and after they happen.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q社員マスターメイン４RowChanging As EmployeeMaster4RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q社員マスターメイン４RowChanged As EmployeeMaster4RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q社員マスターメイン４RowDeleting As EmployeeMaster4RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q社員マスターメイン４RowDeleted As EmployeeMaster4RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that already exists as an object; adding a row that already belongs to this
        ''' or another table makes Rows.Add throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ社員マスターメイン４Row(ByVal row As EmployeeMaster4Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from one argument per column and adds it to the table. For example, the
        ''' call passes 繰越日数 as the 37th argument, which becomes position 36 in the value array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ社員マスターメイン４Row(ByVal 社員番号 As String, ByVal 氏名 As String, ByVal フリガナ As String, ByVal 性別 As String, ByVal 生年月日 As Date, ByVal 年齢 As Integer, ByVal 入社年月日 As Date, ByVal 勤続１ As Integer, ByVal 退職年月日 As Date, ByVal 勤続２ As Integer, ByVal 自宅郵便番号 As String, ByVal 自宅住所１ As String, ByVal 自宅住所２ As String, ByVal 電話番号 As String, ByVal 最終学歴 As String, ByVal 学校名 As String, ByVal 履修専攻 As String, ByVal 卒業年月日 As Date, ByVal 写真 As String, ByVal 卒業中退 As String, ByVal 異動年月日 As Date, ByVal 部署コード As String, ByVal 部署名 As String, ByVal 役職コード As String, ByVal 役職名 As String, ByVal 等級コード As String, ByVal 等級名 As String, ByVal txtImageNote As String, ByVal 備考 As String, ByVal 携帯電話 As String, ByVal Ｅメール As String, ByVal 赴任先郵便番号 As String, ByVal 赴任先住所１ As String, ByVal 赴任先住所２ As String, ByVal 赴任先電話番号 As String, ByVal 本籍 As String, ByVal 繰越日数 As Short, ByVal 新規取得日数 As Short) As EmployeeMaster4Row
            ' NewRow returns a detached row with this table's schema; the cast assumes that row is
            ' an EmployeeMaster4Row.
            Dim rowQ社員マスターメイン４Row As EmployeeMaster4Row = CType(Me.NewRow,EmployeeMaster4Row)
            ' The array order is the column order: ItemArray assigns by position, so reordering
            ' parameters or columns without changing both would put values into the wrong columns.
            ' Date, Integer and Short parameters are value types, so every call supplies a value
            ' for those columns.
            Dim columnValuesArray() As Object = New Object() {社員番号, 氏名, フリガナ, 性別, 生年月日, 年齢, 入社年月日, 勤続１, 退職年月日, 勤続２, 自宅郵便番号, 自宅住所１, 自宅住所２, 電話番号, 最終学歴, 学校名, 履修専攻, 卒業年月日, 写真, 卒業中退, 異動年月日, 部署コード, 部署名, 役職コード, 役職名, 等級コード, 等級名, txtImageNote, 備考, 携帯電話, Ｅメール, 赴任先郵便番号, 赴任先住所１, 赴任先住所２, 赴任先電話番号, 本籍, 繰越日数, 新規取得日数}
            ' ItemArray converts and checks each value against its column; if one is rejected the
            ' method throws before Rows.Add, so the table is left without the new row.
            rowQ社員マスターメイン４Row.ItemArray = columnValuesArray
            ' Rows.Add attaches the detached row, which checks the table's constraints at this
            ' point, and the same row object is then returned to the caller.
            Me.Rows.Add(rowQ社員マスターメイン４Row)
            Return rowQ社員マスターメイン４Row
        End Function
        
    End Class
    
End Class
