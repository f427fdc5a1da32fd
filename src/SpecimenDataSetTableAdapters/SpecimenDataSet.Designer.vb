Option Strict Off
Option Explicit On

Namespace SpecimenDataSetTableAdapters
    
    Partial Public Class Mラベル定義TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overridable Function Insert( _
                    ByVal ラベル名 As String,  _
                    ByVal 用紙 As Global.System.Nullable(Of Short),  _
                    ByVal 用紙向き As Global.System.Nullable(Of Short),  _
                    ByVal ラベル列数 As Global.System.Nullable(Of Short),  _
                    ByVal ラベル段数 As Global.System.Nullable(Of Short),  _
                    ByVal ラベル行数 As Global.System.Nullable(Of Short),  _
                    ByVal 見出し幅 As Global.System.Nullable(Of Single),  _
                    ByVal 罫線外枠 As Global.System.Nullable(Of Single),  _
                    ByVal 罫線縦区切り As Global.System.Nullable(Of Single),  _
                    ByVal 罫線行区切り As Global.System.Nullable(Of Single),  _
                    ByVal 左マージン As Global.System.Nullable(Of Single),  _
                    ByVal 上マージン As Global.System.Nullable(Of Single),  _
                    ByVal ラベル幅 As Global.System.Nullable(Of Single),  _
                    ByVal ラベル高 As Global.System.Nullable(Of Single),  _
                    ByVal ラベル間隔横 As Global.System.Nullable(Of Single),  _
                    ByVal ラベル間隔縦 As Global.System.Nullable(Of Single),  _
                    ByVal 見出し1 As String,  _
                    ByVal 見出し2 As String,  _
                    ByVal 見出し3 As String,  _
                    ByVal 見出し4 As String,  _
                    ByVal 見出し5 As String,  _
                    ByVal 見出し6 As String,  _
                    ByVal 見出し7 As String,  _
                    ByVal 見出し8 As String,  _
                    ByVal 項目ID1 As Global.System.Nullable(Of Short),  _
                    ByVal 項目ID2 As Global.System.Nullable(Of Short),  _
                    ByVal 項目ID3 As Global.System.Nullable(Of Short),  _
                    ByVal 項目ID4 As Global.System.Nullable(Of Short),  _
                    ByVal 項目ID5 As Global.System.Nullable(Of Short),  _
                    ByVal 項目ID6 As Global.System.Nullable(Of Short),  _
                    ByVal 項目ID7 As Global.System.Nullable(Of Short),  _
                    ByVal 項目ID8 As Global.System.Nullable(Of Short),  _
                    ByVal font名見出し As String,  _
                    ByVal font名1 As String,  _
                    ByVal font名2 As String,  _
                    ByVal font名3 As String,  _
                    ByVal font名4 As String,  _
                    ByVal font名5 As String,  _
                    ByVal font名6 As String,  _
                    ByVal font名7 As String,  _
                    ByVal font名8 As String,  _
                    ByVal fontスタイル見出し As Global.System.Nullable(Of Short),  _
                    ByVal fontスタイル1 As Global.System.Nullable(Of Short),  _
                    ByVal fontスタイル2 As Global.System.Nullable(Of Short),  _
                    ByVal fontスタイル3 As Global.System.Nullable(Of Short),  _
                    ByVal fontスタイル4 As Global.System.Nullable(Of Short),  _
                    ByVal fontスタイル5 As Global.System.Nullable(Of Short),  _
                    ByVal fontスタイル6 As Global.System.Nullable(Of Short),  _
                    ByVal fontスタイル7 As Global.System.Nullable(Of Short),  _
                    ByVal fontスタイル8 As Global.System.Nullable(Of Short),  _
                    ByVal fontサイズ見出し As Global.System.Nullable(Of Single),  _
                    ByVal fontサイズ1 As Global.System.Nullable(Of Single),  _
                    ByVal fontサイズ2 As Global.System.Nullable(Of Single),  _
                    ByVal fontサイズ3 As Global.System.Nullable(Of Single),  _
                    ByVal fontサイズ4 As Global.System.Nullable(Of Single),  _
                    ByVal fontサイズ5 As Global.System.Nullable(Of Single),  _
                    ByVal fontサイズ6 As Global.System.Nullable(Of Single),  _
                    ByVal fontサイズ7 As Global.System.Nullable(Of Single),  _
                    ByVal fontサイズ8 As Global.System.Nullable(Of Single)) As Integer
            If (ラベル名 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ラベル名")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ラベル名, String)
            End If
            If (用紙.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(用紙.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (用紙向き.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(用紙向き.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ラベル列数.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ラベル列数.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ラベル段数.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ラベル段数.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ラベル行数.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ラベル行数.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (見出し幅.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(見出し幅.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (罫線外枠.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(罫線外枠.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (罫線縦区切り.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(罫線縦区切り.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (罫線行区切り.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(罫線行区切り.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (左マージン.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(左マージン.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (上マージン.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(上マージン.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (ラベル幅.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ラベル幅.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (ラベル高.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ラベル高.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ラベル間隔横.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ラベル間隔横.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (ラベル間隔縦.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ラベル間隔縦.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (見出し1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(見出し1, String)
            End If
            If (見出し2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(見出し2, String)
            End If
            If (見出し3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(見出し3, String)
            End If
            If (見出し4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(見出し4, String)
            End If
            If (見出し5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(見出し5, String)
            End If
            If (見出し6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(見出し6, String)
            End If
            If (見出し7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(見出し7, String)
            End If
            If (見出し8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(見出し8, String)
            End If
            If (項目ID1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(項目ID1.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (項目ID2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(項目ID2.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (項目ID3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(項目ID3.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (項目ID4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(項目ID4.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (項目ID5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(項目ID5.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (項目ID6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(項目ID6.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (項目ID7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(項目ID7.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (項目ID8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(項目ID8.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (font名見出し Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(font名見出し, String)
            End If
            If (font名1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(font名1, String)
            End If
            If (font名2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(font名2, String)
            End If
            If (font名3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(font名3, String)
            End If
            If (font名4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(font名4, String)
            End If
            If (font名5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(font名5, String)
            End If
            If (font名6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(font名6, String)
            End If
            If (font名7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(font名7, String)
            End If
            If (font名8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(font名8, String)
            End If
            If (fontスタイル見出し.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(fontスタイル見出し.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (fontスタイル1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(fontスタイル1.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (fontスタイル2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(fontスタイル2.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (fontスタイル3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(fontスタイル3.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (fontスタイル4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(fontスタイル4.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (fontスタイル5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(fontスタイル5.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (fontスタイル6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(fontスタイル6.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (fontスタイル7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(fontスタイル7.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (fontスタイル8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(fontスタイル8.Value, Short)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (fontサイズ見出し.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(fontサイズ見出し.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (fontサイズ1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(fontサイズ1.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (fontサイズ2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(fontサイズ2.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (fontサイズ3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(fontサイズ3.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (fontサイズ4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(fontサイズ4.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (fontサイズ5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(fontサイズ5.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (fontサイズ6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(fontサイズ6.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (fontサイズ7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(fontサイズ7.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (fontサイズ8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(fontサイズ8.Value, Single)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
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
