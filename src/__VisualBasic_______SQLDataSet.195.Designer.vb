Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T社員マスターRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 学校名() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.学校名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '学校名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.学校名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 履修専攻() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.履修専攻Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '履修専攻' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.履修専攻Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 卒業年月日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.卒業年月日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '卒業年月日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.卒業年月日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 卒業中退() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.卒業中退Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '卒業中退' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.卒業中退Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 履歴書画像１() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.履歴書画像１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '履歴書画像１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.履歴書画像１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 履歴書画像２() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.履歴書画像２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '履歴書画像２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.履歴書画像２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 履歴書画像３() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.履歴書画像３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '履歴書画像３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.履歴書画像３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 履歴書画像４() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.履歴書画像４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '履歴書画像４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.履歴書画像４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 健康保険証番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.健康保険証番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '健康保険証番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.健康保険証番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 厚生年金番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.厚生年金番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '厚生年金番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.厚生年金番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 雇用保険番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.雇用保険番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '雇用保険番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.雇用保険番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共済年金番号１() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.共済年金番号１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '共済年金番号１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.共済年金番号１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共済年金番号２() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.共済年金番号２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '共済年金番号２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.共済年金番号２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共済年金番号３() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.共済年金番号３Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '共済年金番号３' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.共済年金番号３Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共済年金番号４() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.共済年金番号４Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '共済年金番号４' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.共済年金番号４Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共済年金番号５() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.共済年金番号５Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '共済年金番号５' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.共済年金番号５Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 共済年金番号６() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.共済年金番号６Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '共済年金番号６' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.共済年金番号６Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 備考() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.備考Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '備考' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 所属部署電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.所属部署電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '所属部署電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.所属部署電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 繰越日数() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.繰越日数Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '繰越日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.繰越日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 新規取得日数() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.新規取得日数Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '新規取得日数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.新規取得日数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property メールチェック() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.メールチェックColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 'メールチェック' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.メールチェックColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property txtImageNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.txtImageNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 'txtImageNote' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.txtImageNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property txtImageNote2() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.txtImageNote2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 'txtImageNote2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.txtImageNote2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property txtImageNote3() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.txtImageNote3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 'txtImageNote3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.txtImageNote3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property txtImageNote4() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.txtImageNote4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 'txtImageNote4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.txtImageNote4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property txtImageNote5() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.txtImageNote5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 'txtImageNote5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.txtImageNote5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 本籍() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.本籍Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '本籍' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.本籍Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 年初居住地() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.年初居住地Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '年初居住地' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.年初居住地Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 職歴() As String
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.職歴Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '職歴' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.職歴Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 入力日() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT社員マスター.入力日Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T社員マスター' にある列 '入力日' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT社員マスター.入力日Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T残業集計マスターRow() As T残業集計マスターRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("T残業集計マスター_T社員マスター")),T残業集計マスターRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("T残業集計マスター_T社員マスター"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T社員給与情報マスターRow() As T社員給与情報マスターRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("T社員給与情報マスター_T社員マスター")),T社員給与情報マスターRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("T社員給与情報マスター_T社員マスター"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is氏名Null() As Boolean
            Return Me.IsNull(Me.tableT社員マスター.氏名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set氏名Null()
            Me(Me.tableT社員マスター.氏名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsフリガナNull() As Boolean
            Return Me.IsNull(Me.tableT社員マスター.フリガナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetフリガナNull()
            Me(Me.tableT社員マスター.フリガナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is性別Null() As Boolean
            Return Me.IsNull(Me.tableT社員マスター.性別Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set性別Null()
            Me(Me.tableT社員マスター.性別Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is生年月日Null() As Boolean
            Return Me.IsNull(Me.tableT社員マスター.生年月日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set生年月日Null()
            Me(Me.tableT社員マスター.生年月日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is入社年月日Null() As Boolean
            Return Me.IsNull(Me.tableT社員マスター.入社年月日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set入社年月日Null()
            Me(Me.tableT社員マスター.入社年月日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is退職年月日Null() As Boolean
            Return Me.IsNull(Me.tableT社員マスター.退職年月日Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set退職年月日Null()
            Me(Me.tableT社員マスター.退職年月日Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is自宅郵便番号Null() As Boolean
            Return Me.IsNull(Me.tableT社員マスター.自宅郵便番号Column)
        End Function
        
    End Class
    
End Class
