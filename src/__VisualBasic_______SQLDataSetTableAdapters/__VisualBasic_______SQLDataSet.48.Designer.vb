Namespace __VisualBasic人事システム_SQLDataSetTableAdapters
    
    Partial Public Class T社員給与情報マスターTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal 社員番号 As String,  _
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
            If (社員番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("社員番号")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(社員番号,String)
            End If
            If (年度.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(年度.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (月分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(月分,String)
            End If
            If (基本給 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(基本給,String)
            End If
            If (基本給金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(基本給金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (手当１ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(手当１,String)
            End If
            If (手当１金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(手当１金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (手当２ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(手当２,String)
            End If
            If (手当２金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(手当２金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (手当３ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(手当３,String)
            End If
            If (手当３金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(手当３金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (手当４ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(手当４,String)
            End If
            If (手当４金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(手当４金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (手当５ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(手当５,String)
            End If
            If (手当５金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(手当５金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (手当６ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(手当６,String)
            End If
            If (手当６金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(手当６金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (手当７ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(手当７,String)
            End If
            If (手当７金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(手当７金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (手当８ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(手当８,String)
            End If
            If (手当８金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(手当８金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (手当９ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(手当９,String)
            End If
            If (手当９金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(手当９金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (手当１０ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(手当１０,String)
            End If
            If (手当１０金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(手当１０金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (手当１１ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(手当１１,String)
            End If
            If (手当１１金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(手当１１金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (手当１２ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(手当１２,String)
            End If
            If (手当１２金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(手当１２金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (手当１３ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(手当１３,String)
            End If
            If (手当１３金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(手当１３金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (手当１４ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(手当１４,String)
            End If
            If (手当１４金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(手当１４金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (手当１５ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(手当１５,String)
            End If
            If (手当１５金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(手当１５金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (手当１６ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(手当１６,String)
            End If
            If (手当１６金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(手当１６金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (手当１７ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(手当１７,String)
            End If
            If (手当１７金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(手当１７金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (手当１８ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(手当１８,String)
            End If
            If (手当１８金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(手当１８金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (手当１９ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(手当１９,String)
            End If
            If (手当１９金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(手当１９金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (手当２０ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(手当２０,String)
            End If
            If (手当２０金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(手当２０金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (控除１ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(控除１,String)
            End If
            If (控除１金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(控除１金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (控除２ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(控除２,String)
            End If
            If (控除２金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(控除２金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (控除３ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(控除３,String)
            End If
            If (控除３金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(控除３金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (控除４ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(控除４,String)
            End If
            If (控除４金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(控除４金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (控除５ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(控除５,String)
            End If
            If (控除５金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(控除５金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (控除６ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(控除６,String)
            End If
            If (控除６金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(控除６金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (控除７ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(控除７,String)
            End If
            If (控除７金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(控除７金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (控除８ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(控除８,String)
            End If
            If (控除８金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(控除８金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (控除９ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(控除９,String)
            End If
            If (控除９金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(控除９金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (控除１０ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(控除１０,String)
            End If
            If (控除１０金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(控除１０金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (控除１１ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(控除１１,String)
            End If
            If (控除１１金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(控除１１金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (控除１２ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(控除１２,String)
            End If
            If (控除１２金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(控除１２金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (控除１３ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(控除１３,String)
            End If
            If (控除１３金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(控除１３金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (控除１４ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(控除１４,String)
            End If
            If (控除１４金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(控除１４金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (控除１５ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(控除１５,String)
            End If
            If (控除１５金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(控除１５金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (控除１６ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(控除１６,String)
            End If
            If (控除１６金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(控除１６金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (控除１７ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(控除１７,String)
            End If
            If (控除１７金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(控除１７金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (控除１８ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(控除１８,String)
            End If
            If (控除１８金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(控除１８金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (控除１９ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(控除１９,String)
            End If
            If (控除１９金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(控除１９金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (控除２０ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(控除２０,String)
            End If
            If (控除２０金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(控除２０金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (銀行コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(銀行コード,String)
            End If
            If (支店コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(支店コード,String)
            End If
            If (銀行支店コード代入用 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(銀行支店コード代入用,String)
            End If
            If (支店名代入用 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(支店名代入用,String)
            End If
            If (種 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(種,String)
            End If
            If (口座番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(口座番号,String)
            End If
            If (電話番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(電話番号,String)
            End If
            If (口座名義 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(口座名義,String)
            End If
            If (入力日.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(入力日.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_社員番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_社員番号")
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_社員番号,String)
            End If
            If (Original_年度.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_年度.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_月分 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_月分,String)
            End If
            If (Original_基本給 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_基本給,String)
            End If
            If (Original_基本給金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_基本給金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_手当１ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_手当１,String)
            End If
            If (Original_手当１金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_手当１金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_手当２ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_手当２,String)
            End If
            If (Original_手当２金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_手当２金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_手当３ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_手当３,String)
            End If
            If (Original_手当３金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_手当３金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_手当４ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_手当４,String)
            End If
            If (Original_手当４金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_手当４金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_手当５ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_手当５,String)
            End If
            If (Original_手当５金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_手当５金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_手当６ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_手当６,String)
            End If
            If (Original_手当６金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_手当６金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_手当７ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_手当７,String)
            End If
            If (Original_手当７金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_手当７金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_手当８ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_手当８,String)
            End If
            If (Original_手当８金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_手当８金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_手当９ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_手当９,String)
            End If
            If (Original_手当９金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_手当９金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_手当１０ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_手当１０,String)
            End If
            If (Original_手当１０金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_手当１０金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_手当１１ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_手当１１,String)
            End If
            If (Original_手当１１金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_手当１１金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_手当１２ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_手当１２,String)
            End If
            If (Original_手当１２金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_手当１２金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_手当１３ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_手当１３,String)
            End If
            If (Original_手当１３金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_手当１３金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_手当１４ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_手当１４,String)
            End If
            If (Original_手当１４金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_手当１４金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_手当１５ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_手当１５,String)
            End If
            If (Original_手当１５金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_手当１５金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_手当１６ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_手当１６,String)
            End If
            If (Original_手当１６金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_手当１６金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_手当１７ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_手当１７,String)
            End If
            If (Original_手当１７金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_手当１７金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (Original_手当１８ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_手当１８,String)
            End If
            If (Original_手当１８金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_手当１８金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (Original_手当１９ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_手当１９,String)
            End If
            If (Original_手当１９金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_手当１９金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (Original_手当２０ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_手当２０,String)
            End If
            If (Original_手当２０金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_手当２０金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (Original_控除１ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_控除１,String)
            End If
            If (Original_控除１金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_控除１金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            If (Original_控除２ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_控除２,String)
            End If
            If (Original_控除２金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_控除２金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            If (Original_控除３ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_控除３,String)
            End If
            If (Original_控除３金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_控除３金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            End If
            If (Original_控除４ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_控除４,String)
            End If
            If (Original_控除４金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_控除４金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            End If
            If (Original_控除５ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_控除５,String)
            End If
            If (Original_控除５金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_控除５金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            End If
            If (Original_控除６ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_控除６,String)
            End If
            If (Original_控除６金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_控除６金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            End If
            If (Original_控除７ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_控除７,String)
            End If
            If (Original_控除７金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_控除７金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            End If
            If (Original_控除８ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_控除８,String)
            End If
            If (Original_控除８金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_控除８金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            End If
            If (Original_控除９ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_控除９,String)
            End If
            If (Original_控除９金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_控除９金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            End If
            If (Original_控除１０ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_控除１０,String)
            End If
            If (Original_控除１０金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_控除１０金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            End If
            If (Original_控除１１ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_控除１１,String)
            End If
            If (Original_控除１１金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_控除１１金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            End If
            If (Original_控除１２ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_控除１２,String)
            End If
            If (Original_控除１２金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_控除１２金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            End If
            If (Original_控除１３ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_控除１３,String)
            End If
            If (Original_控除１３金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_控除１３金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            End If
            If (Original_控除１４ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_控除１４,String)
            End If
            If (Original_控除１４金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_控除１４金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            End If
            If (Original_控除１５ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_控除１５,String)
            End If
            If (Original_控除１５金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_控除１５金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            End If
            If (Original_控除１６ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_控除１６,String)
            End If
            If (Original_控除１６金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_控除１６金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = Global.System.DBNull.Value
            End If
            If (Original_控除１７ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_控除１７,String)
            End If
            If (Original_控除１７金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_控除１７金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
            End If
            If (Original_控除１８ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_控除１８,String)
            End If
            If (Original_控除１８金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_控除１８金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = Global.System.DBNull.Value
            End If
            If (Original_控除１９ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_控除１９,String)
            End If
            If (Original_控除１９金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_控除１９金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = Global.System.DBNull.Value
            End If
            If (Original_控除２０ Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_控除２０,String)
            End If
            If (Original_控除２０金額.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Original_控除２０金額.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = Global.System.DBNull.Value
            End If
            If (Original_銀行コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_銀行コード,String)
            End If
            If (Original_支店コード Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(Original_支店コード,String)
            End If
            If (Original_銀行支店コード代入用 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(Original_銀行支店コード代入用,String)
            End If
            If (Original_支店名代入用 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(Original_支店名代入用,String)
            End If
            If (Original_種 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(Original_種,String)
            End If
            If (Original_口座番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(Original_口座番号,String)
            End If
            If (Original_電話番号 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(Original_電話番号,String)
            End If
            If (Original_口座名義 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(Original_口座名義,String)
            End If
            If (Original_入力日.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(Original_入力日.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
