Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EmployeeDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmployeeMasterSubRow)
        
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
                Return Me.emailColumn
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
                Return Me.postingAddress1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 赴任先住所２Column() As Global.System.Data.DataColumn
            Get
                Return Me.postingAddress2Column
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EmployeeMasterSubRow
            Get
                Return CType(Me.Rows(index),EmployeeMasterSubRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddEmployeeMasterMain12Row(ByVal row As EmployeeMasterSubRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddEmployeeMasterMain12Row( _
                    ByVal 社員番号 As String,  _
                    ByVal 氏名 As String,  _
                    ByVal フリガナ As String,  _
                    ByVal 性別 As String,  _
                    ByVal 生年月日 As Date,  _
                    ByVal 年齢 As Integer,  _
                    ByVal 入社年月日 As Date,  _
                    ByVal 勤続１ As Integer,  _
                    ByVal 退職年月日 As Date,  _
                    ByVal 勤続２ As Integer,  _
                    ByVal 自宅郵便番号 As String,  _
                    ByVal 自宅住所１ As String,  _
                    ByVal 自宅住所２ As String,  _
                    ByVal 電話番号 As String,  _
                    ByVal 最終学歴 As String,  _
                    ByVal 学校名 As String,  _
                    ByVal 履修専攻 As String,  _
                    ByVal 卒業年月日 As Date,  _
                    ByVal 写真 As String,  _
                    ByVal 卒業中退 As String,  _
                    ByVal 異動年月日 As Date,  _
                    ByVal 部署コード As String,  _
                    ByVal 部署名 As String,  _
                    ByVal 役職コード As String,  _
                    ByVal 役職名 As String,  _
                    ByVal 等級コード As String,  _
                    ByVal 等級名 As String,  _
                    ByVal txtImageNote As String,  _
                    ByVal 備考 As String,  _
                    ByVal 携帯電話 As String,  _
                    ByVal Ｅメール As String,  _
                    ByVal 赴任先郵便番号 As String,  _
                    ByVal 赴任先住所１ As String,  _
                    ByVal 赴任先住所２ As String,  _
                    ByVal 赴任先電話番号 As String,  _
                    ByVal 本籍 As String,  _
                    ByVal 繰越日数 As Short,  _
                    ByVal 新規取得日数 As Short) As EmployeeMasterSubRow
            Dim rowQ社員マスターメイン１２Row As EmployeeMasterSubRow = CType(Me.NewRow,EmployeeMasterSubRow)
            Dim columnValuesArray() As Object = New Object() {社員番号, 氏名, フリガナ, 性別, 生年月日, 年齢, 入社年月日, 勤続１, 退職年月日, 勤続２, 自宅郵便番号, 自宅住所１, 自宅住所２, 電話番号, 最終学歴, 学校名, 履修専攻, 卒業年月日, 写真, 卒業中退, 異動年月日, 部署コード, 部署名, 役職コード, 役職名, 等級コード, 等級名, txtImageNote, 備考, 携帯電話, Ｅメール, 赴任先郵便番号, 赴任先住所１, 赴任先住所２, 赴任先電話番号, 本籍, 繰越日数, 新規取得日数}
            rowQ社員マスターメイン１２Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ社員マスターメイン１２Row)
            Return rowQ社員マスターメイン１２Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy社員番号(ByVal 社員番号 As String) As EmployeeMasterSubRow
            Return CType(Me.Rows.Find(New Object() {社員番号}),EmployeeMasterSubRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EmployeeDataTable = CType(MyBase.Clone,EmployeeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmployeeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column社員番号 = MyBase.Columns("社員番号")
            Me.column氏名 = MyBase.Columns("氏名")
            Me.columnフリガナ = MyBase.Columns("フリガナ")
            Me.column性別 = MyBase.Columns("性別")
            Me.column生年月日 = MyBase.Columns("生年月日")
            Me.column年齢 = MyBase.Columns("年齢")
            Me.column入社年月日 = MyBase.Columns("入社年月日")
            Me.columnServiceYears1 = MyBase.Columns("勤続１")
            Me.column退職年月日 = MyBase.Columns("退職年月日")
            Me.columnServiceYears2 = MyBase.Columns("勤続２")
            Me.column自宅郵便番号 = MyBase.Columns("自宅郵便番号")
            Me.columnHomeAddress1 = MyBase.Columns("自宅住所１")
            Me.columnHomeAddress2 = MyBase.Columns("自宅住所２")
            Me.column電話番号 = MyBase.Columns("電話番号")
            Me.column最終学歴 = MyBase.Columns("最終学歴")
            Me.column学校名 = MyBase.Columns("学校名")
            Me.column履修専攻 = MyBase.Columns("履修専攻")
            Me.column卒業年月日 = MyBase.Columns("卒業年月日")
            Me.column写真 = MyBase.Columns("写真")
            Me.column卒業中退 = MyBase.Columns("卒業中退")
            Me.column異動年月日 = MyBase.Columns("異動年月日")
            Me.column部署コード = MyBase.Columns("部署コード")
            Me.column部署名 = MyBase.Columns("部署名")
            Me.column役職コード = MyBase.Columns("役職コード")
            Me.column役職名 = MyBase.Columns("役職名")
            Me.column等級コード = MyBase.Columns("等級コード")
            Me.column等級名 = MyBase.Columns("等級名")
            Me.columntxtImageNote = MyBase.Columns("txtImageNote")
            Me.column備考 = MyBase.Columns("備考")
            Me.column携帯電話 = MyBase.Columns("携帯電話")
            Me.emailColumn = MyBase.Columns("Ｅメール")
            Me.column赴任先郵便番号 = MyBase.Columns("赴任先郵便番号")
            Me.postingAddress1Column = MyBase.Columns("赴任先住所１")
            Me.postingAddress2Column = MyBase.Columns("赴任先住所２")
            Me.column赴任先電話番号 = MyBase.Columns("赴任先電話番号")
            Me.column本籍 = MyBase.Columns("本籍")
            Me.column繰越日数 = MyBase.Columns("繰越日数")
            Me.column新規取得日数 = MyBase.Columns("新規取得日数")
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
            Me.column年齢 = New Global.System.Data.DataColumn("年齢", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年齢)
            Me.column入社年月日 = New Global.System.Data.DataColumn("入社年月日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入社年月日)
            Me.columnServiceYears1 = New Global.System.Data.DataColumn("勤続１", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceYears1)
            Me.column退職年月日 = New Global.System.Data.DataColumn("退職年月日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column退職年月日)
            Me.columnServiceYears2 = New Global.System.Data.DataColumn("勤続２", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceYears2)
            Me.column自宅郵便番号 = New Global.System.Data.DataColumn("自宅郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column自宅郵便番号)
            Me.columnHomeAddress1 = New Global.System.Data.DataColumn("自宅住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomeAddress1)
            Me.columnHomeAddress2 = New Global.System.Data.DataColumn("自宅住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomeAddress2)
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
            Me.column写真 = New Global.System.Data.DataColumn("写真", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column写真)
            Me.column卒業中退 = New Global.System.Data.DataColumn("卒業中退", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column卒業中退)
            Me.column異動年月日 = New Global.System.Data.DataColumn("異動年月日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column異動年月日)
            Me.column部署コード = New Global.System.Data.DataColumn("部署コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column部署コード)
            Me.column部署名 = New Global.System.Data.DataColumn("部署名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column部署名)
            Me.column役職コード = New Global.System.Data.DataColumn("役職コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column役職コード)
            Me.column役職名 = New Global.System.Data.DataColumn("役職名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column役職名)
            Me.column等級コード = New Global.System.Data.DataColumn("等級コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column等級コード)
            Me.column等級名 = New Global.System.Data.DataColumn("等級名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column等級名)
            Me.columntxtImageNote = New Global.System.Data.DataColumn("txtImageNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtImageNote)
            Me.column備考 = New Global.System.Data.DataColumn("備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考)
            Me.column携帯電話 = New Global.System.Data.DataColumn("携帯電話", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column携帯電話)
            Me.emailColumn = New Global.System.Data.DataColumn("Ｅメール", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.emailColumn)
            Me.column赴任先郵便番号 = New Global.System.Data.DataColumn("赴任先郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column赴任先郵便番号)
            Me.postingAddress1Column = New Global.System.Data.DataColumn("赴任先住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.postingAddress1Column)
            Me.postingAddress2Column = New Global.System.Data.DataColumn("赴任先住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.postingAddress2Column)
            Me.column赴任先電話番号 = New Global.System.Data.DataColumn("赴任先電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column赴任先電話番号)
            Me.column本籍 = New Global.System.Data.DataColumn("本籍", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column本籍)
            Me.column繰越日数 = New Global.System.Data.DataColumn("繰越日数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繰越日数)
            Me.column新規取得日数 = New Global.System.Data.DataColumn("新規取得日数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column新規取得日数)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column社員番号}, true))
            Me.column社員番号.AllowDBNull = false
            Me.column社員番号.Unique = true
            Me.column社員番号.MaxLength = 6
            Me.column氏名.MaxLength = 50
            Me.columnフリガナ.MaxLength = 50
            Me.column性別.MaxLength = 2
            Me.column年齢.ReadOnly = true
            Me.columnServiceYears1.ReadOnly = true
            Me.columnServiceYears2.ReadOnly = true
            Me.column自宅郵便番号.MaxLength = 8
            Me.columnHomeAddress1.MaxLength = 255
            Me.columnHomeAddress2.MaxLength = 255
            Me.column電話番号.MaxLength = 12
            Me.column最終学歴.MaxLength = 10
            Me.column学校名.MaxLength = 255
            Me.column履修専攻.MaxLength = 255
            Me.column写真.MaxLength = 255
            Me.column卒業中退.MaxLength = 4
            Me.column部署コード.MaxLength = 4
            Me.column部署名.MaxLength = 20
            Me.column役職コード.MaxLength = 4
            Me.column役職名.MaxLength = 20
            Me.column等級コード.MaxLength = 4
            Me.column等級名.MaxLength = 10
            Me.columntxtImageNote.MaxLength = 255
            Me.column備考.MaxLength = 1073741823
            Me.column携帯電話.MaxLength = 13
            Me.emailColumn.MaxLength = 255
            Me.column赴任先郵便番号.MaxLength = 8
            Me.postingAddress1Column.MaxLength = 255
            Me.postingAddress2Column.MaxLength = 255
            Me.column赴任先電話番号.MaxLength = 12
            Me.column本籍.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewEmployeeMasterMain12Row() As EmployeeMasterSubRow
            Return CType(Me.NewRow,EmployeeMasterSubRow)
        End Function
        
    End Class
    
End Class
