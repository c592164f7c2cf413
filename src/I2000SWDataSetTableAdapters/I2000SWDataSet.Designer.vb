Namespace I2000SWDataSetTableAdapters
    
    Partial Public Class ProductTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal M2K As String, ByVal Model As String, ByVal LowS As String, ByVal LowP As String, ByVal LowB As String, ByVal HighS As String, ByVal HighP As String, ByVal HighB As String, ByVal Set_Units As String, ByVal Set_Blank As String, ByVal Set_Sensitivity As String, ByVal Set_SenTrip As String, ByVal Set_Pulses As String, ByVal Set_GainC As String, ByVal Set_Average As String, ByVal Set_Window As String, ByVal Set_OOR As String, ByVal Set_SRate As String, ByVal Set_Multiplier As String, ByVal Set_Offset As String, ByVal Set_TempComp As String, ByVal Set_MaxDist As String, ByVal Set_VNoise As String, ByVal Set_SNoise As String, ByVal Set_4mASet As String, ByVal Set_20mASet As String, ByVal Set_4mACal As String, ByVal Set_20mACal As String, ByVal Set_T1D As String, ByVal Set_T1W As String, ByVal Set_T1T As String, ByVal Set_T2D As String, ByVal Set_T2W As String, ByVal Set_T2T As String, ByVal Def_Units As String, ByVal Def_Blank As String, ByVal Def_Sensitivity As String, ByVal Def_SenTrip As String, ByVal Def_Pulses As String, ByVal Def_GainC As String, ByVal Def_Average As String, ByVal Def_Window As String, ByVal Def_OOR As String, ByVal Def_SRate As String, ByVal Def_Multiplier As String, ByVal Def_Offset As String, ByVal Def_TempComp As String, ByVal Def_MaxDist As String, ByVal Def_VNoise As String, ByVal Def_SNoise As String, ByVal Def_4mASet As String, ByVal Def_20mASet As String, ByVal Def_4mACal As String, ByVal Def_20mACal As String, ByVal Def_T1D As String, ByVal Def_T1W As String, ByVal Def_T1T As String, ByVal Def_T2D As String, ByVal Def_T2W As String, ByVal Def_T2T As String, ByVal Original_ProductID As Global.System.Nullable(Of Integer), ByVal Original_M2K As String, ByVal Original_Model As String, ByVal Original_LowS As String, ByVal Original_LowP As String, ByVal Original_LowB As String, ByVal Original_HighS As String, ByVal Original_HighP As String, ByVal Original_HighB As String, ByVal Original_Set_Units As String, ByVal Original_Set_Blank As String, ByVal Original_Set_Sensitivity As String, ByVal Original_Set_SenTrip As String, ByVal Original_Set_Pulses As String, ByVal Original_Set_GainC As String, ByVal Original_Set_Average As String, ByVal Original_Set_Window As String, ByVal Original_Set_OOR As String, ByVal Original_Set_SRate As String, ByVal Original_Set_Multiplier As String, ByVal Original_Set_Offset As String, ByVal Original_Set_TempComp As String, ByVal Original_Set_MaxDist As String, ByVal Original_Set_VNoise As String, ByVal Original_Set_SNoise As String, ByVal Original_Set_4mASet As String, ByVal Original_Set_20mASet As String, ByVal Original_Set_4mACal As String, ByVal Original_Set_20mACal As String, ByVal Original_Set_T1D As String, ByVal Original_Set_T1W As String, ByVal Original_Set_T1T As String, ByVal Original_Set_T2D As String, ByVal Original_Set_T2W As String, ByVal Original_Set_T2T As String, ByVal Original_Def_Units As String, ByVal Original_Def_Blank As String, ByVal Original_Def_Sensitivity As String, ByVal Original_Def_SenTrip As String, ByVal Original_Def_Pulses As String, ByVal Original_Def_GainC As String, ByVal Original_Def_Average As String, ByVal Original_Def_Window As String, ByVal Original_Def_OOR As String, ByVal Original_Def_SRate As String, ByVal Original_Def_Multiplier As String, ByVal Original_Def_Offset As String, ByVal Original_Def_TempComp As String, ByVal Original_Def_MaxDist As String, ByVal Original_Def_VNoise As String, ByVal Original_Def_SNoise As String, ByVal Original_Def_4mASet As String, ByVal Original_Def_20mASet As String, ByVal Original_Def_4mACal As String, ByVal Original_Def_20mACal As String, ByVal Original_Def_T1D As String, ByVal Original_Def_T1W As String, ByVal Original_Def_T1T As String, ByVal Original_Def_T2D As String, ByVal Original_Def_T2W As String, ByVal Original_Def_T2T As String) As Integer
            Return Me.Update(Original_ProductID, M2K, Model, LowS, LowP, LowB, HighS, HighP, HighB, Set_Units, Set_Blank, Set_Sensitivity, Set_SenTrip, Set_Pulses, Set_GainC, Set_Average, Set_Window, Set_OOR, Set_SRate, Set_Multiplier, Set_Offset, Set_TempComp, Set_MaxDist, Set_VNoise, Set_SNoise, Set_4mASet, Set_20mASet, Set_4mACal, Set_20mACal, Set_T1D, Set_T1W, Set_T1T, Set_T2D, Set_T2W, Set_T2T, Def_Units, Def_Blank, Def_Sensitivity, Def_SenTrip, Def_Pulses, Def_GainC, Def_Average, Def_Window, Def_OOR, Def_SRate, Def_Multiplier, Def_Offset, Def_TempComp, Def_MaxDist, Def_VNoise, Def_SNoise, Def_4mASet, Def_20mASet, Def_4mACal, Def_20mACal, Def_T1D, Def_T1W, Def_T1T, Def_T2D, Def_T2W, Def_T2T, Original_ProductID, Original_M2K, Original_Model, Original_LowS, Original_LowP, Original_LowB, Original_HighS, Original_HighP, Original_HighB, Original_Set_Units, Original_Set_Blank, Original_Set_Sensitivity, Original_Set_SenTrip, Original_Set_Pulses, Original_Set_GainC, Original_Set_Average, Original_Set_Window, Original_Set_OOR, Original_Set_SRate, Original_Set_Multiplier, Original_Set_Offset, Original_Set_TempComp, Original_Set_MaxDist, Original_Set_VNoise, Original_Set_SNoise, Original_Set_4mASet, Original_Set_20mASet, Original_Set_4mACal, Original_Set_20mACal, Original_Set_T1D, Original_Set_T1W, Original_Set_T1T, Original_Set_T2D, Original_Set_T2W, Original_Set_T2T, Original_Def_Units, Original_Def_Blank, Original_Def_Sensitivity, Original_Def_SenTrip, Original_Def_Pulses, Original_Def_GainC, Original_Def_Average, Original_Def_Window, Original_Def_OOR, Original_Def_SRate, Original_Def_Multiplier, Original_Def_Offset, Original_Def_TempComp, Original_Def_MaxDist, Original_Def_VNoise, Original_Def_SNoise, Original_Def_4mASet, Original_Def_20mASet, Original_Def_4mACal, Original_Def_20mACal, Original_Def_T1D, Original_Def_T1W, Original_Def_T1T, Original_Def_T2D, Original_Def_T2W, Original_Def_T2T)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class Product_QueryTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.Odbc.OdbcDataAdapter
        
        Private _connection As Global.System.Data.Odbc.OdbcConnection
        
        Private _transaction As Global.System.Data.Odbc.OdbcTransaction
        
        Private _commandCollection() As Global.System.Data.Odbc.OdbcCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.Odbc.OdbcDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.Odbc.OdbcConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.Odbc.OdbcCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.Odbc.OdbcTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.Odbc.OdbcCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.Odbc.OdbcDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Product Query"
            tableMapping.ColumnMappings.Add("ProductID", "ProductID")
            tableMapping.ColumnMappings.Add("M2K", "M2K")
            tableMapping.ColumnMappings.Add("Model", "Model")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.Odbc.OdbcConnection()
            Me._connection.ConnectionString = My.MySettings.Default.I2000SWConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.Odbc.OdbcCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.Odbc.OdbcCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ProductID, M2K, Model FROM [Product Query]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As I2000SWDataSet.Product_QueryDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As I2000SWDataSet.Product_QueryDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As I2000SWDataSet.Product_QueryDataTable = New I2000SWDataSet.Product_QueryDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
