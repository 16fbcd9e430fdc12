Option Strict Off
Option Explicit On

Namespace dsSmetaSSTableAdapters
    
    Partial Public Class SPAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _timeout As Integer
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function TObjects_Get(ByVal Id As Global.System.Nullable(Of Integer), ByRef Name As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(68),Global.System.Data.SqlClient.SqlCommand)
            If (Id.HasValue = true) Then
                command.Parameters(1).Value = CType(Id.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Name Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Name,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((command.Parameters(2).Value Is Nothing)  _
                        OrElse (command.Parameters(2).Value.GetType Is GetType(Global.System.DBNull))) Then
                Name = Nothing
            Else
                Name = CType(command.Parameters(2).Value,String)
            End If
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function TObjects_Update(ByVal Id As Global.System.Nullable(Of Integer), ByVal Name As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(69),Global.System.Data.SqlClient.SqlCommand)
            If (Id.HasValue = true) Then
                command.Parameters(1).Value = CType(Id.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Name Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Name,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function LocalSmeta_FindSSSmeta(ByVal VersionId As Global.System.Nullable(Of Integer), ByVal ObjectId As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(70),Global.System.Data.SqlClient.SqlCommand)
            If (VersionId.HasValue = true) Then
                command.Parameters(1).Value = CType(VersionId.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ObjectId.HasValue = true) Then
                command.Parameters(2).Value = CType(ObjectId.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function SmetaDataClear_ByVersion(ByVal SmetaDataSetVersionId As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(71),Global.System.Data.SqlClient.SqlCommand)
            If (SmetaDataSetVersionId.HasValue = true) Then
                command.Parameters(1).Value = CType(SmetaDataSetVersionId.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function SObject_GetTObjectRoot(ByVal TObjectId As Global.System.Nullable(Of Integer), ByRef SObjectId As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(72),Global.System.Data.SqlClient.SqlCommand)
            If (TObjectId.HasValue = true) Then
                command.Parameters(1).Value = CType(TObjectId.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (SObjectId.HasValue = true) Then
                command.Parameters(2).Value = CType(SObjectId.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((command.Parameters(2).Value Is Nothing)  _
                        OrElse (command.Parameters(2).Value.GetType Is GetType(Global.System.DBNull))) Then
                SObjectId = New Global.System.Nullable(Of Integer)()
            Else
                SObjectId = New Global.System.Nullable(Of Integer)(CType(command.Parameters(2).Value,Integer))
            End If
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function SmetaTSD_Add(ByVal SmetaId As Global.System.Nullable(Of Integer), ByVal Start As Global.System.Nullable(Of Date), ByVal Finish As Global.System.Nullable(Of Date), ByVal Value As Global.System.Nullable(Of Decimal), ByVal Actual As Global.System.Nullable(Of Decimal)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(73),Global.System.Data.SqlClient.SqlCommand)
            If (SmetaId.HasValue = true) Then
                command.Parameters(1).Value = CType(SmetaId.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Start.HasValue = true) Then
                command.Parameters(2).Value = CType(Start.Value,Date)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Finish.HasValue = true) Then
                command.Parameters(3).Value = CType(Finish.Value,Date)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Value.HasValue = true) Then
                command.Parameters(4).Value = CType(Value.Value,Decimal)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Actual.HasValue = true) Then
                command.Parameters(5).Value = CType(Actual.Value,Decimal)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Smeta_UpdateDates(ByVal SmetaId As Global.System.Nullable(Of Integer), ByVal SubcontractorName As String, ByVal Start As Global.System.Nullable(Of Date), ByVal Finish As Global.System.Nullable(Of Date), ByVal Duration As Global.System.Nullable(Of Double), ByVal SumTSD As Global.System.Nullable(Of Decimal), ByVal Text1 As String, ByVal Text2 As String, ByVal Text3 As String, ByVal Text4 As String, ByVal Text5 As String, ByVal Number1 As Global.System.Nullable(Of Decimal), ByVal Number2 As Global.System.Nullable(Of Decimal), ByVal Number3 As Global.System.Nullable(Of Decimal), ByVal Number4 As Global.System.Nullable(Of Decimal), ByVal Number5 As Global.System.Nullable(Of Decimal), ByVal Date1 As Global.System.Nullable(Of Date), ByVal Date2 As Global.System.Nullable(Of Date), ByVal Date3 As Global.System.Nullable(Of Date), ByVal Date4 As Global.System.Nullable(Of Date), ByVal Date5 As Global.System.Nullable(Of Date)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(74),Global.System.Data.SqlClient.SqlCommand)
            If (SmetaId.HasValue = true) Then
                command.Parameters(1).Value = CType(SmetaId.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (SubcontractorName Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(SubcontractorName,String)
            End If
            If (Start.HasValue = true) Then
                command.Parameters(3).Value = CType(Start.Value,Date)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Finish.HasValue = true) Then
                command.Parameters(4).Value = CType(Finish.Value,Date)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Duration.HasValue = true) Then
                command.Parameters(5).Value = CType(Duration.Value,Double)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (SumTSD.HasValue = true) Then
                command.Parameters(6).Value = CType(SumTSD.Value,Decimal)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Text1 Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(Text1,String)
            End If
            If (Text2 Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(Text2,String)
            End If
            If (Text3 Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(Text3,String)
            End If
            If (Text4 Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(Text4,String)
            End If
            If (Text5 Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(Text5,String)
            End If
            If (Number1.HasValue = true) Then
                command.Parameters(12).Value = CType(Number1.Value,Decimal)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Number2.HasValue = true) Then
                command.Parameters(13).Value = CType(Number2.Value,Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Number3.HasValue = true) Then
                command.Parameters(14).Value = CType(Number3.Value,Decimal)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Number4.HasValue = true) Then
                command.Parameters(15).Value = CType(Number4.Value,Decimal)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Number5.HasValue = true) Then
                command.Parameters(16).Value = CType(Number5.Value,Decimal)
            Else
                command.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Date1.HasValue = true) Then
                command.Parameters(17).Value = CType(Date1.Value,Date)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Date2.HasValue = true) Then
                command.Parameters(18).Value = CType(Date2.Value,Date)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Date3.HasValue = true) Then
                command.Parameters(19).Value = CType(Date3.Value,Date)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Date4.HasValue = true) Then
                command.Parameters(20).Value = CType(Date4.Value,Date)
            Else
                command.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Date5.HasValue = true) Then
                command.Parameters(21).Value = CType(Date5.Value,Date)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Project_UpdateFields(ByVal Code As String, ByVal Start As Global.System.Nullable(Of Date), ByVal Finish As Global.System.Nullable(Of Date), ByVal Duration As Global.System.Nullable(Of Double), ByVal SubcontractorName As String, ByVal SumTSD As Global.System.Nullable(Of Decimal), ByVal Text1 As String, ByVal Text2 As String, ByVal Text3 As String, ByVal Text4 As String, ByVal Text5 As String, ByVal Number1 As Global.System.Nullable(Of Decimal), ByVal Number2 As Global.System.Nullable(Of Decimal), ByVal Number3 As Global.System.Nullable(Of Decimal), ByVal Number4 As Global.System.Nullable(Of Decimal), ByVal Number5 As Global.System.Nullable(Of Decimal), ByVal Date1 As Global.System.Nullable(Of Date), ByVal Date2 As Global.System.Nullable(Of Date), ByVal Date3 As Global.System.Nullable(Of Date), ByVal Date4 As Global.System.Nullable(Of Date), ByVal Date5 As Global.System.Nullable(Of Date), ByVal NeedPublish As Global.System.Nullable(Of Boolean)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(75),Global.System.Data.SqlClient.SqlCommand)
            If (Code Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(Code,String)
            End If
            If (Start.HasValue = true) Then
                command.Parameters(2).Value = CType(Start.Value,Date)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Finish.HasValue = true) Then
                command.Parameters(3).Value = CType(Finish.Value,Date)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Duration.HasValue = true) Then
                command.Parameters(4).Value = CType(Duration.Value,Double)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (SubcontractorName Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(SubcontractorName,String)
            End If
            If (SumTSD.HasValue = true) Then
                command.Parameters(6).Value = CType(SumTSD.Value,Decimal)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Text1 Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(Text1,String)
            End If
            If (Text2 Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(Text2,String)
            End If
            If (Text3 Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(Text3,String)
            End If
            If (Text4 Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(Text4,String)
            End If
            If (Text5 Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(Text5,String)
            End If
            If (Number1.HasValue = true) Then
                command.Parameters(12).Value = CType(Number1.Value,Decimal)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Number2.HasValue = true) Then
                command.Parameters(13).Value = CType(Number2.Value,Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Number3.HasValue = true) Then
                command.Parameters(14).Value = CType(Number3.Value,Decimal)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Number4.HasValue = true) Then
                command.Parameters(15).Value = CType(Number4.Value,Decimal)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Number5.HasValue = true) Then
                command.Parameters(16).Value = CType(Number5.Value,Decimal)
            Else
                command.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Date1.HasValue = true) Then
                command.Parameters(17).Value = CType(Date1.Value,Date)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Date2.HasValue = true) Then
                command.Parameters(18).Value = CType(Date2.Value,Date)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Date3.HasValue = true) Then
                command.Parameters(19).Value = CType(Date3.Value,Date)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Date4.HasValue = true) Then
                command.Parameters(20).Value = CType(Date4.Value,Date)
            Else
                command.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Date5.HasValue = true) Then
                command.Parameters(21).Value = CType(Date5.Value,Date)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (NeedPublish.HasValue = true) Then
                command.Parameters(22).Value = CType(NeedPublish.Value,Boolean)
            Else
                command.Parameters(22).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Publish(ByVal SmetaSetVerionId As Global.System.Nullable(Of Integer), ByVal SmetaId As Global.System.Nullable(Of Integer), ByVal DALREBEX_Rascenka_InOut As Global.System.Nullable(Of Boolean), ByVal Republish As Global.System.Nullable(Of Boolean)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(76),Global.System.Data.SqlClient.SqlCommand)
            If (SmetaSetVerionId.HasValue = true) Then
                command.Parameters(1).Value = CType(SmetaSetVerionId.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (SmetaId.HasValue = true) Then
                command.Parameters(2).Value = CType(SmetaId.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (DALREBEX_Rascenka_InOut.HasValue = true) Then
                command.Parameters(3).Value = CType(DALREBEX_Rascenka_InOut.Value,Boolean)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Republish.HasValue = true) Then
                command.Parameters(4).Value = CType(Republish.Value,Boolean)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function SmetaDataSetVersion_GetProps(ByVal Id As Global.System.Nullable(Of Integer), ByRef Name As String, ByRef KrossDate As Global.System.Nullable(Of Date), ByRef Quantum As Global.System.Nullable(Of Byte), ByRef TObjectId As Global.System.Nullable(Of Integer), ByRef Version As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(77),Global.System.Data.SqlClient.SqlCommand)
            If (Id.HasValue = true) Then
                command.Parameters(1).Value = CType(Id.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Name Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Name,String)
            End If
            If (KrossDate.HasValue = true) Then
                command.Parameters(3).Value = CType(KrossDate.Value,Date)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Quantum.HasValue = true) Then
                command.Parameters(4).Value = CType(Quantum.Value,Byte)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (TObjectId.HasValue = true) Then
                command.Parameters(5).Value = CType(TObjectId.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Version.HasValue = true) Then
                command.Parameters(6).Value = CType(Version.Value,Integer)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((command.Parameters(2).Value Is Nothing)  _
                        OrElse (command.Parameters(2).Value.GetType Is GetType(Global.System.DBNull))) Then
                Name = Nothing
            Else
                Name = CType(command.Parameters(2).Value,String)
            End If
            If ((command.Parameters(3).Value Is Nothing)  _
                        OrElse (command.Parameters(3).Value.GetType Is GetType(Global.System.DBNull))) Then
                KrossDate = New Global.System.Nullable(Of Date)()
            Else
                KrossDate = New Global.System.Nullable(Of Date)(CType(command.Parameters(3).Value,Date))
            End If
            If ((command.Parameters(4).Value Is Nothing)  _
                        OrElse (command.Parameters(4).Value.GetType Is GetType(Global.System.DBNull))) Then
                Quantum = New Global.System.Nullable(Of Byte)()
            Else
                Quantum = New Global.System.Nullable(Of Byte)(CType(command.Parameters(4).Value,Byte))
            End If
            If ((command.Parameters(5).Value Is Nothing)  _
                        OrElse (command.Parameters(5).Value.GetType Is GetType(Global.System.DBNull))) Then
                TObjectId = New Global.System.Nullable(Of Integer)()
            Else
                TObjectId = New Global.System.Nullable(Of Integer)(CType(command.Parameters(5).Value,Integer))
            End If
            If ((command.Parameters(6).Value Is Nothing)  _
                        OrElse (command.Parameters(6).Value.GetType Is GetType(Global.System.DBNull))) Then
                Version = New Global.System.Nullable(Of Integer)()
            Else
                Version = New Global.System.Nullable(Of Integer)(CType(command.Parameters(6).Value,Integer))
            End If
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Upload(ByVal SmetaDataSetVersionId As Global.System.Nullable(Of Integer), ByVal Number As String, ByVal Desc As String, ByVal UserInfo As String, ByVal idType As Global.System.Nullable(Of Short), ByVal Quantum As Global.System.Nullable(Of Byte), ByVal AllPeriod As Global.System.Nullable(Of Boolean), ByVal DateStart As Global.System.Nullable(Of Date), ByVal DateEnd As Global.System.Nullable(Of Date)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(78),Global.System.Data.SqlClient.SqlCommand)
            If (SmetaDataSetVersionId.HasValue = true) Then
                command.Parameters(1).Value = CType(SmetaDataSetVersionId.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Number Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Number,String)
            End If
            If (Desc Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(Desc,String)
            End If
            If (UserInfo Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(UserInfo,String)
            End If
            If (idType.HasValue = true) Then
                command.Parameters(5).Value = CType(idType.Value,Short)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Quantum.HasValue = true) Then
                command.Parameters(6).Value = CType(Quantum.Value,Byte)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (AllPeriod.HasValue = true) Then
                command.Parameters(7).Value = CType(AllPeriod.Value,Boolean)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (DateStart.HasValue = true) Then
                command.Parameters(8).Value = CType(DateStart.Value,Date)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (DateEnd.HasValue = true) Then
                command.Parameters(9).Value = CType(DateEnd.Value,Date)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Publish_SObjects(ByVal TObjectId As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(79),Global.System.Data.SqlClient.SqlCommand)
            If (TObjectId.HasValue = true) Then
                command.Parameters(1).Value = CType(TObjectId.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = CType(Me.CommandCollection(0),Global.System.Data.SqlClient.SqlCommand).Connection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        Friend Property Timeout() As Integer
            Get
                If (Me._timeout = -1) Then
                    Me._timeout = CType(Me.CommandCollection(0),Global.System.Data.SqlClient.SqlCommand).CommandTimeout
                End If
                Return Me._timeout
            End Get
            Set
                Me._timeout = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).CommandTimeout = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
    End Class
    
End Namespace
