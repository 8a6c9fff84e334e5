Option Strict Off
Option Explicit On

Namespace __VisualBasic人事システム_SQLDataSetTableAdapters
    
    Partial Public Class T社員給与情報マスターTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeyword("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal 入力日 As Global.System.Nullable(Of Date)) As Integer
            If (社員番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("社員番号")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(社員番号,String)
            End If
            If (年度.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(年度.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (月分 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(月分,String)
            End If
            If (基本給 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(基本給,String)
            End If
            If (基本給金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(基本給金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (手当１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(手当１,String)
            End If
            If (手当１金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(手当１金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (手当２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(手当２,String)
            End If
            If (手当２金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(手当２金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (手当３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(手当３,String)
            End If
            If (手当３金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(手当３金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (手当４ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(手当４,String)
            End If
            If (手当４金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(手当４金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (手当５ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(手当５,String)
            End If
            If (手当５金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(手当５金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (手当６ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(手当６,String)
            End If
            If (手当６金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(手当６金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (手当７ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(手当７,String)
            End If
            If (手当７金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(手当７金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (手当８ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(手当８,String)
            End If
            If (手当８金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(手当８金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (手当９ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(手当９,String)
            End If
            If (手当９金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(手当９金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (手当１０ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(手当１０,String)
            End If
            If (手当１０金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(手当１０金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (手当１１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(手当１１,String)
            End If
            If (手当１１金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(手当１１金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (手当１２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(手当１２,String)
            End If
            If (手当１２金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(手当１２金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (手当１３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(手当１３,String)
            End If
            If (手当１３金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(手当１３金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (手当１４ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(手当１４,String)
            End If
            If (手当１４金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(手当１４金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (手当１５ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(手当１５,String)
            End If
            If (手当１５金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(手当１５金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (手当１６ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(手当１６,String)
            End If
            If (手当１６金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(手当１６金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (手当１７ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(手当１７,String)
            End If
            If (手当１７金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(手当１７金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (手当１８ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(手当１８,String)
            End If
            If (手当１８金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(手当１８金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (手当１９ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(手当１９,String)
            End If
            If (手当１９金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(手当１９金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (手当２０ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(手当２０,String)
            End If
            If (手当２０金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(手当２０金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (控除１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(控除１,String)
            End If
            If (控除１金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(控除１金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (控除２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(控除２,String)
            End If
            If (控除２金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(控除２金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (控除３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(控除３,String)
            End If
            If (控除３金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(控除３金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (控除４ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(控除４,String)
            End If
            If (控除４金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(控除４金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (控除５ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(控除５,String)
            End If
            If (控除５金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(控除５金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (控除６ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(控除６,String)
            End If
            If (控除６金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(控除６金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (控除７ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(控除７,String)
            End If
            If (控除７金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(控除７金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (控除８ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(控除８,String)
            End If
            If (控除８金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(控除８金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (控除９ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(控除９,String)
            End If
            If (控除９金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(控除９金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (控除１０ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(控除１０,String)
            End If
            If (控除１０金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(控除１０金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (控除１１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(控除１１,String)
            End If
            If (控除１１金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(控除１１金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (控除１２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(控除１２,String)
            End If
            If (控除１２金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(控除１２金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (控除１３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(控除１３,String)
            End If
            If (控除１３金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(控除１３金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (控除１４ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(控除１４,String)
            End If
            If (控除１４金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(控除１４金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (控除１５ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(控除１５,String)
            End If
            If (控除１５金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(控除１５金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (控除１６ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(控除１６,String)
            End If
            If (控除１６金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(控除１６金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (控除１７ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(控除１７,String)
            End If
            If (控除１７金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(控除１７金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (控除１８ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(控除１８,String)
            End If
            If (控除１８金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(控除１８金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (控除１９ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(控除１９,String)
            End If
            If (控除１９金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(控除１９金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (控除２０ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(控除２０,String)
            End If
            If (控除２０金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(控除２０金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (銀行コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(銀行コード,String)
            End If
            If (支店コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(支店コード,String)
            End If
            If (銀行支店コード代入用 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(銀行支店コード代入用,String)
            End If
            If (支店名代入用 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(支店名代入用,String)
            End If
            If (種 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(種,String)
            End If
            If (口座番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(口座番号,String)
            End If
            If (電話番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(電話番号,String)
            End If
            If (口座名義 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(口座名義,String)
            End If
            If (入力日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(入力日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
