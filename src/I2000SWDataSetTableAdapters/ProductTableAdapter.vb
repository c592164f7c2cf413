Option Strict Off
Option Explicit On

Namespace I2000SWDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class ProductTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first use by the Adapter property. WithEvents lets code in this partial class
        ''' attach handlers to its events with Handles clauses.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.Odbc.OdbcDataAdapter
        
        ''' <summary>
        ''' Backing field for Connection. It stays Nothing until the getter builds it from settings
        ''' or the setter assigns one.
        ''' </summary>
        Private _connection As Global.System.Data.Odbc.OdbcConnection
        
        ''' <summary>
        ''' Builds the adapter and its insert and update commands on first access, so every use of
        ''' the commands goes through here. Protected Friend limits it to this assembly and to
        ''' derived classes.
        ''' </summary>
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
        
        ''' <summary>
        ''' Lazily creates the connection from the application setting. Assigning a new one rebinds
        ''' the insert and update commands to it, so both commands always share one connection
        ''' object.
        ''' </summary>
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
                ' The field is assigned before Adapter is touched. If the adapter does not exist
                ' yet, InitAdapter reads Me.Connection and picks up this new value instead of
                ' building a second connection from settings.
                Me._connection = value
                ' Only these two commands are rebound because InitAdapter creates only an insert
                ' and an update command.
                Me.Adapter.InsertCommand.Connection = value
                Me.Adapter.UpdateCommand.Connection = value
            End Set
        End Property
        
        ''' <summary>
        ''' Builds an ODBC adapter with an INSERT and an UPDATE over the Product table's 61 columns.
        ''' The order of the Parameters.Add calls is the contract: ODBC binds parameters to the ?
        ''' markers by position and ignores their names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.Odbc.OdbcDataAdapter()
            Me._adapter.InsertCommand = New Global.System.Data.Odbc.OdbcCommand()
            ' Reading Me.Connection here creates the connection if none exists yet, so the command
            ' never lacks a connection.
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Columns appear in the same order as the parameters added below. The identifiers are
            ' backtick-quoted and passed to the ODBC driver as written, so the driver must accept
            ' that quoting.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `Product` (`ProductID`, `M2K`, `Model`, `LowS`, `LowP`, `LowB`, `HighS`, `High"& _ 
                "P`, `HighB`, `Set_Units`, `Set_Blank`, `Set_Sensitivity`, `Set_SenTrip`, `Set_Pulses`, `Se"& _ 
                "t_GainC`, `Set_Average`, `Set_Window`, `Set_OOR`, `Set_SRate`, `Set_Multiplier`, `Set_Offs"& _ 
                "et`, `Set_TempComp`, `Set_MaxDist`, `Set_VNoise`, `Set_SNoise`, `Set_4mASet`, `Set_20mASet"& _ 
                "`, `Set_4mACal`, `Set_20mACal`, `Set_T1D`, `Set_T1W`, `Set_T1T`, `Set_T2D`, `Set_T2W`, `Se"& _ 
                "t_T2T`, `Def_Units`, `Def_Blank`, `Def_Sensitivity`, `Def_SenTrip`, `Def_Pulses`, `Def_Gai"& _ 
                "nC`, `Def_Average`, `Def_Window`, `Def_OOR`, `Def_SRate`, `Def_Multiplier`, `Def_Offset`, "& _ 
                "`Def_TempComp`, `Def_MaxDist`, `Def_VNoise`, `Def_SNoise`, `Def_4mASet`, `Def_20mASet`, `D"& _ 
                "ef_4mACal`, `Def_20mACal`, `Def_T1D`, `Def_T1W`, `Def_T1T`, `Def_T2D`, `Def_T2W`, `Def_T2T"& _ 
                "`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?"& _ 
                ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?"& _ 
                ", ?, ?, ?, ?)"
            ' Plain SQL text, executed as given rather than as a stored procedure name.
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Each parameter is named after, and sourced from, the DataTable column of the same
            ' name; only its position matters to the ODBC binding. ProductID is the one integer
            ' column, and the other 60 are VarChar with size 0.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ProductID", Global.System.Data.Odbc.OdbcType.Int, 0, "ProductID"))
            ' Indexes follow the column list from here. M2K is index 1, Model index 2, and so on
            ' up to Def_T2T at index 60.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("M2K", Global.System.Data.Odbc.OdbcType.VarChar, 0, "M2K"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Model", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Model"))
            ' LowS, LowP, LowB, HighS, HighP and HighB fill indexes 3 to 8, between Model and the
            ' Set_ group.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("LowS", Global.System.Data.Odbc.OdbcType.VarChar, 0, "LowS"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("LowP", Global.System.Data.Odbc.OdbcType.VarChar, 0, "LowP"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("LowB", Global.System.Data.Odbc.OdbcType.VarChar, 0, "LowB"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("HighS", Global.System.Data.Odbc.OdbcType.VarChar, 0, "HighS"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("HighP", Global.System.Data.Odbc.OdbcType.VarChar, 0, "HighP"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("HighB", Global.System.Data.Odbc.OdbcType.VarChar, 0, "HighB"))
            ' The Set_ group starts at index 9 and runs 26 columns to Set_T2T at index 34.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_Units", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Units"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_Blank", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Blank"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_Sensitivity", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Sensitivity"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_SenTrip", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_SenTrip"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_Pulses", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Pulses"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_GainC", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_GainC"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_Average", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Average"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_Window", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Window"))
            ' Set_OOR is index 17 here and in the SET list of the update command.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_OOR", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_OOR"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_SRate", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_SRate"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_Multiplier", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Multiplier"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_Offset", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Offset"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_TempComp", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_TempComp"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_MaxDist", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_MaxDist"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_VNoise", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_VNoise"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_SNoise", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_SNoise"))
            ' Set_4mASet through Set_20mACal take indexes 25 to 28. Their Def_ twins take 51 to
            ' 54.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_4mASet", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_4mASet"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_20mASet", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_20mASet"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_4mACal", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_4mACal"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_20mACal", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_20mACal"))
            ' Set_T1D through Set_T2T take indexes 29 to 34. Def_T1D through Def_T2T take 55 to
            ' 60.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_T1D", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_T1D"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_T1W", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_T1W"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_T1T", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_T1T"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_T2D", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_T2D"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_T2W", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_T2W"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_T2T", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_T2T"))
            ' The Def_ group repeats the Set_ suffixes in the same order at indexes 35 to 60. Each
            ' Def_ column sits 26 places after its Set_ twin, e.g. Set_Units 9 and Def_Units 35.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_Units", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Units"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_Blank", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Blank"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_Sensitivity", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Sensitivity"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_SenTrip", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_SenTrip"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_Pulses", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Pulses"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_GainC", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_GainC"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_Average", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Average"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_Window", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Window"))
            ' Def_OOR is index 43, 26 after Set_OOR at 17.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_OOR", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_OOR"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_SRate", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_SRate"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_Multiplier", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Multiplier"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_Offset", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Offset"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_TempComp", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_TempComp"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_MaxDist", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_MaxDist"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_VNoise", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_VNoise"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_SNoise", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_SNoise"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_4mASet", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_4mASet"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_20mASet", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_20mASet"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_4mACal", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_4mACal"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_20mACal", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_20mACal"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_T1D", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_T1D"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_T1W", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_T1W"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_T1T", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_T1T"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_T2D", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_T2D"))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_T2W", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_T2W"))
            ' Last insert parameter, index 60. Adding, removing or moving a column means changing
            ' the SQL text and this list together, and the update command's text and list as well.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_T2T", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_T2T"))
            ' The update command takes Me.Connection too, which by now is the same object the
            ' insert command holds.
            Me._adapter.UpdateCommand = New Global.System.Data.Odbc.OdbcCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' SET writes all 61 columns, including ProductID, so the key itself can change. The
            ' WHERE clause finds the row by its original key and by the original value of every
            ' other column, so the update lands only when the stored row still holds exactly what
            ' the caller last read.
            Me._adapter.UpdateCommand.CommandText = "UPDATE `Product` SET `ProductID` = ?, `M2K` = ?, `Model` = ?, `LowS` = ?, `LowP` = ?, `Low"& _ 
                "B` = ?, `HighS` = ?, `HighP` = ?, `HighB` = ?, `Set_Units` = ?, `Set_Blank` = ?, `Set_Sens"& _ 
                "itivity` = ?, `Set_SenTrip` = ?, `Set_Pulses` = ?, `Set_GainC` = ?, `Set_Average` = ?, `Se"& _ 
                "t_Window` = ?, `Set_OOR` = ?, `Set_SRate` = ?, `Set_Multiplier` = ?, `Set_Offset` = ?, `Se"& _ 
                "t_TempComp` = ?, `Set_MaxDist` = ?, `Set_VNoise` = ?, `Set_SNoise` = ?, `Set_4mASet` = ?, "& _ 
                "`Set_20mASet` = ?, `Set_4mACal` = ?, `Set_20mACal` = ?, `Set_T1D` = ?, `Set_T1W` = ?, `Set"& _ 
                "_T1T` = ?, `Set_T2D` = ?, `Set_T2W` = ?, `Set_T2T` = ?, `Def_Units` = ?, `Def_Blank` = ?, "& _ 
                "`Def_Sensitivity` = ?, `Def_SenTrip` = ?, `Def_Pulses` = ?, `Def_GainC` = ?, `Def_Average`"& _ 
                " = ?, `Def_Window` = ?, `Def_OOR` = ?, `Def_SRate` = ?, `Def_Multiplier` = ?, `Def_Offset`"& _ 
                " = ?, `Def_TempComp` = ?, `Def_MaxDist` = ?, `Def_VNoise` = ?, `Def_SNoise` = ?, `Def_4mAS"& _ 
                "et` = ?, `Def_20mASet` = ?, `Def_4mACal` = ?, `Def_20mACal` = ?, `Def_T1D` = ?, `Def_T1W` "& _ 
                "= ?, `Def_T1T` = ?, `Def_T2D` = ?, `Def_T2W` = ?, `Def_T2T` = ? WHERE ((`ProductID` = ?) A"& _ 
                "ND ((? = 1 AND `M2K` IS NULL) OR (`M2K` = ?)) AND ((? = 1 AND `Model` IS NULL) OR (`Model`"& _ 
                " = ?)) AND ((? = 1 AND `LowS` IS NULL) OR (`LowS` = ?)) AND ((? = 1 AND `LowP` IS NULL) OR"& _ 
                " (`LowP` = ?)) AND ((? = 1 AND `LowB` IS NULL) OR (`LowB` = ?)) AND ((? = 1 AND `HighS` IS"& _ 
                " NULL) OR (`HighS` = ?)) AND ((? = 1 AND `HighP` IS NULL) OR (`HighP` = ?)) AND ((? = 1 AN"& _ 
                "D `HighB` IS NULL) OR (`HighB` = ?)) AND ((? = 1 AND `Set_Units` IS NULL) OR (`Set_Units` "& _ 
                "= ?)) AND ((? = 1 AND `Set_Blank` IS NULL) OR (`Set_Blank` = ?)) AND ((? = 1 AND `Set_Sens"& _ 
                "itivity` IS NULL) OR (`Set_Sensitivity` = ?)) AND ((? = 1 AND `Set_SenTrip` IS NULL) OR (`"& _ 
                "Set_SenTrip` = ?)) AND ((? = 1 AND `Set_Pulses` IS NULL) OR (`Set_Pulses` = ?)) AND ((? = "& _ 
                "1 AND `Set_GainC` IS NULL) OR (`Set_GainC` = ?)) AND ((? = 1 AND `Set_Average` IS NULL) OR"& _ 
                " (`Set_Average` = ?)) AND ((? = 1 AND `Set_Window` IS NULL) OR (`Set_Window` = ?)) AND ((?"& _ 
                " = 1 AND `Set_OOR` IS NULL) OR (`Set_OOR` = ?)) AND ((? = 1 AND `Set_SRate` IS NULL) OR (`"& _ 
                "Set_SRate` = ?)) AND ((? = 1 AND `Set_Multiplier` IS NULL) OR (`Set_Multiplier` = ?)) AND "& _ 
                "((? = 1 AND `Set_Offset` IS NULL) OR (`Set_Offset` = ?)) AND ((? = 1 AND `Set_TempComp` IS"& _ 
                " NULL) OR (`Set_TempComp` = ?)) AND ((? = 1 AND `Set_MaxDist` IS NULL) OR (`Set_MaxDist` ="& _ 
                " ?)) AND ((? = 1 AND `Set_VNoise` IS NULL) OR (`Set_VNoise` = ?)) AND ((? = 1 AND `Set_SNo"& _ 
                "ise` IS NULL) OR (`Set_SNoise` = ?)) AND ((? = 1 AND `Set_4mASet` IS NULL) OR (`Set_4mASet"& _ 
                "` = ?)) AND ((? = 1 AND `Set_20mASet` IS NULL) OR (`Set_20mASet` = ?)) AND ((? = 1 AND `Se"& _ 
                "t_4mACal` IS NULL) OR (`Set_4mACal` = ?)) AND ((? = 1 AND `Set_20mACal` IS NULL) OR (`Set_"& _ 
                "20mACal` = ?)) AND ((? = 1 AND `Set_T1D` IS NULL) OR (`Set_T1D` = ?)) AND ((? = 1 AND `Set"& _ 
                "_T1W` IS NULL) OR (`Set_T1W` = ?)) AND ((? = 1 AND `Set_T1T` IS NULL) OR (`Set_T1T` = ?)) "& _ 
                "AND ((? = 1 AND `Set_T2D` IS NULL) OR (`Set_T2D` = ?)) AND ((? = 1 AND `Set_T2W` IS NULL) "& _ 
                "OR (`Set_T2W` = ?)) AND ((? = 1 AND `Set_T2T` IS NULL) OR (`Set_T2T` = ?)) AND ((? = 1 AND"& _ 
                " `Def_Units` IS NULL) OR (`Def_Units` = ?)) AND ((? = 1 AND `Def_Blank` IS NULL) OR (`Def_"& _ 
                "Blank` = ?)) AND ((? = 1 AND `Def_Sensitivity` IS NULL) OR (`Def_Sensitivity` = ?)) AND (("& _ 
                "? = 1 AND `Def_SenTrip` IS NULL) OR (`Def_SenTrip` = ?)) AND ((? = 1 AND `Def_Pulses` IS N"& _ 
                "ULL) OR (`Def_Pulses` = ?)) AND ((? = 1 AND `Def_GainC` IS NULL) OR (`Def_GainC` = ?)) AND"& _ 
                " ((? = 1 AND `Def_Average` IS NULL) OR (`Def_Average` = ?)) AND ((? = 1 AND `Def_Window` I"& _ 
                "S NULL) OR (`Def_Window` = ?)) AND ((? = 1 AND `Def_OOR` IS NULL) OR (`Def_OOR` = ?)) AND "& _ 
                "((? = 1 AND `Def_SRate` IS NULL) OR (`Def_SRate` = ?)) AND ((? = 1 AND `Def_Multiplier` IS"& _ 
                " NULL) OR (`Def_Multiplier` = ?)) AND ((? = 1 AND `Def_Offset` IS NULL) OR (`Def_Offset` ="& _ 
                " ?)) AND ((? = 1 AND `Def_TempComp` IS NULL) OR (`Def_TempComp` = ?)) AND ((? = 1 AND `Def"& _ 
                "_MaxDist` IS NULL) OR (`Def_MaxDist` = ?)) AND ((? = 1 AND `Def_VNoise` IS NULL) OR (`Def_"& _ 
                "VNoise` = ?)) AND ((? = 1 AND `Def_SNoise` IS NULL) OR (`Def_SNoise` = ?)) AND ((? = 1 AND"& _ 
                " `Def_4mASet` IS NULL) OR (`Def_4mASet` = ?)) AND ((? = 1 AND `Def_20mASet` IS NULL) OR (`"& _ 
                "Def_20mASet` = ?)) AND ((? = 1 AND `Def_4mACal` IS NULL) OR (`Def_4mACal` = ?)) AND ((? = "& _ 
                "1 AND `Def_20mACal` IS NULL) OR (`Def_20mACal` = ?)) AND ((? = 1 AND `Def_T1D` IS NULL) OR"& _ 
                " (`Def_T1D` = ?)) AND ((? = 1 AND `Def_T1W` IS NULL) OR (`Def_T1W` = ?)) AND ((? = 1 AND `"& _ 
                "Def_T1T` IS NULL) OR (`Def_T1T` = ?)) AND ((? = 1 AND `Def_T2D` IS NULL) OR (`Def_T2D` = ?"& _ 
                ")) AND ((? = 1 AND `Def_T2W` IS NULL) OR (`Def_T2W` = ?)) AND ((? = 1 AND `Def_T2T` IS NUL"& _ 
                "L) OR (`Def_T2T` = ?)))"
            ' Parameter order is the 61 new values (indexes 0 to 60), then the original key (61),
            ' then a null flag and an original value for each of the other 60 columns (62 to 181).
            ' That is 182 parameters in all.
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The new-value parameters repeat the insert list exactly, so index k names the same
            ' column in both commands.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ProductID", Global.System.Data.Odbc.OdbcType.Int, 0, "ProductID"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("M2K", Global.System.Data.Odbc.OdbcType.VarChar, 0, "M2K"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Model", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Model"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("LowS", Global.System.Data.Odbc.OdbcType.VarChar, 0, "LowS"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("LowP", Global.System.Data.Odbc.OdbcType.VarChar, 0, "LowP"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("LowB", Global.System.Data.Odbc.OdbcType.VarChar, 0, "LowB"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("HighS", Global.System.Data.Odbc.OdbcType.VarChar, 0, "HighS"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("HighP", Global.System.Data.Odbc.OdbcType.VarChar, 0, "HighP"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("HighB", Global.System.Data.Odbc.OdbcType.VarChar, 0, "HighB"))
            ' Set_Units is index 9 here as in the insert command. Its WHERE pair later sits at 78
            ' and 79.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_Units", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Units"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_Blank", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Blank"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_Sensitivity", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Sensitivity"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_SenTrip", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_SenTrip"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_Pulses", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Pulses"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_GainC", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_GainC"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_Average", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Average"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_Window", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Window"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_OOR", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_OOR"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_SRate", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_SRate"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_Multiplier", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Multiplier"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_Offset", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Offset"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_TempComp", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_TempComp"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_MaxDist", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_MaxDist"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_VNoise", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_VNoise"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_SNoise", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_SNoise"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_4mASet", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_4mASet"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_20mASet", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_20mASet"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_4mACal", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_4mACal"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_20mACal", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_20mACal"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_T1D", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_T1D"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_T1W", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_T1W"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_T1T", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_T1T"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_T2D", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_T2D"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_T2W", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_T2W"))
            ' Set_T2T closes the Set_ new values at index 34, and Def_Units opens the Def_ block
            ' at 35.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Set_T2T", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_T2T"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_Units", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Units"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_Blank", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Blank"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_Sensitivity", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Sensitivity"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_SenTrip", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_SenTrip"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_Pulses", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Pulses"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_GainC", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_GainC"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_Average", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Average"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_Window", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Window"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_OOR", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_OOR"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_SRate", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_SRate"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_Multiplier", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Multiplier"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_Offset", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Offset"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_TempComp", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_TempComp"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_MaxDist", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_MaxDist"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_VNoise", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_VNoise"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_SNoise", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_SNoise"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_4mASet", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_4mASet"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_20mASet", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_20mASet"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_4mACal", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_4mACal"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_20mACal", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_20mACal"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_T1D", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_T1D"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_T1W", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_T1W"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_T1T", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_T1T"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_T2D", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_T2D"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_T2W", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_T2W"))
            ' Index 60 closes the SET values. The WHERE parameters start at 61 with the original
            ' key.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Def_T2T", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_T2T"))
            ' Original_ProductID, index 61, feeds the only WHERE test without a null branch. A
            ' NULL original key matches no row.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_ProductID", Global.System.Data.Odbc.OdbcType.Int, 0, "ProductID"))
            ' Every other column gets two WHERE markers: an Int flag for "? = 1 AND col IS NULL"
            ' and the original value for "col = ?". Flag 1 with value NULL matches only a NULL
            ' column; flag 0 with value 'A' matches only 'A'.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_M2K", Global.System.Data.Odbc.OdbcType.Int, 0, "M2K"))
            ' Column k (M2K is k=1, Def_T2T is k=60) has its flag at index 60+2k and its original
            ' value at 61+2k. For M2K that gives 62 and 63.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_M2K", Global.System.Data.Odbc.OdbcType.VarChar, 0, "M2K"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Model", Global.System.Data.Odbc.OdbcType.Int, 0, "Model"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Model", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Model"))
            ' LowS, k=3: flag 66, original 67.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_LowS", Global.System.Data.Odbc.OdbcType.Int, 0, "LowS"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_LowS", Global.System.Data.Odbc.OdbcType.VarChar, 0, "LowS"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_LowP", Global.System.Data.Odbc.OdbcType.Int, 0, "LowP"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_LowP", Global.System.Data.Odbc.OdbcType.VarChar, 0, "LowP"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_LowB", Global.System.Data.Odbc.OdbcType.Int, 0, "LowB"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_LowB", Global.System.Data.Odbc.OdbcType.VarChar, 0, "LowB"))
            ' HighS, k=6: flag 72, original 73.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_HighS", Global.System.Data.Odbc.OdbcType.Int, 0, "HighS"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_HighS", Global.System.Data.Odbc.OdbcType.VarChar, 0, "HighS"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_HighP", Global.System.Data.Odbc.OdbcType.Int, 0, "HighP"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_HighP", Global.System.Data.Odbc.OdbcType.VarChar, 0, "HighP"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_HighB", Global.System.Data.Odbc.OdbcType.Int, 0, "HighB"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_HighB", Global.System.Data.Odbc.OdbcType.VarChar, 0, "HighB"))
            ' Set_Units, k=9: flag 78, original 79. This pair is the first of the Set_ group in
            ' the WHERE clause.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_Units", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_Units"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_Units", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Units"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_Blank", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_Blank"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_Blank", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Blank"))
            ' Set_Sensitivity, k=11: flag 82, original 83.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_Sensitivity", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_Sensitivity"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_Sensitivity", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Sensitivity"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_SenTrip", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_SenTrip"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_SenTrip", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_SenTrip"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_Pulses", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_Pulses"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_Pulses", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Pulses"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_GainC", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_GainC"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_GainC", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_GainC"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_Average", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_Average"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_Average", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Average"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_Window", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_Window"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_Window", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Window"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_OOR", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_OOR"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_OOR", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_OOR"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_SRate", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_SRate"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_SRate", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_SRate"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_Multiplier", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_Multiplier"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_Multiplier", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Multiplier"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_Offset", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_Offset"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_Offset", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_Offset"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_TempComp", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_TempComp"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_TempComp", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_TempComp"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_MaxDist", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_MaxDist"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_MaxDist", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_MaxDist"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_VNoise", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_VNoise"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_VNoise", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_VNoise"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_SNoise", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_SNoise"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_SNoise", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_SNoise"))
            ' Set_4mASet, k=25: flag 110, original 111.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_4mASet", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_4mASet"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_4mASet", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_4mASet"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_20mASet", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_20mASet"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_20mASet", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_20mASet"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_4mACal", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_4mACal"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_4mACal", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_4mACal"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_20mACal", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_20mACal"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_20mACal", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_20mACal"))
            ' Set_T1D, k=29: flag 118, original 119.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_T1D", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_T1D"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_T1D", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_T1D"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_T1W", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_T1W"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_T1W", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_T1W"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_T1T", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_T1T"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_T1T", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_T1T"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_T2D", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_T2D"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_T2D", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_T2D"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_T2W", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_T2W"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_T2W", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_T2W"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Set_T2T", Global.System.Data.Odbc.OdbcType.Int, 0, "Set_T2T"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Set_T2T", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Set_T2T"))
            ' Def_Units, k=35: flag 130, original 131. This pair is the first of the Def_ group,
            ' 52 indexes after its Set_ twin's pair at 78 and 79.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_Units", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_Units"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_Units", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Units"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_Blank", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_Blank"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_Blank", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Blank"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_Sensitivity", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_Sensitivity"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_Sensitivity", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Sensitivity"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_SenTrip", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_SenTrip"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_SenTrip", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_SenTrip"))
            ' Def_Pulses, k=39: flag 138, original 139.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_Pulses", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_Pulses"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_Pulses", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Pulses"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_GainC", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_GainC"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_GainC", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_GainC"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_Average", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_Average"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_Average", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Average"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_Window", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_Window"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_Window", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Window"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_OOR", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_OOR"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_OOR", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_OOR"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_SRate", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_SRate"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_SRate", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_SRate"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_Multiplier", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_Multiplier"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_Multiplier", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Multiplier"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_Offset", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_Offset"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_Offset", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_Offset"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_TempComp", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_TempComp"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_TempComp", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_TempComp"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_MaxDist", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_MaxDist"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_MaxDist", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_MaxDist"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_VNoise", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_VNoise"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_VNoise", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_VNoise"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_SNoise", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_SNoise"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_SNoise", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_SNoise"))
            ' Def_4mASet, k=51: flag 162, original 163.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_4mASet", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_4mASet"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_4mASet", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_4mASet"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_20mASet", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_20mASet"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_20mASet", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_20mASet"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_4mACal", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_4mACal"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_4mACal", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_4mACal"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_20mACal", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_20mACal"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_20mACal", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_20mACal"))
            ' Def_T1D, k=55: flag 170, original 171.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_T1D", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_T1D"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_T1D", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_T1D"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_T1W", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_T1W"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_T1W", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_T1W"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_T1T", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_T1T"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_T1T", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_T1T"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_T2D", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_T2D"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_T2D", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_T2D"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_T2W", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_T2W"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_T2W", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_T2W"))
            ' Def_T2T, k=60: flag 180 and original 181. This is the last of the 182 parameters,
            ' matching the last two markers in the WHERE text.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Def_T2T", Global.System.Data.Odbc.OdbcType.Int, 0, "Def_T2T"))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Def_T2T", Global.System.Data.Odbc.OdbcType.VarChar, 0, "Def_T2T"))
        End Sub
        
        ''' <summary>
        ''' Builds the connection from the I2000SWConnectionString application setting. Nothing
        ''' opens it here; Update opens it when needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.Odbc.OdbcConnection()
            Me._connection.ConnectionString = Global.I2000SWR.My.MySettings.Default.I2000SWConnectionString
        End Sub
        
        ''' <summary>
        ''' Runs one UPDATE from explicit values rather than from a DataRow: new values for all 61
        ''' columns, then the values the caller last read. It returns the count of rows the WHERE
        ''' clause matched, which is 0 when no row still holds every original value.
        ''' DataObjectMethod marks it as the default update method for data-source designers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal Def_T2T As String,  _
                    ByVal Original_ProductID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_M2K As String,  _
                    ByVal Original_Model As String,  _
                    ByVal Original_LowS As String,  _
                    ByVal Original_LowP As String,  _
                    ByVal Original_LowB As String,  _
                    ByVal Original_HighS As String,  _
                    ByVal Original_HighP As String,  _
                    ByVal Original_HighB As String,  _
                    ByVal Original_Set_Units As String,  _
                    ByVal Original_Set_Blank As String,  _
                    ByVal Original_Set_Sensitivity As String,  _
                    ByVal Original_Set_SenTrip As String,  _
                    ByVal Original_Set_Pulses As String,  _
                    ByVal Original_Set_GainC As String,  _
                    ByVal Original_Set_Average As String,  _
                    ByVal Original_Set_Window As String,  _
                    ByVal Original_Set_OOR As String,  _
                    ByVal Original_Set_SRate As String,  _
                    ByVal Original_Set_Multiplier As String,  _
                    ByVal Original_Set_Offset As String,  _
                    ByVal Original_Set_TempComp As String,  _
                    ByVal Original_Set_MaxDist As String,  _
                    ByVal Original_Set_VNoise As String,  _
                    ByVal Original_Set_SNoise As String,  _
                    ByVal Original_Set_4mASet As String,  _
                    ByVal Original_Set_20mASet As String,  _
                    ByVal Original_Set_4mACal As String,  _
                    ByVal Original_Set_20mACal As String,  _
                    ByVal Original_Set_T1D As String,  _
                    ByVal Original_Set_T1W As String,  _
                    ByVal Original_Set_T1T As String,  _
                    ByVal Original_Set_T2D As String,  _
                    ByVal Original_Set_T2W As String,  _
                    ByVal Original_Set_T2T As String,  _
                    ByVal Original_Def_Units As String,  _
                    ByVal Original_Def_Blank As String,  _
                    ByVal Original_Def_Sensitivity As String,  _
                    ByVal Original_Def_SenTrip As String,  _
                    ByVal Original_Def_Pulses As String,  _
                    ByVal Original_Def_GainC As String,  _
                    ByVal Original_Def_Average As String,  _
                    ByVal Original_Def_Window As String,  _
                    ByVal Original_Def_OOR As String,  _
                    ByVal Original_Def_SRate As String,  _
                    ByVal Original_Def_Multiplier As String,  _
                    ByVal Original_Def_Offset As String,  _
                    ByVal Original_Def_TempComp As String,  _
                    ByVal Original_Def_MaxDist As String,  _
                    ByVal Original_Def_VNoise As String,  _
                    ByVal Original_Def_SNoise As String,  _
                    ByVal Original_Def_4mASet As String,  _
                    ByVal Original_Def_20mASet As String,  _
                    ByVal Original_Def_4mACal As String,  _
                    ByVal Original_Def_20mACal As String,  _
                    ByVal Original_Def_T1D As String,  _
                    ByVal Original_Def_T1W As String,  _
                    ByVal Original_Def_T1T As String,  _
                    ByVal Original_Def_T2D As String,  _
                    ByVal Original_Def_T2W As String,  _
                    ByVal Original_Def_T2T As String) As Integer
            ' A ProductID without a value writes NULL into the key column. For example, ProductID
            ' 7 with Original_ProductID 5 renumbers row 5 to 7 when the other originals match.
            If (ProductID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ProductID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' Each string maps Nothing to DBNull and any other value, an empty one included, to
            ' itself. These blocks fill indexes 1 to 60 in column order.
            If (M2K Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(M2K,String)
            End If
            ' Model, index 2. Its WHERE pair sits at 64 and 65.
            If (Model Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Model,String)
            End If
            If (LowS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(LowS,String)
            End If
            If (LowP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(LowP,String)
            End If
            ' LowB, index 5. Its WHERE pair sits at 70 and 71.
            If (LowB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(LowB,String)
            End If
            If (HighS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(HighS,String)
            End If
            If (HighP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(HighP,String)
            End If
            If (HighB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(HighB,String)
            End If
            ' Set_Units opens the Set_ new values at index 9. Its WHERE pair is 78 and 79.
            If (Set_Units Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Set_Units,String)
            End If
            If (Set_Blank Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Set_Blank,String)
            End If
            If (Set_Sensitivity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Set_Sensitivity,String)
            End If
            If (Set_SenTrip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Set_SenTrip,String)
            End If
            ' Set_Pulses, index 13. Its WHERE pair is 86 and 87, and Def_Pulses follows at 39.
            If (Set_Pulses Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Set_Pulses,String)
            End If
            If (Set_GainC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Set_GainC,String)
            End If
            If (Set_Average Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Set_Average,String)
            End If
            If (Set_Window Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Set_Window,String)
            End If
            ' Set_OOR, index 17. Its WHERE pair is 94 and 95.
            If (Set_OOR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Set_OOR,String)
            End If
            If (Set_SRate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Set_SRate,String)
            End If
            If (Set_Multiplier Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Set_Multiplier,String)
            End If
            If (Set_Offset Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Set_Offset,String)
            End If
            If (Set_TempComp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Set_TempComp,String)
            End If
            If (Set_MaxDist Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Set_MaxDist,String)
            End If
            If (Set_VNoise Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Set_VNoise,String)
            End If
            If (Set_SNoise Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Set_SNoise,String)
            End If
            ' Set_4mASet, index 25. Its WHERE pair is 110 and 111.
            If (Set_4mASet Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Set_4mASet,String)
            End If
            If (Set_20mASet Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Set_20mASet,String)
            End If
            If (Set_4mACal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Set_4mACal,String)
            End If
            If (Set_20mACal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Set_20mACal,String)
            End If
            ' Set_T1D, index 29. Its WHERE pair is 118 and 119.
            If (Set_T1D Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Set_T1D,String)
            End If
            If (Set_T1W Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Set_T1W,String)
            End If
            If (Set_T1T Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Set_T1T,String)
            End If
            If (Set_T2D Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Set_T2D,String)
            End If
            If (Set_T2W Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Set_T2W,String)
            End If
            ' Set_T2T, index 34, ends the Set_ block. Its WHERE pair is 128 and 129.
            If (Set_T2T Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Set_T2T,String)
            End If
            ' Def_Units opens the Def_ new values at index 35, 26 after Set_Units. Its WHERE pair
            ' is 130 and 131.
            If (Def_Units Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Def_Units,String)
            End If
            If (Def_Blank Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Def_Blank,String)
            End If
            If (Def_Sensitivity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Def_Sensitivity,String)
            End If
            If (Def_SenTrip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Def_SenTrip,String)
            End If
            If (Def_Pulses Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Def_Pulses,String)
            End If
            If (Def_GainC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Def_GainC,String)
            End If
            If (Def_Average Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Def_Average,String)
            End If
            If (Def_Window Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Def_Window,String)
            End If
            ' Def_OOR, index 43. Its WHERE pair is 146 and 147.
            If (Def_OOR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Def_OOR,String)
            End If
            If (Def_SRate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Def_SRate,String)
            End If
            If (Def_Multiplier Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Def_Multiplier,String)
            End If
            If (Def_Offset Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Def_Offset,String)
            End If
            If (Def_TempComp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Def_TempComp,String)
            End If
            If (Def_MaxDist Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Def_MaxDist,String)
            End If
            If (Def_VNoise Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Def_VNoise,String)
            End If
            If (Def_SNoise Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Def_SNoise,String)
            End If
            ' Def_4mASet, index 51. Its WHERE pair is 162 and 163.
            If (Def_4mASet Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Def_4mASet,String)
            End If
            If (Def_20mASet Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Def_20mASet,String)
            End If
            If (Def_4mACal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Def_4mACal,String)
            End If
            If (Def_20mACal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Def_20mACal,String)
            End If
            If (Def_T1D Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Def_T1D,String)
            End If
            If (Def_T1W Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Def_T1W,String)
            End If
            If (Def_T1T Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Def_T1T,String)
            End If
            If (Def_T2D Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Def_T2D,String)
            End If
            If (Def_T2W Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Def_T2W,String)
            End If
            ' Def_T2T, index 60, is the last SET value. Passing Nothing here writes NULL into the
            ' column, even if the stored value was not NULL.
            If (Def_T2T Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Def_T2T,String)
            End If
            ' With Original_ProductID empty, index 61 is NULL and ProductID = NULL never holds, so
            ' the call changes nothing and returns 0.
            If (Original_ProductID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_ProductID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            ' When Original_M2K is Nothing, flag 62 gets 1 and value 63 gets DBNull. The clause
            ' then reads (1 = 1 AND M2K IS NULL) OR (M2K = NULL), which holds only for a NULL M2K,
            ' since a comparison with NULL is never true.
            If (Original_M2K Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_M2K,String)
            End If
            ' When Original_Model is 'X', flag 64 gets 0 and value 65 gets 'X'. The IS NULL branch
            ' is then off, and the row must hold exactly 'X' in Model.
            If (Original_Model Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Model,String)
            End If
            ' An empty Original_LowS is not Nothing, so flag 66 gets 0 and the test becomes LowS =
            ' ''. A stored NULL then fails, and no row is updated.
            If (Original_LowS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_LowS,String)
            End If
            ' The flag is boxed as an integer to match the Int flag parameter. The value keeps the
            ' VarChar type of LowP's original, index 69.
            If (Original_LowP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_LowP,String)
            End If
            If (Original_LowB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_LowB,String)
            End If
            If (Original_HighS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_HighS,String)
            End If
            If (Original_HighP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_HighP,String)
            End If
            If (Original_HighB Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_HighB,String)
            End If
            ' Set_Units, first of the Set_ pairs: flag 78, original 79, as k=9 gives 60+18 and
            ' 61+18.
            If (Original_Set_Units Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_Set_Units,String)
            End If
            If (Original_Set_Blank Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Set_Blank,String)
            End If
            ' Set_Sensitivity pair 82 and 83. A mismatch here alone is enough to make the whole
            ' WHERE false and the call return 0.
            If (Original_Set_Sensitivity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_Set_Sensitivity,String)
            End If
            If (Original_Set_SenTrip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Set_SenTrip,String)
            End If
            If (Original_Set_Pulses Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_Set_Pulses,String)
            End If
            If (Original_Set_GainC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_Set_GainC,String)
            End If
            If (Original_Set_Average Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_Set_Average,String)
            End If
            If (Original_Set_Window Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_Set_Window,String)
            End If
            ' Set_OOR pair 94 and 95, 77 indexes after its new value at 17. Index 17 sets the
            ' column and 94/95 check it.
            If (Original_Set_OOR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_Set_OOR,String)
            End If
            If (Original_Set_SRate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_Set_SRate,String)
            End If
            If (Original_Set_Multiplier Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_Set_Multiplier,String)
            End If
            If (Original_Set_Offset Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_Set_Offset,String)
            End If
            If (Original_Set_TempComp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_Set_TempComp,String)
            End If
            If (Original_Set_MaxDist Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_Set_MaxDist,String)
            End If
            If (Original_Set_VNoise Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_Set_VNoise,String)
            End If
            If (Original_Set_SNoise Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_Set_SNoise,String)
            End If
            ' Set_4mASet pair 110 and 111. Passing the same string as both new and original value
            ' still rewrites the column, but only when the stored value equals it.
            If (Original_Set_4mASet Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_Set_4mASet,String)
            End If
            If (Original_Set_20mASet Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_Set_20mASet,String)
            End If
            If (Original_Set_4mACal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_Set_4mACal,String)
            End If
            If (Original_Set_20mACal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_Set_20mACal,String)
            End If
            ' Set_T1D pair 118 and 119 (k=29).
            If (Original_Set_T1D Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_Set_T1D,String)
            End If
            If (Original_Set_T1W Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_Set_T1W,String)
            End If
            If (Original_Set_T1T Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_Set_T1T,String)
            End If
            If (Original_Set_T2D Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_Set_T2D,String)
            End If
            If (Original_Set_T2W Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_Set_T2W,String)
            End If
            ' Set_T2T pair 128 and 129 ends the Set_ originals. The Def_ pairs start right after
            ' at 130.
            If (Original_Set_T2T Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_Set_T2T,String)
            End If
            ' Def_Units pair 130 and 131 (k=35), 52 indexes after the Set_Units pair.
            If (Original_Def_Units Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_Def_Units,String)
            End If
            If (Original_Def_Blank Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_Def_Blank,String)
            End If
            If (Original_Def_Sensitivity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_Def_Sensitivity,String)
            End If
            If (Original_Def_SenTrip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_Def_SenTrip,String)
            End If
            If (Original_Def_Pulses Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_Def_Pulses,String)
            End If
            If (Original_Def_GainC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_Def_GainC,String)
            End If
            If (Original_Def_Average Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_Def_Average,String)
            End If
            If (Original_Def_Window Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_Def_Window,String)
            End If
            ' Def_OOR pair 146 and 147 (k=43).
            If (Original_Def_OOR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_Def_OOR,String)
            End If
            If (Original_Def_SRate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_Def_SRate,String)
            End If
            If (Original_Def_Multiplier Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_Def_Multiplier,String)
            End If
            If (Original_Def_Offset Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_Def_Offset,String)
            End If
            If (Original_Def_TempComp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_Def_TempComp,String)
            End If
            If (Original_Def_MaxDist Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_Def_MaxDist,String)
            End If
            If (Original_Def_VNoise Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_Def_VNoise,String)
            End If
            If (Original_Def_SNoise Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_Def_SNoise,String)
            End If
            ' Def_4mASet pair 162 and 163 (k=51).
            If (Original_Def_4mASet Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_Def_4mASet,String)
            End If
            If (Original_Def_20mASet Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_Def_20mASet,String)
            End If
            If (Original_Def_4mACal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_Def_4mACal,String)
            End If
            If (Original_Def_20mACal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_Def_20mACal,String)
            End If
            ' Def_T1D pair 170 and 171 (k=55).
            If (Original_Def_T1D Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_Def_T1D,String)
            End If
            If (Original_Def_T1W Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_Def_T1W,String)
            End If
            If (Original_Def_T1T Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_Def_T1T,String)
            End If
            If (Original_Def_T2D Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_Def_T2D,String)
            End If
            If (Original_Def_T2W Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_Def_T2W,String)
            End If
            ' Def_T2T pair 180 and 181, the last two parameters. Every one of the 182 slots now
            ' has a value before the command runs.
            If (Original_Def_T2T Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_Def_T2T,String)
            End If
            ' Records whether the caller already had the connection open, so the Finally block can
            ' restore that state.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            ' ConnectionState is a flags enumeration. The And test asks only whether the Open bit
            ' is set.
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' Opened just for this call. If Open throws, the exception leaves before the Try,
                ' with nothing to close.
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery returns the number of rows the WHERE clause matched and changed.
                ' 0 means the key was not found or another write changed one of the compared
                ' columns since the caller read them.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Closes only a connection this call opened. One the caller opened beforehand
                ' stays open after the update, whether it succeeds or throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
