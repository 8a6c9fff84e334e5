Namespace __VisualBasic人事システム_SQLDataSetTableAdapters
    
    Partial Public Class T社員給与マスターTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal 手当１ As String,  _
                    ByVal 手当２ As String,  _
                    ByVal 手当３ As String,  _
                    ByVal 手当４ As String,  _
                    ByVal 手当５ As String,  _
                    ByVal 手当６ As String,  _
                    ByVal 手当７ As String,  _
                    ByVal 手当８ As String,  _
                    ByVal 手当９ As String,  _
                    ByVal 手当１０ As String,  _
                    ByVal 手当１１ As String,  _
                    ByVal 手当１２ As String,  _
                    ByVal 手当１３ As String,  _
                    ByVal 手当１４ As String,  _
                    ByVal 手当１５ As String,  _
                    ByVal 手当１６ As String,  _
                    ByVal 手当１７ As String,  _
                    ByVal 手当１８ As String,  _
                    ByVal 手当１９ As String,  _
                    ByVal 手当２０ As String,  _
                    ByVal 控除１ As String,  _
                    ByVal 控除２ As String,  _
                    ByVal 控除３ As String,  _
                    ByVal 控除４ As String,  _
                    ByVal 控除５ As String,  _
                    ByVal 控除６ As String,  _
                    ByVal 控除７ As String,  _
                    ByVal 控除８ As String,  _
                    ByVal 控除９ As String,  _
                    ByVal 控除１０ As String,  _
                    ByVal 控除１１ As String,  _
                    ByVal 控除１２ As String,  _
                    ByVal 控除１３ As String,  _
                    ByVal 控除１４ As String,  _
                    ByVal 控除１５ As String,  _
                    ByVal 控除１６ As String,  _
                    ByVal 控除１７ As String,  _
                    ByVal 控除１８ As String,  _
                    ByVal 控除１９ As String,  _
                    ByVal 控除２０ As String,  _
                    ByVal その他の年金１ As String,  _
                    ByVal その他の年金２ As String,  _
                    ByVal その他の年金３ As String,  _
                    ByVal その他の年金４ As String,  _
                    ByVal その他の年金５ As String,  _
                    ByVal その他の年金６ As String,  _
                    ByVal 項目１ As String,  _
                    ByVal 項目２ As String,  _
                    ByVal 項目３ As String,  _
                    ByVal 自 As Global.System.Nullable(Of Date),  _
                    ByVal 至 As Global.System.Nullable(Of Date),  _
                    ByVal 自２ As Global.System.Nullable(Of Date),  _
                    ByVal 至２ As Global.System.Nullable(Of Date),  _
                    ByVal 社員画像フォルダパス As String,  _
                    ByVal 履歴書画像フォルダパス As String) As Integer
            If (手当１ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("手当１")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(手当１,String)
            End If
            If (手当２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(手当２,String)
            End If
            If (手当３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(手当３,String)
            End If
            If (手当４ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(手当４,String)
            End If
            If (手当５ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(手当５,String)
            End If
            If (手当６ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(手当６,String)
            End If
            If (手当７ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(手当７,String)
            End If
            If (手当８ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(手当８,String)
            End If
            If (手当９ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(手当９,String)
            End If
            If (手当１０ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(手当１０,String)
            End If
            If (手当１１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(手当１１,String)
            End If
            If (手当１２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(手当１２,String)
            End If
            If (手当１３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(手当１３,String)
            End If
            If (手当１４ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(手当１４,String)
            End If
            If (手当１５ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(手当１５,String)
            End If
            If (手当１６ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(手当１６,String)
            End If
            If (手当１７ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(手当１７,String)
            End If
            If (手当１８ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(手当１８,String)
            End If
            If (手当１９ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(手当１９,String)
            End If
            If (手当２０ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(手当２０,String)
            End If
            If (控除１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(控除１,String)
            End If
            If (控除２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(控除２,String)
            End If
            If (控除３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(控除３,String)
            End If
            If (控除４ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(控除４,String)
            End If
            If (控除５ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(控除５,String)
            End If
            If (控除６ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(控除６,String)
            End If
            If (控除７ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(控除７,String)
            End If
            If (控除８ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(控除８,String)
            End If
            If (控除９ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(控除９,String)
            End If
            If (控除１０ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(控除１０,String)
            End If
            If (控除１１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(控除１１,String)
            End If
            If (控除１２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(控除１２,String)
            End If
            If (控除１３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(控除１３,String)
            End If
            If (控除１４ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(控除１４,String)
            End If
            If (控除１５ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(控除１５,String)
            End If
            If (控除１６ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(控除１６,String)
            End If
            If (控除１７ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(控除１７,String)
            End If
            If (控除１８ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(控除１８,String)
            End If
            If (控除１９ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(控除１９,String)
            End If
            If (控除２０ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(控除２０,String)
            End If
            If (その他の年金１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(その他の年金１,String)
            End If
            If (その他の年金２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(その他の年金２,String)
            End If
            If (その他の年金３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(その他の年金３,String)
            End If
            If (その他の年金４ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(その他の年金４,String)
            End If
            If (その他の年金５ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(その他の年金５,String)
            End If
            If (その他の年金６ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(その他の年金６,String)
            End If
            If (項目１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(項目１,String)
            End If
            If (項目２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(項目２,String)
            End If
            If (項目３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(項目３,String)
            End If
            If (自.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(自.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (至.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(至.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (自２.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(自２.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (至２.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(至２.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (社員画像フォルダパス Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(社員画像フォルダパス,String)
            End If
            If (履歴書画像フォルダパス Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(履歴書画像フォルダパス,String)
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
