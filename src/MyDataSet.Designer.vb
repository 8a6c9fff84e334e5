Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q名刺Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ名刺 As Q名刺DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property フリガナ() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ名刺.フリガナColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q名刺' にある列 'フリガナ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ名刺.フリガナColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 写真() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ名刺.写真Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q名刺' にある列 '写真' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ名刺.写真Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 所属部署名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ名刺.所属部署名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q名刺' にある列 '所属部署名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ名刺.所属部署名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 役職名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ名刺.役職名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q名刺' にある列 '役職名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ名刺.役職名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 役職() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ名刺.役職Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q名刺' にある列 '役職' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ名刺.役職Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 会社名() As String
            Get
                Return CType(Me(Me.tableQ名刺.会社名Column),String)
            End Get
            Set
                Me(Me.tableQ名刺.会社名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 所属部署郵便番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ名刺.所属部署郵便番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q名刺' にある列 '所属部署郵便番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ名刺.所属部署郵便番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 所属部署住所１() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ名刺.所属部署住所１Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q名刺' にある列 '所属部署住所１' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ名刺.所属部署住所１Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 所属部署住所２() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ名刺.所属部署住所２Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q名刺' にある列 '所属部署住所２' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ名刺.所属部署住所２Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 所属部署代表電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ名刺.所属部署代表電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q名刺' にある列 '所属部署代表電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ名刺.所属部署代表電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 所属部署電話番号() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ名刺.所属部署電話番号Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q名刺' にある列 '所属部署電話番号' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ名刺.所属部署電話番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 会社ロゴ() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableQ名刺.会社ロゴColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q名刺' にある列 '会社ロゴ' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ名刺.会社ロゴColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property txtImageNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ名刺.txtImageNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q名刺' にある列 'txtImageNote' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ名刺.txtImageNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is氏名Null() As Boolean
            Return Me.IsNull(Me.tableQ名刺.氏名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set氏名Null()
            Me(Me.tableQ名刺.氏名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsフリガナNull() As Boolean
            Return Me.IsNull(Me.tableQ名刺.フリガナColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetフリガナNull()
            Me(Me.tableQ名刺.フリガナColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is写真Null() As Boolean
            Return Me.IsNull(Me.tableQ名刺.写真Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set写真Null()
            Me(Me.tableQ名刺.写真Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is所属部署名Null() As Boolean
            Return Me.IsNull(Me.tableQ名刺.所属部署名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set所属部署名Null()
            Me(Me.tableQ名刺.所属部署名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is役職名Null() As Boolean
            Return Me.IsNull(Me.tableQ名刺.役職名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set役職名Null()
            Me(Me.tableQ名刺.役職名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is役職Null() As Boolean
            Return Me.IsNull(Me.tableQ名刺.役職Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set役職Null()
            Me(Me.tableQ名刺.役職Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is所属部署郵便番号Null() As Boolean
            Return Me.IsNull(Me.tableQ名刺.所属部署郵便番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set所属部署郵便番号Null()
            Me(Me.tableQ名刺.所属部署郵便番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is所属部署住所１Null() As Boolean
            Return Me.IsNull(Me.tableQ名刺.所属部署住所１Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set所属部署住所１Null()
            Me(Me.tableQ名刺.所属部署住所１Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is所属部署住所２Null() As Boolean
            Return Me.IsNull(Me.tableQ名刺.所属部署住所２Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set所属部署住所２Null()
            Me(Me.tableQ名刺.所属部署住所２Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is所属部署代表電話番号Null() As Boolean
            Return Me.IsNull(Me.tableQ名刺.所属部署代表電話番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set所属部署代表電話番号Null()
            Me(Me.tableQ名刺.所属部署代表電話番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is所属部署電話番号Null() As Boolean
            Return Me.IsNull(Me.tableQ名刺.所属部署電話番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set所属部署電話番号Null()
            Me(Me.tableQ名刺.所属部署電話番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is会社ロゴNull() As Boolean
            Return Me.IsNull(Me.tableQ名刺.会社ロゴColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set会社ロゴNull()
            Me(Me.tableQ名刺.会社ロゴColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstxtImageNoteNull() As Boolean
            Return Me.IsNull(Me.tableQ名刺.txtImageNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettxtImageNoteNull()
            Me(Me.tableQ名刺.txtImageNoteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Q役職マスターRow
        Inherits Global.System.Data.DataRow
        
        Private tableQ役職マスター As Q役職マスターDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ役職マスター = CType(Me.Table,Q役職マスターDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 役職コード() As Integer
            Get
                Return CType(Me(Me.tableQ役職マスター.役職コードColumn),Integer)
            End Get
            Set
                Me(Me.tableQ役職マスター.役職コードColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Q役職マスター２Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ役職マスター２ As PositionMasterQuery2Data
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ役職マスター２ = CType(Me.Table,PositionMasterQuery2Data)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 役職名() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ役職マスター２.役職名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q役職マスター２' にある列 '役職名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ役職マスター２.役職名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is役職名Null() As Boolean
            Return Me.IsNull(Me.tableQ役職マスター２.役職名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set役職名Null()
            Me(Me.tableQ役職マスター２.役職名Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Q社員番号件数Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ社員番号件数 As Q社員番号件数DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ社員番号件数 = CType(Me.Table,Q社員番号件数DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 社員番号件数() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員番号件数.社員番号件数Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員番号件数' にある列 '社員番号件数' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員番号件数.社員番号件数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is社員番号件数Null() As Boolean
            Return Me.IsNull(Me.tableQ社員番号件数.社員番号件数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set社員番号件数Null()
            Me(Me.tableQ社員番号件数.社員番号件数Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Q社員番号最終Row
        Inherits Global.System.Data.DataRow
        
        Private tableQ社員番号最終 As Q社員番号最終DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ社員番号最終 = CType(Me.Table,Q社員番号最終DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 社員番号最終() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ社員番号最終.社員番号最終Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'Q社員番号最終' にある列 '社員番号最終' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableQ社員番号最終.社員番号最終Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is社員番号最終Null() As Boolean
            Return Me.IsNull(Me.tableQ社員番号最終.社員番号最終Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set社員番号最終Null()
            Me(Me.tableQ社員番号最終.社員番号最終Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T役職マスターRow
        Inherits Global.System.Data.DataRow
        
        Private tableT役職マスター As T役職マスターDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT役職マスター = CType(Me.Table,T役職マスターDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 役職コード() As String
            Get
                Return CType(Me(Me.tableT役職マスター.役職コードColumn),String)
            End Get
            Set
                Me(Me.tableT役職マスター.役職コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 役職名() As String
            Get
                Try 
                    Return CType(Me(Me.tableT役職マスター.役職名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T役職マスター' にある列 '役職名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT役職マスター.役職名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is役職名Null() As Boolean
            Return Me.IsNull(Me.tableT役職マスター.役職名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set役職名Null()
            Me(Me.tableT役職マスター.役職名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetT社内履歴マスターRows() As T社内履歴マスターRow()
            If (Me.Table.ChildRelations("T社内履歴マスター_FK02") Is Nothing) Then
                Return New T社内履歴マスターRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("T社内履歴マスター_FK02")),T社内履歴マスターRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T等級マスターRow
        Inherits Global.System.Data.DataRow
        
        Private tableT等級マスター As T等級マスターDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT等級マスター = CType(Me.Table,T等級マスターDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 等級コード() As String
            Get
                Return CType(Me(Me.tableT等級マスター.等級コードColumn),String)
            End Get
            Set
                Me(Me.tableT等級マスター.等級コードColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property 等級名() As String
            Get
                Try 
                    Return CType(Me(Me.tableT等級マスター.等級名Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T等級マスター' にある列 '等級名' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT等級マスター.等級名Column) = value
            End Set
        End Property
        
    End Class
    
End Class
