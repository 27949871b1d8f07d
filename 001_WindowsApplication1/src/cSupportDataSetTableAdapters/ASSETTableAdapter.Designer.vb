Namespace cSupportDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ASSETTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend ReadOnly Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ASSET"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("MFG", "MFG")
            tableMapping.ColumnMappings.Add("MODEL", "MODEL")
            tableMapping.ColumnMappings.Add("TAG_NUMBER", "TAG_NUMBER")
            tableMapping.ColumnMappings.Add("SERIAL_NUMBER", "SERIAL_NUMBER")
            tableMapping.ColumnMappings.Add("DT_PURCHASE", "DT_PURCHASE")
            tableMapping.ColumnMappings.Add("DT_WAR_END", "DT_WAR_END")
            tableMapping.ColumnMappings.Add("DT_MAINT_END", "DT_MAINT_END")
            tableMapping.ColumnMappings.Add("COMMENTS", "COMMENTS")
            tableMapping.ColumnMappings.Add("AssetName", "AssetName")
            tableMapping.ColumnMappings.Add("AssetLocation", "AssetLocation")
            tableMapping.ColumnMappings.Add("ITSCustomNumber", "ITSCustomNumber")
            tableMapping.ColumnMappings.Add("TypeConfigNumber", "TypeConfigNumber")
            tableMapping.ColumnMappings.Add("RequestNumber", "RequestNumber")
            tableMapping.ColumnMappings.Add("TINotes", "TINotes")
            tableMapping.ColumnMappings.Add("TIPurchaseDate", "TIPurchaseDate")
            tableMapping.ColumnMappings.Add("TIUser", "TIUser")
            tableMapping.ColumnMappings.Add("TIDept", "TIDept")
            tableMapping.ColumnMappings.Add("DateRetired", "DateRetired")
            tableMapping.ColumnMappings.Add("RoomNumber", "RoomNumber")
            tableMapping.ColumnMappings.Add("Department", "Department")
            tableMapping.ColumnMappings.Add("VicePresident", "VicePresident")
            tableMapping.ColumnMappings.Add("RefreshCycle", "RefreshCycle")
            tableMapping.ColumnMappings.Add("IsRetired", "IsRetired")
            tableMapping.ColumnMappings.Add("Owner", "Owner")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.cSupportConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT A.ID, A.MFG, A.MODEL, A.TAG_NUMBER, A.SERIAL_NUMBER, A.DT_PURCHASE, A.DT_"& _ 
                "WAR_END, A.DT_MAINT_END, A.COMMENTS, A.NAME AS AssetName, A.LOCATION AS AssetLoc"& _ 
                "ation, (SELECT C.DATA FROM dbo.ASSET_CUSTOM_FIELDS C WHERE C.ID_ASSET = A.ID AND"& _ 
                " C.ID_FIELD = 52) AS ITSCustomNumber, (SELECT C.DATA FROM dbo.ASSET_CUSTOM_FIELD"& _ 
                "S C WHERE C.ID_ASSET = A.ID AND C.ID_FIELD = 54) AS TypeConfigNumber, (SELECT C."& _ 
                "DATA FROM dbo.ASSET_CUSTOM_FIELDS C WHERE C.ID_ASSET = A.ID AND C.ID_FIELD = 57)"& _ 
                " AS RequestNumber, (SELECT C.DATA FROM dbo.ASSET_CUSTOM_FIELDS C WHERE C.ID_ASSE"& _ 
                "T = A.ID AND C.ID_FIELD = 103) AS TINotes, (SELECT C.DATA FROM dbo.ASSET_CUSTOM_"& _ 
                "FIELDS C WHERE C.ID_ASSET = A.ID AND C.ID_FIELD = 104) AS TIPurchaseDate, (SELEC"& _ 
                "T C.DATA FROM dbo.ASSET_CUSTOM_FIELDS C WHERE C.ID_ASSET = A.ID AND C.ID_FIELD ="& _ 
                " 105) AS TIUser, (SELECT C.DATA FROM dbo.ASSET_CUSTOM_FIELDS C WHERE C.ID_ASSET "& _ 
                "= A.ID AND C.ID_FIELD = 106) AS TIDept, (SELECT C.DATA FROM dbo.ASSET_CUSTOM_FIE"& _ 
                "LDS C WHERE C.ID_ASSET = A.ID AND C.ID_FIELD = 107) AS DateRetired, (SELECT C.DA"& _ 
                "TA FROM dbo.ASSET_CUSTOM_FIELDS C WHERE C.ID_ASSET = A.ID AND C.ID_FIELD = 108) "& _ 
                "AS RoomNumber, (SELECT C.DATA FROM dbo.ASSET_CUSTOM_FIELDS C WHERE C.ID_ASSET = "& _ 
                "A.ID AND C.ID_FIELD = 109) AS Department, (SELECT C.DATA FROM dbo.ASSET_CUSTOM_F"& _ 
                "IELDS C WHERE C.ID_ASSET = A.ID AND C.ID_FIELD = 114) AS VicePresident, (SELECT "& _ 
                "C.DATA FROM dbo.ASSET_CUSTOM_FIELDS C WHERE C.ID_ASSET = A.ID AND C.ID_FIELD = 1"& _ 
                "15) AS RefreshCycle, (SELECT C.DATA FROM dbo.ASSET_CUSTOM_FIELDS C WHERE C.ID_AS"& _ 
                "SET = A.ID AND C.ID_FIELD = 119) AS IsRetired, (SELECT MIN(P.FIRST_NAME + ' ' + "& _ 
                "P.LAST_NAME) FROM dbo.ASSET_OWNERS O INNER JOIN dbo.PEOPLE P ON P.ID = O.ID_ASSE"& _ 
                "T_OWNERS WHERE O.ID_ASSET = A.ID) AS Owner FROM dbo.ASSET A"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE dbo.ASSET SET MFG = @MFG, MODEL = @MODEL, LOCATION = @LOCATION, TAG_NUMBE"& _ 
                "R = @TAG_NUMBER, SERIAL_NUMBER = @SERIAL_NUMBER, COMMENTS = @COMMENTS, DT_PURCHA"& _ 
                "SE = @DT_PURCHASE WHERE (ID = @Original_ID)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MFG", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MFG", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MODEL", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "MODEL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LOCATION", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "LOCATION", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TAG_NUMBER", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "TAG_NUMBER", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SERIAL_NUMBER", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "SERIAL_NUMBER", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@COMMENTS", Global.System.Data.SqlDbType.NVarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "COMMENTS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DT_PURCHASE", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DT_PURCHASE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "UPDATE dbo.ASSET_CUSTOM_FIELDS SET DATA = @DATA WHERE (ID_ASSET = @ID_ASSET) AND"& _ 
                " (ID_FIELD = @ID_FIELD)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DATA", Global.System.Data.SqlDbType.NVarChar, 4000, Global.System.Data.ParameterDirection.Input, 0, 0, "DATA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_ASSET", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_ASSET", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID_FIELD", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ID_FIELD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As cSupportDataSet.ASSETDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function Update_Basic(ByVal MFG As String, ByVal MODEL As String, ByVal LOCATION As String, ByVal TAG_NUMBER As String, ByVal SERIAL_NUMBER As String, ByVal COMMENTS As String, ByVal DT_PURCHASE As Date, ByVal Original_ID As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (MFG Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(MFG,String)
            End If
            If (MODEL Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(MODEL,String)
            End If
            If (LOCATION Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(LOCATION,String)
            End If
            If (TAG_NUMBER Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(TAG_NUMBER,String)
            End If
            If (SERIAL_NUMBER Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(SERIAL_NUMBER,String)
            End If
            If (COMMENTS Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(COMMENTS,String)
            End If
            command.Parameters(6).Value = CType(DT_PURCHASE,Date)
            command.Parameters(7).Value = CType(Original_ID,Integer)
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function Update_Custom(ByVal DATA As String, ByVal ID_ASSET As Integer, ByVal ID_FIELD As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            If (DATA Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(DATA,String)
            End If
            command.Parameters(1).Value = CType(ID_ASSET,Integer)
            command.Parameters(2).Value = CType(ID_FIELD,Integer)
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
    End Class
End Namespace
