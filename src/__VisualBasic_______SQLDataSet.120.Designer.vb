Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q年次有給休暇次年度繰越抽出DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q年次有給休暇次年度繰越抽出Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q年次有給休暇次年度繰越抽出RowDeleting As Q年次有給休暇次年度繰越抽出RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q年次有給休暇次年度繰越抽出RowDeleted As Q年次有給休暇次年度繰越抽出RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ年次有給休暇次年度繰越抽出Row(ByVal row As Q年次有給休暇次年度繰越抽出Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ年次有給休暇次年度繰越抽出Row(ByVal 社員番号 As String, ByVal 氏名 As String, ByVal 繰越日数 As Decimal, ByVal 新規取得日数 As Decimal, ByVal 有休計 As Decimal, ByVal 有休累計 As Decimal, ByVal 次年度繰越 As Decimal) As Q年次有給休暇次年度繰越抽出Row
            Dim rowQ年次有給休暇次年度繰越抽出Row As Q年次有給休暇次年度繰越抽出Row = CType(Me.NewRow,Q年次有給休暇次年度繰越抽出Row)
            Dim columnValuesArray() As Object = New Object() {社員番号, 氏名, 繰越日数, 新規取得日数, 有休計, 有休累計, 次年度繰越}
            rowQ年次有給休暇次年度繰越抽出Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ年次有給休暇次年度繰越抽出Row)
            Return rowQ年次有給休暇次年度繰越抽出Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q年次有給休暇次年度繰越抽出DataTable = CType(MyBase.Clone,Q年次有給休暇次年度繰越抽出DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q年次有給休暇次年度繰越抽出DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column社員番号 = MyBase.Columns("社員番号")
            Me.column氏名 = MyBase.Columns("氏名")
            Me.column繰越日数 = MyBase.Columns("繰越日数")
            Me.column新規取得日数 = MyBase.Columns("新規取得日数")
            Me.column有休計 = MyBase.Columns("有休計")
            Me.column有休累計 = MyBase.Columns("有休累計")
            Me.column次年度繰越 = MyBase.Columns("次年度繰越")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column社員番号 = New Global.System.Data.DataColumn("社員番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column社員番号)
            Me.column氏名 = New Global.System.Data.DataColumn("氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column氏名)
            Me.column繰越日数 = New Global.System.Data.DataColumn("繰越日数", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繰越日数)
            Me.column新規取得日数 = New Global.System.Data.DataColumn("新規取得日数", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column新規取得日数)
            Me.column有休計 = New Global.System.Data.DataColumn("有休計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有休計)
            Me.column有休累計 = New Global.System.Data.DataColumn("有休累計", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有休累計)
            Me.column次年度繰越 = New Global.System.Data.DataColumn("次年度繰越", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column次年度繰越)
            Me.column社員番号.AllowDBNull = false
            Me.column社員番号.MaxLength = 6
            Me.column氏名.MaxLength = 50
            Me.column有休累計.ReadOnly = true
            Me.column次年度繰越.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ年次有給休暇次年度繰越抽出Row() As Q年次有給休暇次年度繰越抽出Row
            Return CType(Me.NewRow,Q年次有給休暇次年度繰越抽出Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q年次有給休暇次年度繰越抽出Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q年次有給休暇次年度繰越抽出Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q年次有給休暇次年度繰越抽出RowChangedEvent) Is Nothing) Then
                RaiseEvent Q年次有給休暇次年度繰越抽出RowChanged(Me, New Q年次有給休暇次年度繰越抽出RowChangeEvent(CType(e.Row,Q年次有給休暇次年度繰越抽出Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q年次有給休暇次年度繰越抽出RowChangingEvent) Is Nothing) Then
                RaiseEvent Q年次有給休暇次年度繰越抽出RowChanging(Me, New Q年次有給休暇次年度繰越抽出RowChangeEvent(CType(e.Row,Q年次有給休暇次年度繰越抽出Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q年次有給休暇次年度繰越抽出RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q年次有給休暇次年度繰越抽出RowDeleted(Me, New Q年次有給休暇次年度繰越抽出RowChangeEvent(CType(e.Row,Q年次有給休暇次年度繰越抽出Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q年次有給休暇次年度繰越抽出RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q年次有給休暇次年度繰越抽出RowDeleting(Me, New Q年次有給休暇次年度繰越抽出RowChangeEvent(CType(e.Row,Q年次有給休暇次年度繰越抽出Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ年次有給休暇次年度繰越抽出Row(ByVal row As Q年次有給休暇次年度繰越抽出Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As __VisualBasic人事システム_SQLDataSet = New __VisualBasic人事システム_SQLDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Q年次有給休暇次年度繰越抽出DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class T社員給与情報マスターDataTable
        Inherits Global.System.Data.TypedTableBase(Of T社員給与情報マスターRow)
        
        Private column社員番号 As Global.System.Data.DataColumn
        
        Private column年度 As Global.System.Data.DataColumn
        
        Private column月分 As Global.System.Data.DataColumn
        
        Private column基本給 As Global.System.Data.DataColumn
        
        Private column基本給金額 As Global.System.Data.DataColumn
        
        Private column手当１ As Global.System.Data.DataColumn
        
        Private column手当１金額 As Global.System.Data.DataColumn
        
        Private column手当２ As Global.System.Data.DataColumn
        
        Private column手当２金額 As Global.System.Data.DataColumn
        
        Private column手当３ As Global.System.Data.DataColumn
        
        Private column手当３金額 As Global.System.Data.DataColumn
        
        Private column手当４ As Global.System.Data.DataColumn
        
        Private column手当４金額 As Global.System.Data.DataColumn
        
        Private column手当５ As Global.System.Data.DataColumn
        
        Private column手当５金額 As Global.System.Data.DataColumn
        
        Private column手当６ As Global.System.Data.DataColumn
        
        Private column手当６金額 As Global.System.Data.DataColumn
        
        Private column手当７ As Global.System.Data.DataColumn
        
        Private column手当７金額 As Global.System.Data.DataColumn
        
        Private column手当８ As Global.System.Data.DataColumn
        
        Private column手当８金額 As Global.System.Data.DataColumn
        
        Private column手当９ As Global.System.Data.DataColumn
        
        Private column手当９金額 As Global.System.Data.DataColumn
        
        Private column手当１０ As Global.System.Data.DataColumn
        
        Private column手当１０金額 As Global.System.Data.DataColumn
        
        Private column手当１１ As Global.System.Data.DataColumn
        
        Private column手当１１金額 As Global.System.Data.DataColumn
        
        Private column手当１２ As Global.System.Data.DataColumn
        
        Private column手当１２金額 As Global.System.Data.DataColumn
        
        Private column手当１３ As Global.System.Data.DataColumn
        
        Private column手当１３金額 As Global.System.Data.DataColumn
        
        Private column手当１４ As Global.System.Data.DataColumn
        
        Private column手当１４金額 As Global.System.Data.DataColumn
        
        Private column手当１５ As Global.System.Data.DataColumn
        
        Private column手当１５金額 As Global.System.Data.DataColumn
        
        Private column手当１６ As Global.System.Data.DataColumn
        
        Private column手当１６金額 As Global.System.Data.DataColumn
        
        Private column手当１７ As Global.System.Data.DataColumn
        
        Private column手当１７金額 As Global.System.Data.DataColumn
        
        Private column手当１８ As Global.System.Data.DataColumn
        
        Private column手当１８金額 As Global.System.Data.DataColumn
        
        Private column手当１９ As Global.System.Data.DataColumn
        
        Private column手当１９金額 As Global.System.Data.DataColumn
        
        Private column手当２０ As Global.System.Data.DataColumn
        
        Private column手当２０金額 As Global.System.Data.DataColumn
        
        Private column控除１ As Global.System.Data.DataColumn
        
        Private column控除１金額 As Global.System.Data.DataColumn
        
        Private column控除２ As Global.System.Data.DataColumn
        
        Private column控除２金額 As Global.System.Data.DataColumn
        
        Private column控除３ As Global.System.Data.DataColumn
        
        Private column控除３金額 As Global.System.Data.DataColumn
        
        Private column控除４ As Global.System.Data.DataColumn
        
        Private column控除４金額 As Global.System.Data.DataColumn
        
        Private column控除５ As Global.System.Data.DataColumn
        
        Private column控除５金額 As Global.System.Data.DataColumn
        
        Private column控除６ As Global.System.Data.DataColumn
        
        Private column控除６金額 As Global.System.Data.DataColumn
        
        Private column控除７ As Global.System.Data.DataColumn
        
        Private column控除７金額 As Global.System.Data.DataColumn
        
        Private column控除８ As Global.System.Data.DataColumn
        
        Private column控除８金額 As Global.System.Data.DataColumn
        
        Private column控除９ As Global.System.Data.DataColumn
        
        Private column控除９金額 As Global.System.Data.DataColumn
        
        Private column控除１０ As Global.System.Data.DataColumn
        
        Private column控除１０金額 As Global.System.Data.DataColumn
        
        Private column控除１１ As Global.System.Data.DataColumn
        
        Private column控除１１金額 As Global.System.Data.DataColumn
        
        Private column控除１２ As Global.System.Data.DataColumn
        
        Private column控除１２金額 As Global.System.Data.DataColumn
        
        Private column控除１３ As Global.System.Data.DataColumn
        
        Private column控除１３金額 As Global.System.Data.DataColumn
        
        Private column控除１４ As Global.System.Data.DataColumn
        
        Private column控除１４金額 As Global.System.Data.DataColumn
        
        Private column控除１５ As Global.System.Data.DataColumn
        
        Private column控除１５金額 As Global.System.Data.DataColumn
        
        Private column控除１６ As Global.System.Data.DataColumn
        
        Private column控除１６金額 As Global.System.Data.DataColumn
        
        Private column控除１７ As Global.System.Data.DataColumn
        
        Private column控除１７金額 As Global.System.Data.DataColumn
        
        Private column控除１８ As Global.System.Data.DataColumn
        
        Private column控除１８金額 As Global.System.Data.DataColumn
        
        Private column控除１９ As Global.System.Data.DataColumn
        
        Private column控除１９金額 As Global.System.Data.DataColumn
        
        Private column控除２０ As Global.System.Data.DataColumn
        
        Private column控除２０金額 As Global.System.Data.DataColumn
        
        Private column銀行コード As Global.System.Data.DataColumn
        
        Private column支店コード As Global.System.Data.DataColumn
        
        Private column銀行支店コード代入用 As Global.System.Data.DataColumn
        
        Private column支店名代入用 As Global.System.Data.DataColumn
        
        Private column種 As Global.System.Data.DataColumn
        
        Private column口座番号 As Global.System.Data.DataColumn
        
        Private column電話番号 As Global.System.Data.DataColumn
        
        Private column口座名義 As Global.System.Data.DataColumn
        
        Private column入力日 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T社員給与情報マスター"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 社員番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column社員番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 年度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column年度
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 月分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column月分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 基本給Column() As Global.System.Data.DataColumn
            Get
                Return Me.column基本給
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 基本給金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column基本給金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当２金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当２金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当３金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当３金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当４金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当４金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当５金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当５金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当６金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当６金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当７金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当７金額
            End Get
        End Property
        
    End Class
    
End Class
