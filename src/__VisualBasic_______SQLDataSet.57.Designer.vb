Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class T会社情報DataTable
        Inherits Global.System.Data.TypedTableBase(Of T会社情報Row)
        
        Private column会社名 As Global.System.Data.DataColumn
        
        Private column郵便番号 As Global.System.Data.DataColumn
        
        Private column住所１ As Global.System.Data.DataColumn
        
        Private column住所２ As Global.System.Data.DataColumn
        
        Private column代表電話番号 As Global.System.Data.DataColumn
        
        Private columnファックス番号 As Global.System.Data.DataColumn
        
        Private column会社ロゴ As Global.System.Data.DataColumn
        
        Private column代表者役職 As Global.System.Data.DataColumn
        
        Private column代表者氏名 As Global.System.Data.DataColumn
        
        Private columnメールアドレス As Global.System.Data.DataColumn
        
        Private columnメール署名 As Global.System.Data.DataColumn
        
        Private column銀行名 As Global.System.Data.DataColumn
        
        Private column支店名 As Global.System.Data.DataColumn
        
        Private column口座種別 As Global.System.Data.DataColumn
        
        Private column口座名義 As Global.System.Data.DataColumn
        
        Private column口座番号 As Global.System.Data.DataColumn
        
        Private column口座名義フリガナ As Global.System.Data.DataColumn
        
        Private columnブラウザ1コード As Global.System.Data.DataColumn
        
        Private columnブラウザ2コード As Global.System.Data.DataColumn
        
        Private column画像フォルダパス１ As Global.System.Data.DataColumn
        
        Private column画像フォルダパス２ As Global.System.Data.DataColumn
        
        Private column画像フォルダパス３ As Global.System.Data.DataColumn
        
        Private column画像フォルダパス４ As Global.System.Data.DataColumn
        
        Private column画像フォルダパス５ As Global.System.Data.DataColumn
        
        Private columnPDFフォルダパス As Global.System.Data.DataColumn
        
        Private column接続文字列 As Global.System.Data.DataColumn
        
        Private column全面表示 As Global.System.Data.DataColumn
        
        Private columnプロダクトキー As Global.System.Data.DataColumn
        
        Private columnSSMSパス As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T会社情報"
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
        Public ReadOnly Property 会社名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column会社名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 住所１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住所１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 住所２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住所２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 代表電話番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column代表電話番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ファックス番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnファックス番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 会社ロゴColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column会社ロゴ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 代表者役職Column() As Global.System.Data.DataColumn
            Get
                Return Me.column代表者役職
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 代表者氏名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column代表者氏名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property メールアドレスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnメールアドレス
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property メール署名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnメール署名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 銀行名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column銀行名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 支店名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支店名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 口座種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column口座種別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 口座名義Column() As Global.System.Data.DataColumn
            Get
                Return Me.column口座名義
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 口座番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column口座番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 口座名義フリガナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column口座名義フリガナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ブラウザ1コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnブラウザ1コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ブラウザ2コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnブラウザ2コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 画像フォルダパス１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column画像フォルダパス１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 画像フォルダパス２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column画像フォルダパス２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 画像フォルダパス３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column画像フォルダパス３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 画像フォルダパス４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column画像フォルダパス４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 画像フォルダパス５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column画像フォルダパス５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PDFフォルダパスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDFフォルダパス
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 接続文字列Column() As Global.System.Data.DataColumn
            Get
                Return Me.column接続文字列
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 全面表示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column全面表示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property プロダクトキーColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnプロダクトキー
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SSMSパスColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSMSパス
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T会社情報Row
            Get
                Return CType(Me.Rows(index),T会社情報Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T会社情報RowChanging As T会社情報RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T会社情報RowChanged As T会社情報RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T会社情報RowDeleting As T会社情報RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T会社情報RowDeleted As T会社情報RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddT会社情報Row(ByVal row As T会社情報Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddT会社情報Row(ByVal 会社名 As String, ByVal 郵便番号 As String, ByVal 住所１ As String, ByVal 住所２ As String, ByVal 代表電話番号 As String, ByVal ファックス番号 As String, ByVal 会社ロゴ() As Byte, ByVal 代表者役職 As String, ByVal 代表者氏名 As String, ByVal メールアドレス As String, ByVal メール署名 As String, ByVal 銀行名 As String, ByVal 支店名 As String, ByVal 口座種別 As String, ByVal 口座名義 As String, ByVal 口座番号 As String, ByVal 口座名義フリガナ As String, ByVal ブラウザ1コード As String, ByVal ブラウザ2コード As String, ByVal 画像フォルダパス１ As String, ByVal 画像フォルダパス２ As String, ByVal 画像フォルダパス３ As String, ByVal 画像フォルダパス４ As String, ByVal 画像フォルダパス５ As String, ByVal PDFフォルダパス As String, ByVal 接続文字列 As String, ByVal 全面表示 As Boolean, ByVal プロダクトキー As String, ByVal SSMSパス As String) As T会社情報Row
            Dim row物件台帳 As T会社情報Row = CType(Me.NewRow,T会社情報Row)
            Dim columnValuesArray() As Object = New Object() {会社名, 郵便番号, 住所１, 住所２, 代表電話番号, ファックス番号, 会社ロゴ, 代表者役職, 代表者氏名, メールアドレス, メール署名, 銀行名, 支店名, 口座種別, 口座名義, 口座番号, 口座名義フリガナ, ブラウザ1コード, ブラウザ2コード, 画像フォルダパス１, 画像フォルダパス２, 画像フォルダパス３, 画像フォルダパス４, 画像フォルダパス５, PDFフォルダパス, 接続文字列, 全面表示, プロダクトキー, SSMSパス}
            row物件台帳.ItemArray = columnValuesArray
            Me.Rows.Add(row物件台帳)
            Return row物件台帳
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy会社名(ByVal 会社名 As String) As T会社情報Row
            Return CType(Me.Rows.Find(New Object() {会社名}),T会社情報Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T会社情報DataTable = CType(MyBase.Clone,T会社情報DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T会社情報DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column会社名 = MyBase.Columns("会社名")
            Me.column郵便番号 = MyBase.Columns("郵便番号")
            Me.column住所１ = MyBase.Columns("住所１")
            Me.column住所２ = MyBase.Columns("住所２")
            Me.column代表電話番号 = MyBase.Columns("代表電話番号")
            Me.columnファックス番号 = MyBase.Columns("ファックス番号")
            Me.column会社ロゴ = MyBase.Columns("会社ロゴ")
            Me.column代表者役職 = MyBase.Columns("代表者役職")
            Me.column代表者氏名 = MyBase.Columns("代表者氏名")
            Me.columnメールアドレス = MyBase.Columns("メールアドレス")
            Me.columnメール署名 = MyBase.Columns("メール署名")
            Me.column銀行名 = MyBase.Columns("銀行名")
            Me.column支店名 = MyBase.Columns("支店名")
            Me.column口座種別 = MyBase.Columns("口座種別")
            Me.column口座名義 = MyBase.Columns("口座名義")
            Me.column口座番号 = MyBase.Columns("口座番号")
            Me.column口座名義フリガナ = MyBase.Columns("口座名義フリガナ")
            Me.columnブラウザ1コード = MyBase.Columns("ブラウザ1コード")
            Me.columnブラウザ2コード = MyBase.Columns("ブラウザ2コード")
            Me.column画像フォルダパス１ = MyBase.Columns("画像フォルダパス１")
            Me.column画像フォルダパス２ = MyBase.Columns("画像フォルダパス２")
            Me.column画像フォルダパス３ = MyBase.Columns("画像フォルダパス３")
            Me.column画像フォルダパス４ = MyBase.Columns("画像フォルダパス４")
            Me.column画像フォルダパス５ = MyBase.Columns("画像フォルダパス５")
            Me.columnPDFフォルダパス = MyBase.Columns("PDFフォルダパス")
            Me.column接続文字列 = MyBase.Columns("接続文字列")
            Me.column全面表示 = MyBase.Columns("全面表示")
            Me.columnプロダクトキー = MyBase.Columns("プロダクトキー")
            Me.columnSSMSパス = MyBase.Columns("SSMSパス")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column会社名 = New Global.System.Data.DataColumn("会社名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column会社名)
            Me.column郵便番号 = New Global.System.Data.DataColumn("郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column郵便番号)
            Me.column住所１ = New Global.System.Data.DataColumn("住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住所１)
            Me.column住所２ = New Global.System.Data.DataColumn("住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住所２)
            Me.column代表電話番号 = New Global.System.Data.DataColumn("代表電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column代表電話番号)
            Me.columnファックス番号 = New Global.System.Data.DataColumn("ファックス番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnファックス番号)
            Me.column会社ロゴ = New Global.System.Data.DataColumn("会社ロゴ", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column会社ロゴ)
            Me.column代表者役職 = New Global.System.Data.DataColumn("代表者役職", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column代表者役職)
            Me.column代表者氏名 = New Global.System.Data.DataColumn("代表者氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column代表者氏名)
            Me.columnメールアドレス = New Global.System.Data.DataColumn("メールアドレス", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメールアドレス)
            Me.columnメール署名 = New Global.System.Data.DataColumn("メール署名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメール署名)
            Me.column銀行名 = New Global.System.Data.DataColumn("銀行名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行名)
            Me.column支店名 = New Global.System.Data.DataColumn("支店名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店名)
            Me.column口座種別 = New Global.System.Data.DataColumn("口座種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座種別)
            Me.column口座名義 = New Global.System.Data.DataColumn("口座名義", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座名義)
            Me.column口座番号 = New Global.System.Data.DataColumn("口座番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座番号)
            Me.column口座名義フリガナ = New Global.System.Data.DataColumn("口座名義フリガナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座名義フリガナ)
            Me.columnブラウザ1コード = New Global.System.Data.DataColumn("ブラウザ1コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnブラウザ1コード)
            Me.columnブラウザ2コード = New Global.System.Data.DataColumn("ブラウザ2コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnブラウザ2コード)
            Me.column画像フォルダパス１ = New Global.System.Data.DataColumn("画像フォルダパス１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像フォルダパス１)
            Me.column画像フォルダパス２ = New Global.System.Data.DataColumn("画像フォルダパス２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像フォルダパス２)
            Me.column画像フォルダパス３ = New Global.System.Data.DataColumn("画像フォルダパス３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像フォルダパス３)
            Me.column画像フォルダパス４ = New Global.System.Data.DataColumn("画像フォルダパス４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像フォルダパス４)
            Me.column画像フォルダパス５ = New Global.System.Data.DataColumn("画像フォルダパス５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像フォルダパス５)
            Me.columnPDFフォルダパス = New Global.System.Data.DataColumn("PDFフォルダパス", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDFフォルダパス)
            Me.column接続文字列 = New Global.System.Data.DataColumn("接続文字列", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column接続文字列)
            Me.column全面表示 = New Global.System.Data.DataColumn("全面表示", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column全面表示)
            Me.columnプロダクトキー = New Global.System.Data.DataColumn("プロダクトキー", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnプロダクトキー)
            Me.columnSSMSパス = New Global.System.Data.DataColumn("SSMSパス", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSMSパス)
            Me.column会社名.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T会社情報Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T会社情報Row)
        End Function
        
    End Class
    
End Class
