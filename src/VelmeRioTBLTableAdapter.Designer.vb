
'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
Public Class VelmeRioTBLTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction
    
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
    
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.ClearBeforeFill = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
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
                    CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "VelmeRioTBL"
        tableMapping.ColumnMappings.Add("TutorID", "TutorID")
        tableMapping.ColumnMappings.Add("AppName", "AppName")
        tableMapping.ColumnMappings.Add("AppGroup", "AppGroup")
        tableMapping.ColumnMappings.Add("AppChapterNo", "AppChapterNo")
        tableMapping.ColumnMappings.Add("AppChapterName", "AppChapterName")
        tableMapping.ColumnMappings.Add("AppDescription", "AppDescription")
        tableMapping.ColumnMappings.Add("AppLink", "AppLink")
        tableMapping.ColumnMappings.Add("AppSearchAnyWhere", "AppSearchAnyWhere")
        tableMapping.ColumnMappings.Add("SimularApp01", "SimularApp01")
        tableMapping.ColumnMappings.Add("SimularLink01", "SimularLink01")
        tableMapping.ColumnMappings.Add("SimularApp02", "SimularApp02")
        tableMapping.ColumnMappings.Add("SimularLink02", "SimularLink02")
        tableMapping.ColumnMappings.Add("SimularApp03", "SimularApp03")
        tableMapping.ColumnMappings.Add("SimularLink03", "SimularLink03")
        tableMapping.ColumnMappings.Add("SimularApp04", "SimularApp04")
        tableMapping.ColumnMappings.Add("SimularLink04", "SimularLink04")
        tableMapping.ColumnMappings.Add("SimularApp05", "SimularApp05")
        tableMapping.ColumnMappings.Add("SimularLink05", "SimularLink05")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM [VelmeRioTBL] WHERE (([TutorID] = @Original_TutorID) AND ((@IsNull"& _ 
            "_AppName = 1 AND [AppName] IS NULL) OR ([AppName] = @Original_AppName)) AND ((@I"& _ 
            "sNull_AppGroup = 1 AND [AppGroup] IS NULL) OR ([AppGroup] = @Original_AppGroup))"& _ 
            " AND ((@IsNull_AppChapterNo = 1 AND [AppChapterNo] IS NULL) OR ([AppChapterNo] ="& _ 
            " @Original_AppChapterNo)) AND ((@IsNull_AppChapterName = 1 AND [AppChapterName]"& _ 
            " IS NULL) OR ([AppChapterName] = @Original_AppChapterName)) AND ((@IsNull_Simula"& _ 
            "rApp01 = 1 AND [SimularApp01] IS NULL) OR ([SimularApp01] = @Original_SimularAp"& _ 
            "p01)) AND ((@IsNull_SimularApp02 = 1 AND [SimularApp02] IS NULL) OR ([SimularApp"& _ 
            "02] = @Original_SimularApp02)) AND ((@IsNull_SimularApp03 = 1 AND [SimularApp03]"& _ 
            " IS NULL) OR ([SimularApp03] = @Original_SimularApp03)) AND ((@IsNull_SimularApp"& _ 
            "04 = 1 AND [SimularApp04] IS NULL) OR ([SimularApp04] = @Original_SimularApp04))"& _ 
            " AND ((@IsNull_SimularApp05 = 1 AND [SimularApp05] IS NULL) OR ([SimularApp05] ="& _ 
            " @Original_SimularApp05)) AND ((@IsNull_SimularLink01 = 1 AND [SimularLink01] IS"& _ 
            " NULL) OR ([SimularLink01] = @Original_SimularLink01)) AND ((@IsNull_SimularLink"& _ 
            "02 = 1 AND [SimularLink02] IS NULL) OR ([SimularLink02] = @Original_SimularLink0"& _ 
            "2)) AND ((@IsNull_SimularLink03 = 1 AND [SimularLink03] IS NULL) OR ([SimularLin"& _ 
            "k03] = @Original_SimularLink03)) AND ((@IsNull_SimularLink04 = 1 AND [SimularLin"& _ 
            "k04] IS NULL) OR ([SimularLink04] = @Original_SimularLink04)) AND ((@IsNull_Simu"& _ 
            "larLink05 = 1 AND [SimularLink05] IS NULL) OR ([SimularLink05] = @Original_Simul"& _ 
            "arLink05)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TutorID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TutorID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AppName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AppName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AppGroup", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppGroup", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AppGroup", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppGroup", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AppChapterNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppChapterNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AppChapterNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppChapterNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AppChapterName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppChapterName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AppChapterName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppChapterName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SimularApp01", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp01", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SimularApp01", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp01", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SimularApp02", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp02", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SimularApp02", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp02", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SimularApp03", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp03", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SimularApp03", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp03", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SimularApp04", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp04", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SimularApp04", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp04", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SimularApp05", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp05", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SimularApp05", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp05", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SimularLink01", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink01", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SimularLink01", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink01", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SimularLink02", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink02", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SimularLink02", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink02", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SimularLink03", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink03", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SimularLink03", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink03", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SimularLink04", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink04", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SimularLink04", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink04", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SimularLink05", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink05", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SimularLink05", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink05", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [VelmeRioTBL] ([AppName], [AppGroup], [AppChapterNo], [AppChapterNa"& _ 
            "me], [AppDescription], [AppLink], [AppSearchAnyWhere], [SimularApp01], [SimularA"& _ 
            "pp02], [SimularApp03], [SimularApp04], [SimularApp05], [SimularLink01], [Simular"& _ 
            "Link02], [SimularLink03], [SimularLink04], [SimularLink05]) VALUES (@AppName, @A"& _ 
            "ppGroup, @AppChapterNo, @AppChapterName, @AppDescription, @AppLink, @AppSearchAn"& _ 
            "yWhere, @SimularApp01, @SimularApp02, @SimularApp03, @SimularApp04, @SimularApp0"& _ 
            "5, @SimularLink01, @SimularLink02, @SimularLink03, @SimularLink04, @SimularLink0"& _ 
            "5);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT TutorID, AppName, AppGroup, AppChapterNo, AppChapterName, A"& _ 
            "ppDescription, AppLink, AppSearchAnyWhere, SimularApp01, SimularApp02, SimularAp"& _ 
            "p03, SimularApp04, SimularApp05, SimularLink01, SimularLink02, SimularLink03, Si"& _ 
            "mularLink04, SimularLink05 FROM VelmeRioTBL WHERE (TutorID = SCOPE_IDENTITY())"& _ 
            ""
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AppName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AppGroup", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppGroup", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AppChapterNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppChapterNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AppChapterName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppChapterName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AppDescription", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AppLink", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppLink", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AppSearchAnyWhere", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppSearchAnyWhere", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimularApp01", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp01", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimularApp02", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp02", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimularApp03", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp03", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimularApp04", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp04", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimularApp05", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp05", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimularLink01", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink01", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimularLink02", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink02", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimularLink03", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink03", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimularLink04", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink04", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimularLink05", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink05", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = "UPDATE [VelmeRioTBL] SET [AppName] = @AppName, [AppGroup] = @AppGroup, [AppChap"& _ 
            "terNo] = @AppChapterNo, [AppChapterName] = @AppChapterName, [AppDescription] = @"& _ 
            "AppDescription, [AppLink] = @AppLink, [AppSearchAnyWhere] = @AppSearchAnyWhere, "& _ 
            "[SimularApp01] = @SimularApp01, [SimularApp02] = @SimularApp02, [SimularApp03] ="& _ 
            " @SimularApp03, [SimularApp04] = @SimularApp04, [SimularApp05] = @SimularApp05, "& _ 
            "[SimularLink01] = @SimularLink01, [SimularLink02] = @SimularLink02, [SimularLink"& _ 
            "03] = @SimularLink03, [SimularLink04] = @SimularLink04, [SimularLink05] = @Simul"& _ 
            "arLink05 WHERE (([TutorID] = @Original_TutorID) AND ((@IsNull_AppName = 1 AND [Ap"& _ 
            "pName] IS NULL) OR ([AppName] = @Original_AppName)) AND ((@IsNull_AppGroup = 1 A"& _ 
            "ND [AppGroup] IS NULL) OR ([AppGroup] = @Original_AppGroup)) AND ((@IsNull_AppCh"& _ 
            "apterNo = 1 AND [AppChapterNo] IS NULL) OR ([AppChapterNo] = @Original_AppChapte"& _ 
            "rNo)) AND ((@IsNull_AppChapterName = 1 AND [AppChapterName] IS NULL) OR ([AppCha"& _ 
            "pterName] = @Original_AppChapterName)) AND ((@IsNull_SimularApp01 = 1 AND [Simul"& _ 
            "arApp01] IS NULL) OR ([SimularApp01] = @Original_SimularApp01)) AND ((@IsNull_Si"& _ 
            "mularApp02 = 1 AND [SimularApp02] IS NULL) OR ([SimularApp02] = @Original_Simular"& _ 
            "App02)) AND ((@IsNull_SimularApp03 = 1 AND [SimularApp03] IS NULL) OR ([SimularA"& _ 
            "pp03] = @Original_SimularApp03)) AND ((@IsNull_SimularApp04 = 1 AND [SimularApp0"& _ 
            "4] IS NULL) OR ([SimularApp04] = @Original_SimularApp04)) AND ((@IsNull_SimularA"& _ 
            "pp05 = 1 AND [SimularApp05] IS NULL) OR ([SimularApp05] = @Original_SimularApp05"& _ 
            ")) AND ((@IsNull_SimularLink01 = 1 AND [SimularLink01] IS NULL) OR ([SimularLink"& _ 
            "01] = @Original_SimularLink01)) AND ((@IsNull_SimularLink02 = 1 AND [SimularLink"& _ 
            "02] IS NULL) OR ([SimularLink02] = @Original_SimularLink02)) AND ((@IsNull_Simul"& _ 
            "arLink03 = 1 AND [SimularLink03] IS NULL) OR ([SimularLink03] = @Original_Simula"& _ 
            "rLink03)) AND ((@IsNull_SimularLink04 = 1 AND [SimularLink04] IS NULL) OR ([Simu"& _ 
            "larLink04] = @Original_SimularLink04)) AND ((@IsNull_SimularLink05 = 1 AND [Simu"& _ 
            "larLink05] IS NULL) OR ([SimularLink05] = @Original_SimularLink05)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
            "SELECT TutorID, AppName, AppGroup, AppChapterNo, AppChapterName, AppDescription,"& _ 
            " AppLink, AppSearchAnyWhere, SimularApp01, SimularApp02, SimularApp03, SimularApp"& _ 
            "04, SimularApp05, SimularLink01, SimularLink02, SimularLink03, SimularLink04, Sim"& _ 
            "ularLink05 FROM VelmeRioTBL WHERE (TutorID = @TutorID)"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AppName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AppGroup", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppGroup", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AppChapterNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppChapterNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AppChapterName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppChapterName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AppDescription", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppDescription", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AppLink", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppLink", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AppSearchAnyWhere", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppSearchAnyWhere", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimularApp01", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp01", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimularApp02", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp02", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimularApp03", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp03", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimularApp04", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp04", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimularApp05", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp05", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimularLink01", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink01", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimularLink02", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink02", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimularLink03", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink03", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimularLink04", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink04", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SimularLink05", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink05", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TutorID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TutorID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AppName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AppName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AppGroup", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppGroup", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AppGroup", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppGroup", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AppChapterNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppChapterNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AppChapterNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppChapterNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AppChapterName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppChapterName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AppChapterName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AppChapterName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SimularApp01", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp01", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SimularApp01", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp01", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SimularApp02", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp02", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SimularApp02", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp02", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SimularApp03", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp03", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SimularApp03", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp03", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SimularApp04", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp04", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SimularApp04", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp04", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SimularApp05", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp05", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SimularApp05", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularApp05", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SimularLink01", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink01", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SimularLink01", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink01", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SimularLink02", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink02", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SimularLink02", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink02", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SimularLink03", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink03", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SimularLink03", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink03", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SimularLink04", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink04", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SimularLink04", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink04", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SimularLink05", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink05", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SimularLink05", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SimularLink05", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TutorID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TutorID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = My.MySettings.Default.VelmeRioConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT TutorID, AppName, AppGroup, AppChapterNo, AppChapterName, AppDescription, "& _ 
            "AppLink, AppSearchAnyWhere, SimularApp01, SimularApp02, SimularApp03, SimularApp"& _ 
            "04, SimularApp05, SimularLink01, SimularLink02, SimularLink03, SimularLink04, Si"& _ 
            "mularLink05 FROM VelmeRioTBL"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(1).Connection = Me.Connection
        Me._commandCollection(1).CommandText = "SELECT TutorID, AppName, AppGroup, AppChapterNo, AppChapterName, AppDescription, "& _ 
            "AppLink, AppSearchAnyWhere, SimularApp01, SimularApp02, SimularApp03, SimularApp"& _ 
            "04, SimularApp05, SimularLink01, SimularLink02, SimularLink03, SimularLink04, Si"& _ 
            "mularLink05 FROM VelmeRioTBL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (AppName = @AppName)"
        Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AppName", Global.System.Data.SqlDbType.NVarChar, 250, Global.System.Data.ParameterDirection.Input, 0, 0, "AppName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Overridable Function Fill(ByVal dataTable As VelmeRioDataSet.VelmeRioTBLDataTable) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overloads Overridable Function GetData() As VelmeRioDataSet.VelmeRioTBLDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As VelmeRioDataSet.VelmeRioTBLDataTable = New VelmeRioDataSet.VelmeRioTBLDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
    Public Overloads Overridable Function FillByAppName(ByVal dataTable As VelmeRioDataSet.VelmeRioTBLDataTable, ByVal AppName As String) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(1)
        If (AppName Is Nothing) Then
            Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AppName,String)
        End If
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataTable As VelmeRioDataSet.VelmeRioTBLDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataSet As VelmeRioDataSet) As Integer
        Return Me.Adapter.Update(dataSet, "VelmeRioTBL")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
    Public Overloads Overridable Function Delete(ByVal Original_TutorID As Integer, ByVal Original_AppName As String, ByVal Original_AppGroup As String, ByVal Original_AppChapterNo As String, ByVal Original_AppChapterName As String, ByVal Original_SimularApp01 As String, ByVal Original_SimularApp02 As String, ByVal Original_SimularApp03 As String, ByVal Original_SimularApp04 As String, ByVal Original_SimularApp05 As String, ByVal Original_SimularLink01 As String, ByVal Original_SimularLink02 As String, ByVal Original_SimularLink03 As String, ByVal Original_SimularLink04 As String, ByVal Original_SimularLink05 As String) As Integer
        Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_TutorID,Integer)
        If (Original_AppName Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_AppName,String)
        End If
        If (Original_AppGroup Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_AppGroup,String)
        End If
        If (Original_AppChapterNo Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_AppChapterNo,String)
        End If
        If (Original_AppChapterName Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_AppChapterName,String)
        End If
        If (Original_SimularApp01 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_SimularApp01,String)
        End If
        If (Original_SimularApp02 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_SimularApp02,String)
        End If
        If (Original_SimularApp03 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_SimularApp03,String)
        End If
        If (Original_SimularApp04 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_SimularApp04,String)
        End If
        If (Original_SimularApp05 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_SimularApp05,String)
        End If
        If (Original_SimularLink01 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_SimularLink01,String)
        End If
        If (Original_SimularLink02 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_SimularLink02,String)
        End If
        If (Original_SimularLink03 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_SimularLink03,String)
        End If
        If (Original_SimularLink04 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_SimularLink04,String)
        End If
        If (Original_SimularLink05 Is Nothing) Then
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
            Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_SimularLink05,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
        If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.DeleteCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.DeleteCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Overridable Function Insert(ByVal AppName As String, ByVal AppGroup As String, ByVal AppChapterNo As String, ByVal AppChapterName As String, ByVal AppDescription As String, ByVal AppLink As String, ByVal AppSearchAnyWhere As String, ByVal SimularApp01 As String, ByVal SimularApp02 As String, ByVal SimularApp03 As String, ByVal SimularApp04 As String, ByVal SimularApp05 As String, ByVal SimularLink01 As String, ByVal SimularLink02 As String, ByVal SimularLink03 As String, ByVal SimularLink04 As String, ByVal SimularLink05 As String) As Integer
        If (AppName Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(AppName,String)
        End If
        If (AppGroup Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(AppGroup,String)
        End If
        If (AppChapterNo Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(AppChapterNo,String)
        End If
        If (AppChapterName Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(AppChapterName,String)
        End If
        If (AppDescription Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(AppDescription,String)
        End If
        If (AppLink Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(AppLink,String)
        End If
        If (AppSearchAnyWhere Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(AppSearchAnyWhere,String)
        End If
        If (SimularApp01 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(SimularApp01,String)
        End If
        If (SimularApp02 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(SimularApp02,String)
        End If
        If (SimularApp03 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(SimularApp03,String)
        End If
        If (SimularApp04 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(SimularApp04,String)
        End If
        If (SimularApp05 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(SimularApp05,String)
        End If
        If (SimularLink01 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(SimularLink01,String)
        End If
        If (SimularLink02 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(SimularLink02,String)
        End If
        If (SimularLink03 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(SimularLink03,String)
        End If
        If (SimularLink04 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(SimularLink04,String)
        End If
        If (SimularLink05 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(SimularLink05,String)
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Overridable Function Update(ByVal AppName As String, ByVal AppGroup As String, ByVal AppChapterNo As String, ByVal AppChapterName As String, ByVal AppDescription As String, ByVal AppLink As String, ByVal AppSearchAnyWhere As String, ByVal SimularApp01 As String, ByVal SimularApp02 As String, ByVal SimularApp03 As String, ByVal SimularApp04 As String, ByVal SimularApp05 As String, ByVal SimularLink01 As String, ByVal SimularLink02 As String, ByVal SimularLink03 As String, ByVal SimularLink04 As String, ByVal SimularLink05 As String, ByVal Original_TutorID As Integer, ByVal Original_AppName As String, ByVal Original_AppGroup As String, ByVal Original_AppChapterNo As String, ByVal Original_AppChapterName As String, ByVal Original_SimularApp01 As String, ByVal Original_SimularApp02 As String, ByVal Original_SimularApp03 As String, ByVal Original_SimularApp04 As String, ByVal Original_SimularApp05 As String, ByVal Original_SimularLink01 As String, ByVal Original_SimularLink02 As String, ByVal Original_SimularLink03 As String, ByVal Original_SimularLink04 As String, ByVal Original_SimularLink05 As String, ByVal TutorID As Integer) As Integer
        If (AppName Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(AppName,String)
        End If
        If (AppGroup Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(AppGroup,String)
        End If
        If (AppChapterNo Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(AppChapterNo,String)
        End If
        If (AppChapterName Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(AppChapterName,String)
        End If
        If (AppDescription Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AppDescription,String)
        End If
        If (AppLink Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(AppLink,String)
        End If
        If (AppSearchAnyWhere Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(AppSearchAnyWhere,String)
        End If
        If (SimularApp01 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(SimularApp01,String)
        End If
        If (SimularApp02 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(SimularApp02,String)
        End If
        If (SimularApp03 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(SimularApp03,String)
        End If
        If (SimularApp04 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(SimularApp04,String)
        End If
        If (SimularApp05 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(SimularApp05,String)
        End If
        If (SimularLink01 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(SimularLink01,String)
        End If
        If (SimularLink02 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(SimularLink02,String)
        End If
        If (SimularLink03 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(SimularLink03,String)
        End If
        If (SimularLink04 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(SimularLink04,String)
        End If
        If (SimularLink05 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(SimularLink05,String)
        End If
        Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_TutorID,Integer)
        If (Original_AppName Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_AppName,String)
        End If
        If (Original_AppGroup Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_AppGroup,String)
        End If
        If (Original_AppChapterNo Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_AppChapterNo,String)
        End If
        If (Original_AppChapterName Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_AppChapterName,String)
        End If
        If (Original_SimularApp01 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_SimularApp01,String)
        End If
        If (Original_SimularApp02 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_SimularApp02,String)
        End If
        If (Original_SimularApp03 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_SimularApp03,String)
        End If
        If (Original_SimularApp04 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_SimularApp04,String)
        End If
        If (Original_SimularApp05 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_SimularApp05,String)
        End If
        If (Original_SimularLink01 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_SimularLink01,String)
        End If
        If (Original_SimularLink02 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_SimularLink02,String)
        End If
        If (Original_SimularLink03 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_SimularLink03,String)
        End If
        If (Original_SimularLink04 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_SimularLink04,String)
        End If
        If (Original_SimularLink05 Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_SimularLink05,String)
        End If
        Me.Adapter.UpdateCommand.Parameters(46).Value = CType(TutorID,Integer)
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
    Public Overloads Overridable Function Update(ByVal AppName As String, ByVal AppGroup As String, ByVal AppChapterNo As String, ByVal AppChapterName As String, ByVal AppDescription As String, ByVal AppLink As String, ByVal AppSearchAnyWhere As String, ByVal SimularApp01 As String, ByVal SimularApp02 As String, ByVal SimularApp03 As String, ByVal SimularApp04 As String, ByVal SimularApp05 As String, ByVal SimularLink01 As String, ByVal SimularLink02 As String, ByVal SimularLink03 As String, ByVal SimularLink04 As String, ByVal SimularLink05 As String, ByVal Original_TutorID As Integer, ByVal Original_AppName As String, ByVal Original_AppGroup As String, ByVal Original_AppChapterNo As String, ByVal Original_AppChapterName As String, ByVal Original_SimularApp01 As String, ByVal Original_SimularApp02 As String, ByVal Original_SimularApp03 As String, ByVal Original_SimularApp04 As String, ByVal Original_SimularApp05 As String, ByVal Original_SimularLink01 As String, ByVal Original_SimularLink02 As String, ByVal Original_SimularLink03 As String, ByVal Original_SimularLink04 As String, ByVal Original_SimularLink05 As String) As Integer
        Return Me.Update(AppName, AppGroup, AppChapterNo, AppChapterName, AppDescription, AppLink, AppSearchAnyWhere, SimularApp01, SimularApp02, SimularApp03, SimularApp04, SimularApp05, SimularLink01, SimularLink02, SimularLink03, SimularLink04, SimularLink05, Original_TutorID, Original_AppName, Original_AppGroup, Original_AppChapterNo, Original_AppChapterName, Original_SimularApp01, Original_SimularApp02, Original_SimularApp03, Original_SimularApp04, Original_SimularApp05, Original_SimularLink01, Original_SimularLink02, Original_SimularLink03, Original_SimularLink04, Original_SimularLink05, Original_TutorID)
    End Function
End Class
