Option Strict Off
Option Explicit On

Partial Public Class __VisualBasic人事システム_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class T社員マスターDataTable
        Inherits Global.System.Data.TypedTableBase(Of T社員マスターRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T社員マスターRowDeleting As T社員マスターRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T社員マスターRowDeleted As T社員マスターRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddT社員マスターRow(ByVal row As T社員マスターRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddT社員マスターRow( _
                    ByVal parentT残業集計マスターRowByT残業集計マスター_T社員マスター As T残業集計マスターRow,  _
                    ByVal 氏名 As String,  _
                    ByVal フリガナ As String,  _
                    ByVal 性別 As String,  _
                    ByVal 生年月日 As Date,  _
                    ByVal 入社年月日 As Date,  _
                    ByVal 退職年月日 As Date,  _
                    ByVal 自宅郵便番号 As String,  _
                    ByVal 自宅住所１ As String,  _
                    ByVal 自宅住所２ As String,  _
                    ByVal 電話番号 As String,  _
                    ByVal 緊急連絡先 As String,  _
                    ByVal 続柄 As String,  _
                    ByVal 連絡先氏名 As String,  _
                    ByVal ファックス As String,  _
                    ByVal 携帯電話 As String,  _
                    ByVal Ｅメール As String,  _
                    ByVal 赴任先郵便番号 As String,  _
                    ByVal 赴任先住所１ As String,  _
                    ByVal 赴任先住所２ As String,  _
                    ByVal 赴任先電話番号 As String,  _
                    ByVal 写真 As String,  _
                    ByVal 最終学歴 As String,  _
                    ByVal 学校名 As String,  _
                    ByVal 履修専攻 As String,  _
                    ByVal 卒業年月日 As Date,  _
                    ByVal 卒業中退 As String,  _
                    ByVal 履歴書画像１ As String,  _
                    ByVal 履歴書画像２ As String,  _
                    ByVal 履歴書画像３ As String,  _
                    ByVal 履歴書画像４ As String,  _
                    ByVal 健康保険証番号 As String,  _
                    ByVal 厚生年金番号 As String,  _
                    ByVal 雇用保険番号 As String,  _
                    ByVal 共済年金番号１ As String,  _
                    ByVal 共済年金番号２ As String,  _
                    ByVal 共済年金番号３ As String,  _
                    ByVal 共済年金番号４ As String,  _
                    ByVal 共済年金番号５ As String,  _
                    ByVal 共済年金番号６ As String,  _
                    ByVal 備考 As String,  _
                    ByVal 所属部署電話番号 As String,  _
                    ByVal 繰越日数 As Decimal,  _
                    ByVal 新規取得日数 As Decimal,  _
                    ByVal メールチェック As Boolean,  _
                    ByVal txtImageNote As String,  _
                    ByVal txtImageNote2 As String,  _
                    ByVal txtImageNote3 As String,  _
                    ByVal txtImageNote4 As String,  _
                    ByVal txtImageNote5 As String,  _
                    ByVal 本籍 As String,  _
                    ByVal 年初居住地 As String,  _
                    ByVal 職歴 As String,  _
                    ByVal 入力日 As Date) As T社員マスターRow
            Dim rowT社員マスターRow As T社員マスターRow = CType(Me.NewRow,T社員マスターRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, 氏名, フリガナ, 性別, 生年月日, 入社年月日, 退職年月日, 自宅郵便番号, 自宅住所１, 自宅住所２, 電話番号, 緊急連絡先, 続柄, 連絡先氏名, ファックス, 携帯電話, Ｅメール, 赴任先郵便番号, 赴任先住所１, 赴任先住所２, 赴任先電話番号, 写真, 最終学歴, 学校名, 履修専攻, 卒業年月日, 卒業中退, 履歴書画像１, 履歴書画像２, 履歴書画像３, 履歴書画像４, 健康保険証番号, 厚生年金番号, 雇用保険番号, 共済年金番号１, 共済年金番号２, 共済年金番号３, 共済年金番号４, 共済年金番号５, 共済年金番号６, 備考, 所属部署電話番号, 繰越日数, 新規取得日数, メールチェック, txtImageNote, txtImageNote2, txtImageNote3, txtImageNote4, txtImageNote5, 本籍, 年初居住地, 職歴, 入力日}
            If (Not (parentT残業集計マスターRowByT残業集計マスター_T社員マスター) Is Nothing) Then
                columnValuesArray(0) = parentT残業集計マスターRowByT残業集計マスター_T社員マスター(0)
            End If
            rowT社員マスターRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT社員マスターRow)
            Return rowT社員マスターRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy社員番号(ByVal 社員番号 As String) As T社員マスターRow
            Return CType(Me.Rows.Find(New Object() {社員番号}),T社員マスターRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T社員マスターDataTable = CType(MyBase.Clone,T社員マスターDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T社員マスターDataTable()
        End Function
        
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
            Me.homeAddress1Column = MyBase.Columns("自宅住所１")
            Me.homeAddress2Column = MyBase.Columns("自宅住所２")
            Me.column電話番号 = MyBase.Columns("電話番号")
            Me.column緊急連絡先 = MyBase.Columns("緊急連絡先")
            Me.column続柄 = MyBase.Columns("続柄")
            Me.column連絡先氏名 = MyBase.Columns("連絡先氏名")
            Me.columnファックス = MyBase.Columns("ファックス")
            Me.column携帯電話 = MyBase.Columns("携帯電話")
            Me.emailColumn = MyBase.Columns("Ｅメール")
            Me.column赴任先郵便番号 = MyBase.Columns("赴任先郵便番号")
            Me.assignmentAddress1Column = MyBase.Columns("赴任先住所１")
            Me.assignmentAddress2Column = MyBase.Columns("赴任先住所２")
            Me.column赴任先電話番号 = MyBase.Columns("赴任先電話番号")
            Me.column写真 = MyBase.Columns("写真")
            Me.column最終学歴 = MyBase.Columns("最終学歴")
            Me.column学校名 = MyBase.Columns("学校名")
            Me.column履修専攻 = MyBase.Columns("履修専攻")
            Me.column卒業年月日 = MyBase.Columns("卒業年月日")
            Me.column卒業中退 = MyBase.Columns("卒業中退")
            Me.resumeImage1Column = MyBase.Columns("履歴書画像１")
            Me.resumeImage2Column = MyBase.Columns("履歴書画像２")
            Me.resumeImage3Column = MyBase.Columns("履歴書画像３")
            Me.resumeImage4Column = MyBase.Columns("履歴書画像４")
            Me.column健康保険証番号 = MyBase.Columns("健康保険証番号")
            Me.column厚生年金番号 = MyBase.Columns("厚生年金番号")
            Me.column雇用保険番号 = MyBase.Columns("雇用保険番号")
            Me.mutualAidPensionNumber1Column = MyBase.Columns("共済年金番号１")
            Me.mutualAidPensionNumber2Column = MyBase.Columns("共済年金番号２")
            Me.mutualAidPensionNumber3Column = MyBase.Columns("共済年金番号３")
            Me.mutualAidPensionNumber4Column = MyBase.Columns("共済年金番号４")
            Me.mutualAidPensionNumber5Column = MyBase.Columns("共済年金番号５")
            Me.mutualAidPensionNumber6Column = MyBase.Columns("共済年金番号６")
            Me.column備考 = MyBase.Columns("備考")
            Me.column所属部署電話番号 = MyBase.Columns("所属部署電話番号")
            Me.column繰越日数 = MyBase.Columns("繰越日数")
            Me.column新規取得日数 = MyBase.Columns("新規取得日数")
            Me.columnメールチェック = MyBase.Columns("メールチェック")
            Me.columntxtImageNote = MyBase.Columns("txtImageNote")
            Me.columntxtImageNote2 = MyBase.Columns("txtImageNote2")
            Me.columntxtImageNote3 = MyBase.Columns("txtImageNote3")
            Me.columntxtImageNote4 = MyBase.Columns("txtImageNote4")
            Me.columntxtImageNote5 = MyBase.Columns("txtImageNote5")
            Me.column本籍 = MyBase.Columns("本籍")
            Me.column年初居住地 = MyBase.Columns("年初居住地")
            Me.column職歴 = MyBase.Columns("職歴")
            Me.column入力日 = MyBase.Columns("入力日")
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
            Me.homeAddress1Column = New Global.System.Data.DataColumn("自宅住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.homeAddress1Column)
            Me.homeAddress2Column = New Global.System.Data.DataColumn("自宅住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.homeAddress2Column)
            Me.column電話番号 = New Global.System.Data.DataColumn("電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電話番号)
            Me.column緊急連絡先 = New Global.System.Data.DataColumn("緊急連絡先", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column緊急連絡先)
            Me.column続柄 = New Global.System.Data.DataColumn("続柄", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column続柄)
            Me.column連絡先氏名 = New Global.System.Data.DataColumn("連絡先氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column連絡先氏名)
            Me.columnファックス = New Global.System.Data.DataColumn("ファックス", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnファックス)
            Me.column携帯電話 = New Global.System.Data.DataColumn("携帯電話", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column携帯電話)
            Me.emailColumn = New Global.System.Data.DataColumn("Ｅメール", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.emailColumn)
            Me.column赴任先郵便番号 = New Global.System.Data.DataColumn("赴任先郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column赴任先郵便番号)
            Me.assignmentAddress1Column = New Global.System.Data.DataColumn("赴任先住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.assignmentAddress1Column)
            Me.assignmentAddress2Column = New Global.System.Data.DataColumn("赴任先住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.assignmentAddress2Column)
            Me.column赴任先電話番号 = New Global.System.Data.DataColumn("赴任先電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column赴任先電話番号)
            Me.column写真 = New Global.System.Data.DataColumn("写真", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column写真)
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
            Me.resumeImage1Column = New Global.System.Data.DataColumn("履歴書画像１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.resumeImage1Column)
            Me.resumeImage2Column = New Global.System.Data.DataColumn("履歴書画像２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.resumeImage2Column)
            Me.resumeImage3Column = New Global.System.Data.DataColumn("履歴書画像３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.resumeImage3Column)
            Me.resumeImage4Column = New Global.System.Data.DataColumn("履歴書画像４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.resumeImage4Column)
            Me.column健康保険証番号 = New Global.System.Data.DataColumn("健康保険証番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column健康保険証番号)
            Me.column厚生年金番号 = New Global.System.Data.DataColumn("厚生年金番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column厚生年金番号)
            Me.column雇用保険番号 = New Global.System.Data.DataColumn("雇用保険番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column雇用保険番号)
            Me.mutualAidPensionNumber1Column = New Global.System.Data.DataColumn("共済年金番号１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.mutualAidPensionNumber1Column)
            Me.mutualAidPensionNumber2Column = New Global.System.Data.DataColumn("共済年金番号２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.mutualAidPensionNumber2Column)
            Me.mutualAidPensionNumber3Column = New Global.System.Data.DataColumn("共済年金番号３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.mutualAidPensionNumber3Column)
            Me.mutualAidPensionNumber4Column = New Global.System.Data.DataColumn("共済年金番号４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.mutualAidPensionNumber4Column)
            Me.mutualAidPensionNumber5Column = New Global.System.Data.DataColumn("共済年金番号５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.mutualAidPensionNumber5Column)
            Me.mutualAidPensionNumber6Column = New Global.System.Data.DataColumn("共済年金番号６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.mutualAidPensionNumber6Column)
            Me.column備考 = New Global.System.Data.DataColumn("備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備考)
            Me.column所属部署電話番号 = New Global.System.Data.DataColumn("所属部署電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所属部署電話番号)
            Me.column繰越日数 = New Global.System.Data.DataColumn("繰越日数", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column繰越日数)
            Me.column新規取得日数 = New Global.System.Data.DataColumn("新規取得日数", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column新規取得日数)
            Me.columnメールチェック = New Global.System.Data.DataColumn("メールチェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメールチェック)
            Me.columntxtImageNote = New Global.System.Data.DataColumn("txtImageNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtImageNote)
            Me.columntxtImageNote2 = New Global.System.Data.DataColumn("txtImageNote2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtImageNote2)
            Me.columntxtImageNote3 = New Global.System.Data.DataColumn("txtImageNote3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtImageNote3)
            Me.columntxtImageNote4 = New Global.System.Data.DataColumn("txtImageNote4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtImageNote4)
            Me.columntxtImageNote5 = New Global.System.Data.DataColumn("txtImageNote5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtImageNote5)
            Me.column本籍 = New Global.System.Data.DataColumn("本籍", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column本籍)
            Me.column年初居住地 = New Global.System.Data.DataColumn("年初居住地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年初居住地)
            Me.column職歴 = New Global.System.Data.DataColumn("職歴", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column職歴)
            Me.column入力日 = New Global.System.Data.DataColumn("入力日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入力日)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column社員番号}, true))
            Me.column社員番号.AllowDBNull = false
            Me.column社員番号.Unique = true
            Me.column社員番号.MaxLength = 6
            Me.column氏名.MaxLength = 50
            Me.columnフリガナ.MaxLength = 50
            Me.column性別.MaxLength = 2
            Me.column自宅郵便番号.MaxLength = 8
            Me.homeAddress1Column.MaxLength = 255
            Me.homeAddress2Column.MaxLength = 255
            Me.column電話番号.MaxLength = 12
            Me.column緊急連絡先.MaxLength = 13
            Me.column続柄.MaxLength = 20
            Me.column連絡先氏名.MaxLength = 255
            Me.columnファックス.MaxLength = 12
            Me.column携帯電話.MaxLength = 13
            Me.emailColumn.MaxLength = 255
            Me.column赴任先郵便番号.MaxLength = 8
            Me.assignmentAddress1Column.MaxLength = 255
            Me.assignmentAddress2Column.MaxLength = 255
            Me.column赴任先電話番号.MaxLength = 12
            Me.column写真.MaxLength = 255
            Me.column最終学歴.MaxLength = 10
            Me.column学校名.MaxLength = 255
            Me.column履修専攻.MaxLength = 255
            Me.column卒業中退.MaxLength = 4
            Me.resumeImage1Column.MaxLength = 255
            Me.resumeImage2Column.MaxLength = 255
            Me.resumeImage3Column.MaxLength = 255
            Me.resumeImage4Column.MaxLength = 255
            Me.column健康保険証番号.MaxLength = 40
            Me.column厚生年金番号.MaxLength = 40
            Me.column雇用保険番号.MaxLength = 40
            Me.mutualAidPensionNumber1Column.MaxLength = 40
            Me.mutualAidPensionNumber2Column.MaxLength = 40
            Me.mutualAidPensionNumber3Column.MaxLength = 40
            Me.mutualAidPensionNumber4Column.MaxLength = 40
            Me.mutualAidPensionNumber5Column.MaxLength = 40
            Me.mutualAidPensionNumber6Column.MaxLength = 40
            Me.column備考.MaxLength = 1073741823
            Me.column所属部署電話番号.MaxLength = 12
            Me.columntxtImageNote.MaxLength = 255
            Me.columntxtImageNote2.MaxLength = 255
            Me.columntxtImageNote3.MaxLength = 255
            Me.columntxtImageNote4.MaxLength = 255
            Me.columntxtImageNote5.MaxLength = 255
            Me.column本籍.MaxLength = 255
            Me.column年初居住地.MaxLength = 255
            Me.column職歴.MaxLength = 1073741823
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewT社員マスターRow() As T社員マスターRow
            Return CType(Me.NewRow,T社員マスターRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T社員マスターRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T社員マスターRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T社員マスターRowChangedEvent) Is Nothing) Then
                RaiseEvent T社員マスターRowChanged(Me, New T社員マスターRowChangeEvent(CType(e.Row,T社員マスターRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T社員マスターRowChangingEvent) Is Nothing) Then
                RaiseEvent T社員マスターRowChanging(Me, New T社員マスターRowChangeEvent(CType(e.Row,T社員マスターRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T社員マスターRowDeletedEvent) Is Nothing) Then
                RaiseEvent T社員マスターRowDeleted(Me, New T社員マスターRowChangeEvent(CType(e.Row,T社員マスターRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T社員マスターRowDeletingEvent) Is Nothing) Then
                RaiseEvent T社員マスターRowDeleting(Me, New T社員マスターRowChangeEvent(CType(e.Row,T社員マスターRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveT社員マスターRow(ByVal row As T社員マスターRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
