Namespace __VisualBasic人事システム_SQLDataSetTableAdapters
    
    Partial Public Class T社員マスターTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Overloads Function Insert( _
                    ByVal 社員番号 As String,  _
                    ByVal 氏名 As String,  _
                    ByVal フリガナ As String,  _
                    ByVal 性別 As String,  _
                    ByVal 生年月日 As Global.System.Nullable(Of Date),  _
                    ByVal 入社年月日 As Global.System.Nullable(Of Date),  _
                    ByVal 退職年月日 As Global.System.Nullable(Of Date),  _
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
                    ByVal 卒業年月日 As Global.System.Nullable(Of Date),  _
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
                    ByVal 繰越日数 As Global.System.Nullable(Of Decimal),  _
                    ByVal 新規取得日数 As Global.System.Nullable(Of Decimal),  _
                    ByVal メールチェック As Global.System.Nullable(Of Boolean),  _
                    ByVal txtImageNote As String,  _
                    ByVal txtImageNote2 As String,  _
                    ByVal txtImageNote3 As String,  _
                    ByVal txtImageNote4 As String,  _
                    ByVal txtImageNote5 As String,  _
                    ByVal 本籍 As String,  _
                    ByVal 年初居住地 As String,  _
                    ByVal 職歴 As String,  _
                    ByVal 入力日 As Global.System.Nullable(Of Date)) As Integer
            If (社員番号 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("社員番号")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(社員番号,String)
            End If
            If (氏名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(氏名,String)
            End If
            If (フリガナ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(フリガナ,String)
            End If
            If (性別 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(性別,String)
            End If
            If (生年月日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(生年月日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (入社年月日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(入社年月日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (退職年月日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(退職年月日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (自宅郵便番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(自宅郵便番号,String)
            End If
            If (自宅住所１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(自宅住所１,String)
            End If
            If (自宅住所２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(自宅住所２,String)
            End If
            If (電話番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(電話番号,String)
            End If
            If (緊急連絡先 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(緊急連絡先,String)
            End If
            If (続柄 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(続柄,String)
            End If
            If (連絡先氏名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(連絡先氏名,String)
            End If
            If (ファックス Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ファックス,String)
            End If
            If (携帯電話 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(携帯電話,String)
            End If
            If (Ｅメール Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Ｅメール,String)
            End If
            If (赴任先郵便番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(赴任先郵便番号,String)
            End If
            If (赴任先住所１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(赴任先住所１,String)
            End If
            If (赴任先住所２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(赴任先住所２,String)
            End If
            If (赴任先電話番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(赴任先電話番号,String)
            End If
            If (写真 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(写真,String)
            End If
            If (最終学歴 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(最終学歴,String)
            End If
            If (学校名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(学校名,String)
            End If
            If (履修専攻 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(履修専攻,String)
            End If
            If (卒業年月日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(卒業年月日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (卒業中退 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(卒業中退,String)
            End If
            If (履歴書画像１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(履歴書画像１,String)
            End If
            If (履歴書画像２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(履歴書画像２,String)
            End If
            If (履歴書画像３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(履歴書画像３,String)
            End If
            If (履歴書画像４ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(履歴書画像４,String)
            End If
            If (健康保険証番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(健康保険証番号,String)
            End If
            If (厚生年金番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(厚生年金番号,String)
            End If
            If (雇用保険番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(雇用保険番号,String)
            End If
            If (共済年金番号１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(共済年金番号１,String)
            End If
            If (共済年金番号２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(共済年金番号２,String)
            End If
            If (共済年金番号３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(共済年金番号３,String)
            End If
            If (共済年金番号４ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(共済年金番号４,String)
            End If
            If (共済年金番号５ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(共済年金番号５,String)
            End If
            If (共済年金番号６ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(共済年金番号６,String)
            End If
            If (備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(備考,String)
            End If
            If (所属部署電話番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(所属部署電話番号,String)
            End If
            If (繰越日数.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(繰越日数.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (新規取得日数.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(新規取得日数.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (メールチェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(メールチェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (txtImageNote Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(txtImageNote,String)
            End If
            If (txtImageNote2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(txtImageNote2,String)
            End If
            If (txtImageNote3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(txtImageNote3,String)
            End If
            If (txtImageNote4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(txtImageNote4,String)
            End If
            If (txtImageNote5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(txtImageNote5,String)
            End If
            If (本籍 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(本籍,String)
            End If
            If (年初居住地 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(年初居住地,String)
            End If
            If (職歴 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(職歴,String)
            End If
            If (入力日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(入力日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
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
