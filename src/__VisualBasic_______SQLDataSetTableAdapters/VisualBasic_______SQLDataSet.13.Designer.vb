Option Strict Off
Option Explicit On

Namespace __VisualBasic人事システム_SQLDataSetTableAdapters
    
    Partial Public Class T社員給与情報マスターTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal 年度 As Global.System.Nullable(Of Short),  _
                    ByVal 月分 As String,  _
                    ByVal 基本給 As String,  _
                    ByVal 基本給金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 手当１ As String,  _
                    ByVal 手当１金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 手当２ As String,  _
                    ByVal 手当２金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 手当３ As String,  _
                    ByVal 手当３金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 手当４ As String,  _
                    ByVal 手当４金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 手当５ As String,  _
                    ByVal 手当５金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 手当６ As String,  _
                    ByVal 手当６金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 手当７ As String,  _
                    ByVal 手当７金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 手当８ As String,  _
                    ByVal 手当８金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 手当９ As String,  _
                    ByVal 手当９金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 手当１０ As String,  _
                    ByVal 手当１０金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 手当１１ As String,  _
                    ByVal 手当１１金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 手当１２ As String,  _
                    ByVal 手当１２金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 手当１３ As String,  _
                    ByVal 手当１３金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 手当１４ As String,  _
                    ByVal 手当１４金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 手当１５ As String,  _
                    ByVal 手当１５金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 手当１６ As String,  _
                    ByVal 手当１６金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 手当１７ As String,  _
                    ByVal 手当１７金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 手当１８ As String,  _
                    ByVal 手当１８金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 手当１９ As String,  _
                    ByVal 手当１９金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 手当２０ As String,  _
                    ByVal 手当２０金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 控除１ As String,  _
                    ByVal 控除１金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 控除２ As String,  _
                    ByVal 控除２金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 控除３ As String,  _
                    ByVal 控除３金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 控除４ As String,  _
                    ByVal 控除４金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 控除５ As String,  _
                    ByVal 控除５金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 控除６ As String,  _
                    ByVal 控除６金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 控除７ As String,  _
                    ByVal 控除７金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 控除８ As String,  _
                    ByVal 控除８金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 控除９ As String,  _
                    ByVal 控除９金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 控除１０ As String,  _
                    ByVal 控除１０金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 控除１１ As String,  _
                    ByVal 控除１１金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 控除１２ As String,  _
                    ByVal 控除１２金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 控除１３ As String,  _
                    ByVal 控除１３金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 控除１４ As String,  _
                    ByVal 控除１４金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 控除１５ As String,  _
                    ByVal 控除１５金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 控除１６ As String,  _
                    ByVal 控除１６金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 控除１７ As String,  _
                    ByVal 控除１７金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 控除１８ As String,  _
                    ByVal 控除１８金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 控除１９ As String,  _
                    ByVal 控除１９金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 控除２０ As String,  _
                    ByVal 控除２０金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 銀行コード As String,  _
                    ByVal 支店コード As String,  _
                    ByVal 銀行支店コード代入用 As String,  _
                    ByVal 支店名代入用 As String,  _
                    ByVal 種 As String,  _
                    ByVal 口座番号 As String,  _
                    ByVal 電話番号 As String,  _
                    ByVal 口座名義 As String,  _
                    ByVal 入力日 As Global.System.Nullable(Of Date),  _
                    ByVal Original_社員番号 As String,  _
                    ByVal Original_年度 As Global.System.Nullable(Of Short),  _
                    ByVal Original_月分 As String,  _
                    ByVal Original_基本給 As String,  _
                    ByVal Original_基本給金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_手当１ As String,  _
                    ByVal Original_手当１金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_手当２ As String,  _
                    ByVal Original_手当２金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_手当３ As String,  _
                    ByVal Original_手当３金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_手当４ As String,  _
                    ByVal Original_手当４金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_手当５ As String,  _
                    ByVal Original_手当５金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_手当６ As String,  _
                    ByVal Original_手当６金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_手当７ As String,  _
                    ByVal Original_手当７金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_手当８ As String,  _
                    ByVal Original_手当８金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_手当９ As String,  _
                    ByVal Original_手当９金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_手当１０ As String,  _
                    ByVal Original_手当１０金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_手当１１ As String,  _
                    ByVal Original_手当１１金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_手当１２ As String,  _
                    ByVal Original_手当１２金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_手当１３ As String,  _
                    ByVal Original_手当１３金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_手当１４ As String,  _
                    ByVal Original_手当１４金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_手当１５ As String,  _
                    ByVal Original_手当１５金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_手当１６ As String,  _
                    ByVal Original_手当１６金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_手当１７ As String,  _
                    ByVal Original_手当１７金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_手当１８ As String,  _
                    ByVal Original_手当１８金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_手当１９ As String,  _
                    ByVal Original_手当１９金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_手当２０ As String,  _
                    ByVal Original_手当２０金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_控除１ As String,  _
                    ByVal Original_控除１金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_控除２ As String,  _
                    ByVal Original_控除２金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_控除３ As String,  _
                    ByVal Original_控除３金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_控除４ As String,  _
                    ByVal Original_控除４金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_控除５ As String,  _
                    ByVal Original_控除５金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_控除６ As String,  _
                    ByVal Original_控除６金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_控除７ As String,  _
                    ByVal Original_控除７金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_控除８ As String,  _
                    ByVal Original_控除８金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_控除９ As String,  _
                    ByVal Original_控除９金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_控除１０ As String,  _
                    ByVal Original_控除１０金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_控除１１ As String,  _
                    ByVal Original_控除１１金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_控除１２ As String,  _
                    ByVal Original_控除１２金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_控除１３ As String,  _
                    ByVal Original_控除１３金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_控除１４ As String,  _
                    ByVal Original_控除１４金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_控除１５ As String,  _
                    ByVal Original_控除１５金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_控除１６ As String,  _
                    ByVal Original_控除１６金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_控除１７ As String,  _
                    ByVal Original_控除１７金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_控除１８ As String,  _
                    ByVal Original_控除１８金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_控除１９ As String,  _
                    ByVal Original_控除１９金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_控除２０ As String,  _
                    ByVal Original_控除２０金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_銀行コード As String,  _
                    ByVal Original_支店コード As String,  _
                    ByVal Original_銀行支店コード代入用 As String,  _
                    ByVal Original_支店名代入用 As String,  _
                    ByVal Original_種 As String,  _
                    ByVal Original_口座番号 As String,  _
                    ByVal Original_電話番号 As String,  _
                    ByVal Original_口座名義 As String,  _
                    ByVal Original_入力日 As Global.System.Nullable(Of Date)) As Integer
            Return Me.Update(Original_社員番号, 年度, 月分, 基本給, 基本給金額, 手当１, 手当１金額, 手当２, 手当２金額, 手当３, 手当３金額, 手当４, 手当４金額, 手当５, 手当５金額, 手当６, 手当６金額, 手当７, 手当７金額, 手当８, 手当８金額, 手当９, 手当９金額, 手当１０, 手当１０金額, 手当１１, 手当１１金額, 手当１２, 手当１２金額, 手当１３, 手当１３金額, 手当１４, 手当１４金額, 手当１５, 手当１５金額, 手当１６, 手当１６金額, 手当１７, 手当１７金額, 手当１８, 手当１８金額, 手当１９, 手当１９金額, 手当２０, 手当２０金額, 控除１, 控除１金額, 控除２, 控除２金額, 控除３, 控除３金額, 控除４, 控除４金額, 控除５, 控除５金額, 控除６, 控除６金額, 控除７, 控除７金額, 控除８, 控除８金額, 控除９, 控除９金額, 控除１０, 控除１０金額, 控除１１, 控除１１金額, 控除１２, 控除１２金額, 控除１３, 控除１３金額, 控除１４, 控除１４金額, 控除１５, 控除１５金額, 控除１６, 控除１６金額, 控除１７, 控除１７金額, 控除１８, 控除１８金額, 控除１９, 控除１９金額, 控除２０, 控除２０金額, 銀行コード, 支店コード, 銀行支店コード代入用, 支店名代入用, 種, 口座番号, 電話番号, 口座名義, 入力日, Original_社員番号, Original_年度, Original_月分, Original_基本給, Original_基本給金額, Original_手当１, Original_手当１金額, Original_手当２, Original_手当２金額, Original_手当３, Original_手当３金額, Original_手当４, Original_手当４金額, Original_手当５, Original_手当５金額, Original_手当６, Original_手当６金額, Original_手当７, Original_手当７金額, Original_手当８, Original_手当８金額, Original_手当９, Original_手当９金額, Original_手当１０, Original_手当１０金額, Original_手当１１, Original_手当１１金額, Original_手当１２, Original_手当１２金額, Original_手当１３, Original_手当１３金額, Original_手当１４, Original_手当１４金額, Original_手当１５, Original_手当１５金額, Original_手当１６, Original_手当１６金額, Original_手当１７, Original_手当１７金額, Original_手当１８, Original_手当１８金額, Original_手当１９, Original_手当１９金額, Original_手当２０, Original_手当２０金額, Original_控除１, Original_控除１金額, Original_控除２, Original_控除２金額, Original_控除３, Original_控除３金額, Original_控除４, Original_控除４金額, Original_控除５, Original_控除５金額, Original_控除６, Original_控除６金額, Original_控除７, Original_控除７金額, Original_控除８, Original_控除８金額, Original_控除９, Original_控除９金額, Original_控除１０, Original_控除１０金額, Original_控除１１, Original_控除１１金額, Original_控除１２, Original_控除１２金額, Original_控除１３, Original_控除１３金額, Original_控除１４, Original_控除１４金額, Original_控除１５, Original_控除１５金額, Original_控除１６, Original_控除１６金額, Original_控除１７, Original_控除１７金額, Original_控除１８, Original_控除１８金額, Original_控除１９, Original_控除１９金額, Original_控除２０, Original_控除２０金額, Original_銀行コード, Original_支店コード, Original_銀行支店コード代入用, Original_支店名代入用, Original_種, Original_口座番号, Original_電話番号, Original_口座名義, Original_入力日)
        End Function
    End Class
    
End Namespace
