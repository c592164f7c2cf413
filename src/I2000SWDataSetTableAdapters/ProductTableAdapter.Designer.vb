Option Strict Off
Option Explicit On

Namespace I2000SWDataSetTableAdapters
    
    Partial Public Class ProductTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal ProductID As Global.System.Nullable(Of Integer),  _
                    ByVal M2K As String,  _
                    ByVal Model As String,  _
                    ByVal LowS As String,  _
                    ByVal LowP As String,  _
                    ByVal LowB As String,  _
                    ByVal HighS As String,  _
                    ByVal HighP As String,  _
                    ByVal HighB As String,  _
                    ByVal Set_Units As String,  _
                    ByVal Set_Blank As String,  _
                    ByVal Set_Sensitivity As String,  _
                    ByVal Set_SenTrip As String,  _
                    ByVal Set_Pulses As String,  _
                    ByVal Set_GainC As String,  _
                    ByVal Set_Average As String,  _
                    ByVal Set_Window As String,  _
                    ByVal Set_OOR As String,  _
                    ByVal Set_SRate As String,  _
                    ByVal Set_Multiplier As String,  _
                    ByVal Set_Offset As String,  _
                    ByVal Set_TempComp As String,  _
                    ByVal Set_MaxDist As String,  _
                    ByVal Set_VNoise As String,  _
                    ByVal Set_SNoise As String,  _
                    ByVal Set_4mASet As String,  _
                    ByVal Set_20mASet As String,  _
                    ByVal Set_4mACal As String,  _
                    ByVal Set_20mACal As String,  _
                    ByVal Set_T1D As String,  _
                    ByVal Set_T1W As String,  _
                    ByVal Set_T1T As String,  _
                    ByVal Set_T2D As String,  _
                    ByVal Set_T2W As String,  _
                    ByVal Set_T2T As String,  _
                    ByVal Def_Units As String,  _
                    ByVal Def_Blank As String,  _
                    ByVal Def_Sensitivity As String,  _
                    ByVal Def_SenTrip As String,  _
                    ByVal Def_Pulses As String,  _
                    ByVal Def_GainC As String,  _
                    ByVal Def_Average As String,  _
                    ByVal Def_Window As String,  _
                    ByVal Def_OOR As String,  _
                    ByVal Def_SRate As String,  _
                    ByVal Def_Multiplier As String,  _
                    ByVal Def_Offset As String,  _
                    ByVal Def_TempComp As String,  _
                    ByVal Def_MaxDist As String,  _
                    ByVal Def_VNoise As String,  _
                    ByVal Def_SNoise As String,  _
                    ByVal Def_4mASet As String,  _
                    ByVal Def_20mASet As String,  _
                    ByVal Def_4mACal As String,  _
                    ByVal Def_20mACal As String,  _
                    ByVal Def_T1D As String,  _
                    ByVal Def_T1W As String,  _
                    ByVal Def_T1T As String,  _
                    ByVal Def_T2D As String,  _
                    ByVal Def_T2W As String,  _
                    ByVal Def_T2T As String) As Integer
            If (ProductID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ProductID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (M2K Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(M2K,String)
            End If
            If (Model Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Model,String)
            End If
            If (LowS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(LowS,String)
            End If
            If (LowP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(LowP,String)
            End If
            If (LowB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(LowB,String)
            End If
            If (HighS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(HighS,String)
            End If
            If (HighP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(HighP,String)
            End If
            If (HighB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(HighB,String)
            End If
            If (Set_Units Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Set_Units,String)
            End If
            If (Set_Blank Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Set_Blank,String)
            End If
            If (Set_Sensitivity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Set_Sensitivity,String)
            End If
            If (Set_SenTrip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Set_SenTrip,String)
            End If
            If (Set_Pulses Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Set_Pulses,String)
            End If
            If (Set_GainC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Set_GainC,String)
            End If
            If (Set_Average Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Set_Average,String)
            End If
            If (Set_Window Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Set_Window,String)
            End If
            If (Set_OOR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Set_OOR,String)
            End If
            If (Set_SRate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Set_SRate,String)
            End If
            If (Set_Multiplier Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Set_Multiplier,String)
            End If
            If (Set_Offset Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Set_Offset,String)
            End If
            If (Set_TempComp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Set_TempComp,String)
            End If
            If (Set_MaxDist Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Set_MaxDist,String)
            End If
            If (Set_VNoise Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Set_VNoise,String)
            End If
            If (Set_SNoise Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Set_SNoise,String)
            End If
            If (Set_4mASet Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Set_4mASet,String)
            End If
            If (Set_20mASet Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Set_20mASet,String)
            End If
            If (Set_4mACal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Set_4mACal,String)
            End If
            If (Set_20mACal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Set_20mACal,String)
            End If
            If (Set_T1D Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Set_T1D,String)
            End If
            If (Set_T1W Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Set_T1W,String)
            End If
            If (Set_T1T Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Set_T1T,String)
            End If
            If (Set_T2D Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Set_T2D,String)
            End If
            If (Set_T2W Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Set_T2W,String)
            End If
            If (Set_T2T Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Set_T2T,String)
            End If
            If (Def_Units Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Def_Units,String)
            End If
            If (Def_Blank Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Def_Blank,String)
            End If
            If (Def_Sensitivity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Def_Sensitivity,String)
            End If
            If (Def_SenTrip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Def_SenTrip,String)
            End If
            If (Def_Pulses Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Def_Pulses,String)
            End If
            If (Def_GainC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Def_GainC,String)
            End If
            If (Def_Average Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Def_Average,String)
            End If
            If (Def_Window Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Def_Window,String)
            End If
            If (Def_OOR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Def_OOR,String)
            End If
            If (Def_SRate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Def_SRate,String)
            End If
            If (Def_Multiplier Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Def_Multiplier,String)
            End If
            If (Def_Offset Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Def_Offset,String)
            End If
            If (Def_TempComp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Def_TempComp,String)
            End If
            If (Def_MaxDist Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Def_MaxDist,String)
            End If
            If (Def_VNoise Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Def_VNoise,String)
            End If
            If (Def_SNoise Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Def_SNoise,String)
            End If
            If (Def_4mASet Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Def_4mASet,String)
            End If
            If (Def_20mASet Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Def_20mASet,String)
            End If
            If (Def_4mACal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Def_4mACal,String)
            End If
            If (Def_20mACal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Def_20mACal,String)
            End If
            If (Def_T1D Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Def_T1D,String)
            End If
            If (Def_T1W Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Def_T1W,String)
            End If
            If (Def_T1T Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Def_T1T,String)
            End If
            If (Def_T2D Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Def_T2D,String)
            End If
            If (Def_T2W Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Def_T2W,String)
            End If
            If (Def_T2T Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(Def_T2T,String)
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
