Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T社員給与情報マスターDataTable
        Inherits Global.System.Data.TypedTableBase(Of T社員給与情報マスターRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T社員給与情報マスターRowChanging(Me, New T社員給与情報マスターRowChangeEvent(CType(e.Row,T社員給与情報マスターRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T社員給与情報マスターRowDeleted(Me, New T社員給与情報マスターRowChangeEvent(CType(e.Row,T社員給与情報マスターRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T社員給与情報マスターRowDeleting(Me, New T社員給与情報マスターRowChangeEvent(CType(e.Row,T社員給与情報マスターRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveT社員給与情報マスターRow(ByVal row As T社員給与情報マスターRow)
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
            attribute2.FixedValue = "T社員給与情報マスターDataTable"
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
    Partial Public Class T社員給与情報マスター累積DataTable
        Inherits Global.System.Data.TypedTableBase(Of T社員給与情報マスター累積Row)
        
        Private column明細コード As Global.System.Data.DataColumn
        
        Private columnチェック As Global.System.Data.DataColumn
        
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T社員給与情報マスター累積RowChanging As T社員給与情報マスター累積RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T社員給与情報マスター累積RowChanged As T社員給与情報マスター累積RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T社員給与情報マスター累積RowDeleting As T社員給与情報マスター累積RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T社員給与情報マスター累積RowDeleted As T社員給与情報マスター累積RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T社員給与情報マスター累積"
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
        Public ReadOnly Property 明細コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column明細コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnチェック
            End Get
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当８金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当８金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当９金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当９金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１０金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１０金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１１金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１１金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１２金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１２金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１３金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１３金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１４金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１４金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１５金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１５金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１６金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１６金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１７金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１７金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１８金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１８金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当１９金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当１９金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当２０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当２０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手当２０金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column手当２０金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除１金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除１金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除２金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除２金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除３金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除３金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除４金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除４金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除５金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除５金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除６金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除６金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 控除７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除７
            End Get
        End Property
        
    End Class
    
End Class
