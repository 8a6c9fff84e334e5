Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q社員カードDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q社員カードRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column社員番号 = MyBase.Columns("社員番号")
            Me.column氏名 = MyBase.Columns("氏名")
            Me.columnフリガナ = MyBase.Columns("フリガナ")
            Me.column性別 = MyBase.Columns("性別")
            Me.column生年月日 = MyBase.Columns("生年月日")
            Me.column入社年月日 = MyBase.Columns("入社年月日")
            Me.column退職年月日 = MyBase.Columns("退職年月日")
            Me.column自宅郵便番号 = MyBase.Columns("自宅郵便番号")
            Me.column自宅住所１ = MyBase.Columns("自宅住所１")
            Me.column自宅住所２ = MyBase.Columns("自宅住所２")
            Me.column電話番号 = MyBase.Columns("電話番号")
            Me.column最終学歴 = MyBase.Columns("最終学歴")
            Me.column学校名 = MyBase.Columns("学校名")
            Me.column履修専攻 = MyBase.Columns("履修専攻")
            Me.column卒業年月日 = MyBase.Columns("卒業年月日")
            Me.column卒業中退 = MyBase.Columns("卒業中退")
            Me.column異動年月日 = MyBase.Columns("異動年月日")
            Me.column部署名 = MyBase.Columns("部署名")
            Me.column役職名 = MyBase.Columns("役職名")
            Me.column等級名 = MyBase.Columns("等級名")
            Me.columnファックス = MyBase.Columns("ファックス")
            Me.column携帯電話 = MyBase.Columns("携帯電話")
            Me.columnＥメール = MyBase.Columns("Ｅメール")
            Me.column赴任先郵便番号 = MyBase.Columns("赴任先郵便番号")
            Me.column赴任先住所１ = MyBase.Columns("赴任先住所１")
            Me.column赴任先住所２ = MyBase.Columns("赴任先住所２")
            Me.column赴任先電話番号 = MyBase.Columns("赴任先電話番号")
            Me.column写真 = MyBase.Columns("写真")
            Me.column健康保険証番号 = MyBase.Columns("健康保険証番号")
            Me.column厚生年金番号 = MyBase.Columns("厚生年金番号")
            Me.column雇用保険番号 = MyBase.Columns("雇用保険番号")
            Me.column備考 = MyBase.Columns("備考")
            Me.column所属部署電話番号 = MyBase.Columns("所属部署電話番号")
            Me.column緊急連絡先 = MyBase.Columns("緊急連絡先")
            Me.column続柄 = MyBase.Columns("続柄")
            Me.column連絡先氏名 = MyBase.Columns("連絡先氏名")
            Me.column共済年金番号１ = MyBase.Columns("共済年金番号１")
            Me.column共済年金番号２ = MyBase.Columns("共済年金番号２")
            Me.column共済年金番号３ = MyBase.Columns("共済年金番号３")
            Me.column共済年金番号４ = MyBase.Columns("共済年金番号４")
            Me.column共済年金番号５ = MyBase.Columns("共済年金番号５")
            Me.column共済年金番号６ = MyBase.Columns("共済年金番号６")
            Me.column本籍 = MyBase.Columns("本籍")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column社員番号 = New Global.System.Data.DataColumn("社員番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column社員番号)
            Me.column氏名 = New Global.System.Data.DataColumn("氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column氏名)
            Me.columnフリガナ = New Global.System.Data.DataColumn("フリガナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnフリガナ)
            Me.column性別 = New Global.System.Data.DataColumn("性別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column性別)
            Me.column生年月日 = New Global.System.Data.DataColumn("生年月日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column生年月日)
            Me.column入社年月日 = New Global.System.Data.DataColumn("入社年月日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入社年月日)
            Me.column退職年月日 = New Global.System.Data.DataColumn("退職年月日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column退職年月日)
            Me.column自宅郵便番号 = New Global.System.Data.DataColumn("自宅郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column自宅郵便番号)
            Me.column自宅住所１ = New Global.System.Data.DataColumn("自宅住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column自宅住所１)
            Me.column自宅住所２ = New Global.System.Data.DataColumn("自宅住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column自宅住所２)
            Me.column電話番号 = New Global.System.Data.DataColumn("電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電話番号)
            Me.column最終学歴 = New Global.System.Data.DataColumn("最終学歴", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最終学歴)
            Me.column学校名 = New Global.System.Data.DataColumn("学校名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column学校名)
            Me.column履修専攻 = New Global.System.Data.DataColumn("履修専攻", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column履修専攻)
            Me.column卒業年月日 = New Global.System.Data.DataColumn("卒業年月日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column卒業年月日)
            Me.column卒業中退 = New Global.System.Data.DataColumn("卒業中退", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column卒業中退)
            Me.column異動年月日 = New Global.System.Data.DataColumn("異動年月日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column異動年月日)
            Me.column部署名 = New Global.System.Data.DataColumn("部署名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column部署名)
            Me.column役職名 = New Global.System.Data.DataColumn("役職名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column役職名)
            Me.column等級名 = New Global.System.Data.DataColumn("等級名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column等級名)
            Me.columnファックス = New Global.System.Data.DataColumn("ファックス", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnファックス)
            Me.column携帯電話 = New Global.System.Data.DataColumn("携帯電話", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column携帯電話)
            Me.columnＥメール = New Global.System.Data.DataColumn("Ｅメール", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnＥメール)
            Me.column赴任先郵便番号 = New Global.System.Data.DataColumn("赴任先郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column赴任先郵便番号)
            Me.column赴任先住所１ = New Global.System.Data.DataColumn("赴任先住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column赴任先住所１)
            Me.column赴任先住所２ = New Global.System.Data.DataColumn("赴任先住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column赴任先住所２)
            Me.column赴任先電話番号 = New Global.System.Data.DataColumn("赴任先電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column赴任先電話番号)
            Me.column写真 = New Global.System.Data.DataColumn("写真", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column写真)
            Me.column健康保険証番号 = New Global.System.Data.DataColumn("健康保険証番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column健康保険証番号)
            Me.column厚生年金番号 = New Global.System.Data.DataColumn("厚生年金番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column厚生年金番号)
            Me.column雇用保険番号 = New Global.System.Data.DataColumn("雇用保険番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column雇用保険番号)
            Me.column備考 = New Global.System.Data.DataColumn("備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考)
            Me.column所属部署電話番号 = New Global.System.Data.DataColumn("所属部署電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所属部署電話番号)
            Me.column緊急連絡先 = New Global.System.Data.DataColumn("緊急連絡先", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column緊急連絡先)
            Me.column続柄 = New Global.System.Data.DataColumn("続柄", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column続柄)
            Me.column連絡先氏名 = New Global.System.Data.DataColumn("連絡先氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column連絡先氏名)
            Me.column共済年金番号１ = New Global.System.Data.DataColumn("共済年金番号１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共済年金番号１)
            Me.column共済年金番号２ = New Global.System.Data.DataColumn("共済年金番号２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共済年金番号２)
            Me.column共済年金番号３ = New Global.System.Data.DataColumn("共済年金番号３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共済年金番号３)
            Me.column共済年金番号４ = New Global.System.Data.DataColumn("共済年金番号４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共済年金番号４)
            Me.column共済年金番号５ = New Global.System.Data.DataColumn("共済年金番号５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共済年金番号５)
            Me.column共済年金番号６ = New Global.System.Data.DataColumn("共済年金番号６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共済年金番号６)
            Me.column本籍 = New Global.System.Data.DataColumn("本籍", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column本籍)
            Me.column社員番号.AllowDBNull = false
            Me.column社員番号.MaxLength = 6
            Me.column氏名.MaxLength = 50
            Me.columnフリガナ.MaxLength = 50
            Me.column性別.MaxLength = 2
            Me.column自宅郵便番号.MaxLength = 8
            Me.column自宅住所１.MaxLength = 255
            Me.column自宅住所２.MaxLength = 255
            Me.column電話番号.MaxLength = 12
            Me.column最終学歴.MaxLength = 10
            Me.column学校名.MaxLength = 255
            Me.column履修専攻.MaxLength = 255
            Me.column卒業中退.MaxLength = 4
            Me.column部署名.MaxLength = 20
            Me.column役職名.MaxLength = 20
            Me.column等級名.MaxLength = 10
            Me.columnファックス.MaxLength = 12
            Me.column携帯電話.MaxLength = 13
            Me.columnＥメール.MaxLength = 255
            Me.column赴任先郵便番号.MaxLength = 8
            Me.column赴任先住所１.MaxLength = 255
            Me.column赴任先住所２.MaxLength = 255
            Me.column赴任先電話番号.MaxLength = 12
            Me.column写真.MaxLength = 255
            Me.column健康保険証番号.MaxLength = 40
            Me.column厚生年金番号.MaxLength = 40
            Me.column雇用保険番号.MaxLength = 40
            Me.column備考.MaxLength = 1073741823
            Me.column所属部署電話番号.MaxLength = 12
            Me.column緊急連絡先.MaxLength = 13
            Me.column続柄.MaxLength = 20
            Me.column連絡先氏名.MaxLength = 255
            Me.column共済年金番号１.MaxLength = 40
            Me.column共済年金番号２.MaxLength = 40
            Me.column共済年金番号３.MaxLength = 40
            Me.column共済年金番号４.MaxLength = 40
            Me.column共済年金番号５.MaxLength = 40
            Me.column共済年金番号６.MaxLength = 40
            Me.column本籍.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ社員カードRow() As Q社員カードRow
            Return CType(Me.NewRow,Q社員カードRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q社員カードRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q社員カードRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q社員カードRowChangedEvent) Is Nothing) Then
                RaiseEvent Q社員カードRowChanged(Me, New Q社員カードRowChangeEvent(CType(e.Row,Q社員カードRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q社員カードRowChangingEvent) Is Nothing) Then
                RaiseEvent Q社員カードRowChanging(Me, New Q社員カードRowChangeEvent(CType(e.Row,Q社員カードRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q社員カードRowDeletedEvent) Is Nothing) Then
                RaiseEvent Q社員カードRowDeleted(Me, New Q社員カードRowChangeEvent(CType(e.Row,Q社員カードRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q社員カードRowDeletingEvent) Is Nothing) Then
                RaiseEvent Q社員カードRowDeleting(Me, New Q社員カードRowChangeEvent(CType(e.Row,Q社員カードRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ社員カードRow(ByVal row As Q社員カードRow)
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
            attribute2.FixedValue = "Q社員カードDataTable"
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
    Partial Public Class Q年次有給休暇年月DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q年次有給休暇年月Row)
        
        Private column年月 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q年次有給休暇年月"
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
        Public ReadOnly Property 年月Column() As Global.System.Data.DataColumn
            Get
                Return Me.column年月
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As Q年次有給休暇年月Row
            Get
                Return CType(Me.Rows(index),Q年次有給休暇年月Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q年次有給休暇年月RowChanging As Q年次有給休暇年月RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q年次有給休暇年月RowChanged As Q年次有給休暇年月RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q年次有給休暇年月RowDeleting As Q年次有給休暇年月RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q年次有給休暇年月RowDeleted As Q年次有給休暇年月RowChangeEventHandler
        
    End Class
    
End Class
