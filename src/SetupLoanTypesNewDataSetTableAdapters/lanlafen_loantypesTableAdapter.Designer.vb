Namespace SetupLoanTypesNewDataSetTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class lanlafen_loantypesTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.MySql.Data.MySqlClient.MySqlDataAdapter

        Private _connection As Global.MySql.Data.MySqlClient.MySqlConnection

        Private _transaction As Global.MySql.Data.MySqlClient.MySqlTransaction

        Private _commandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Friend ReadOnly Property Adapter() As Global.MySql.Data.MySqlClient.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Property Connection() As Global.MySql.Data.MySqlClient.MySqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.MySql.Data.MySqlClient.MySqlConnection)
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
                        CType(Me.CommandCollection(i), Global.MySql.Data.MySqlClient.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Property Transaction() As Global.MySql.Data.MySqlClient.MySqlTransaction
            Get
                Return Me._transaction
            End Get
            Set(ByVal value As Global.MySql.Data.MySqlClient.MySqlTransaction)
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected ReadOnly Property CommandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitAdapter()
            Me._adapter = New Global.MySql.Data.MySqlClient.MySqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "lanlafen_loantypes"
            tableMapping.ColumnMappings.Add("idloantype", "idloantype")
            tableMapping.ColumnMappings.Add("idgl4", "idgl4")
            tableMapping.ColumnMappings.Add("glshortname", "glshortname")
            tableMapping.ColumnMappings.Add("idinstallmentcontracttype", "idinstallmentcontracttype")
            tableMapping.ColumnMappings.Add("gl4_code", "gl4_code")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.UpdateCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `lanlafen_loantypes` SET `idgl4` = @idgl4, `glshortname` = @glshortname, `idins" & _
                "tallmentcontracttype` = @idinstallmentcontracttype, `gl4_code` = @gl4_code WHERE" & _
                " ((`idloantype` = @Original_idloantype) AND ((@IsNull_idgl4 = 1 AND `idgl4` IS N" & _
                "ULL) OR (`idgl4` = @Original_idgl4)) AND ((@IsNull_glshortname = 1 AND `glshortn" & _
                "ame` IS NULL) OR (`glshortname` = @Original_glshortname)) AND ((@IsNull_idinstal" & _
                "lmentcontracttype = 1 AND `idinstallmentcontracttype` IS NULL) OR (`idinstallmen" & _
                "tcontracttype` = @Original_idinstallmentcontracttype)) AND ((@IsNull_gl4_code = " & _
                "1 AND `gl4_code` IS NULL) OR (`gl4_code` = @Original_gl4_code)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Dim _param As Global.MySql.Data.MySqlClient.MySqlParameter
            _param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            _param.ParameterName = "@idgl4"
            _param.DbType = Global.System.Data.DbType.UInt32
            _param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            _param.IsNullable = True
            _param.SourceColumn = "idgl4"
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            _param.ParameterName = "@glshortname"
            _param.DbType = Global.System.Data.DbType.[String]
            _param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            _param.IsNullable = True
            _param.SourceColumn = "glshortname"
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            _param.ParameterName = "@idinstallmentcontracttype"
            _param.DbType = Global.System.Data.DbType.UInt32
            _param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            _param.IsNullable = True
            _param.SourceColumn = "idinstallmentcontracttype"
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            _param.ParameterName = "@gl4_code"
            _param.DbType = Global.System.Data.DbType.[String]
            _param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            _param.IsNullable = True
            _param.SourceColumn = "gl4_code"
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            _param.ParameterName = "@Original_idloantype"
            _param.DbType = Global.System.Data.DbType.UInt32
            _param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            _param.IsNullable = True
            _param.SourceColumn = "idloantype"
            _param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            _param.ParameterName = "@IsNull_idgl4"
            _param.DbType = Global.System.Data.DbType.Int32
            _param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            _param.IsNullable = True
            _param.SourceColumn = "idgl4"
            _param.SourceVersion = Global.System.Data.DataRowVersion.Original
            _param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            _param.ParameterName = "@Original_idgl4"
            _param.DbType = Global.System.Data.DbType.UInt32
            _param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            _param.IsNullable = True
            _param.SourceColumn = "idgl4"
            _param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            _param.ParameterName = "@IsNull_glshortname"
            _param.DbType = Global.System.Data.DbType.Int32
            _param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            _param.IsNullable = True
            _param.SourceColumn = "glshortname"
            _param.SourceVersion = Global.System.Data.DataRowVersion.Original
            _param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            _param.ParameterName = "@Original_glshortname"
            _param.DbType = Global.System.Data.DbType.[String]
            _param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            _param.IsNullable = True
            _param.SourceColumn = "glshortname"
            _param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            _param.ParameterName = "@IsNull_idinstallmentcontracttype"
            _param.DbType = Global.System.Data.DbType.Int32
            _param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            _param.IsNullable = True
            _param.SourceColumn = "idinstallmentcontracttype"
            _param.SourceVersion = Global.System.Data.DataRowVersion.Original
            _param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            _param.ParameterName = "@Original_idinstallmentcontracttype"
            _param.DbType = Global.System.Data.DbType.UInt32
            _param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
            _param.IsNullable = True
            _param.SourceColumn = "idinstallmentcontracttype"
            _param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            _param.ParameterName = "@IsNull_gl4_code"
            _param.DbType = Global.System.Data.DbType.Int32
            _param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            _param.IsNullable = True
            _param.SourceColumn = "gl4_code"
            _param.SourceVersion = Global.System.Data.DataRowVersion.Original
            _param.SourceColumnNullMapping = True
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            _param.ParameterName = "@Original_gl4_code"
            _param.DbType = Global.System.Data.DbType.[String]
            _param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            _param.IsNullable = True
            _param.SourceColumn = "gl4_code"
            _param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitConnection()
            Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.citrussldbConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(0) {}
            Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        idloantype, idgl4, glshortname, idinstallmentcontracttype, gl4_code" & _
                vbCrLf & "FROM            lanlafen_loantypes"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As SetupLoanTypesNewDataSet.lanlafen_loantypesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetData() As SetupLoanTypesNewDataSet.lanlafen_loantypesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As SetupLoanTypesNewDataSet.lanlafen_loantypesDataTable = New SetupLoanTypesNewDataSet.lanlafen_loantypesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataTable As SetupLoanTypesNewDataSet.lanlafen_loantypesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataSet As SetupLoanTypesNewDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "lanlafen_loantypes")
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal idgl4 As Global.System.Nullable(Of UInteger), ByVal glshortname As String, ByVal idinstallmentcontracttype As Global.System.Nullable(Of UInteger), ByVal gl4_code As String, ByVal Original_idloantype As UInteger, ByVal Original_idgl4 As Global.System.Nullable(Of UInteger), ByVal Original_glshortname As String, ByVal Original_idinstallmentcontracttype As Global.System.Nullable(Of UInteger), ByVal Original_gl4_code As String) As Integer
            If (idgl4.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(idgl4.Value, UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (glshortname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(glshortname, String)
            End If
            If (idinstallmentcontracttype.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(idinstallmentcontracttype.Value, UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (gl4_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(gl4_code, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Original_idloantype, UInteger)
            If (Original_idgl4.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_idgl4.Value, UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_glshortname Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_glshortname, String)
            End If
            If (Original_idinstallmentcontracttype.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_idinstallmentcontracttype.Value, UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_gl4_code Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_gl4_code, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function
    End Class

End Namespace
