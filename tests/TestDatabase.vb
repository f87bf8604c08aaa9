<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Signs the tests in the way Main_Shown signs the user in: the admin's connection string goes
''' through My.Settings.RunTimeConnectionString, and every adapter reads it from there.
''' </summary>
Public Module TestDatabase
    Public Const AdminPassword As String = "admin"

    Public Sub SignIn()
        Dim vConnBuilder As New MySqlConnectionStringBuilder
        vConnBuilder.Server = "Localhost"
        vConnBuilder.UserID = "admin"
        vConnBuilder.Password = AdminPassword & "PASSWORD_SUFFIX_PLACEHOLDER"
        vConnBuilder.PersistSecurityInfo = True
        vConnBuilder.Database = "citrussldb"
        SelroZo.My.MySettings.Default.UserDBConnectionString = vConnBuilder.ConnectionString
        SelroZo.My.MySettings.Default.RunTimeConnectionString = SelroZo.My.MySettings.Default.UserDBConnectionString
    End Sub

    ''' <summary>Runs one statement with parameters given as name, value pairs.</summary>
    Public Function Execute(ByVal sql As String, ByVal ParamArray args() As Object) As Integer
        SignIn()
        Using conn As New MySqlConnection(SelroZo.My.MySettings.Default.citrussldbConnectionString)
            conn.Open()
            Using cmd As New MySqlCommand(sql, conn)
                For i As Integer = 0 To args.Length - 1 Step 2
                    cmd.Parameters.AddWithValue(CStr(args(i)), args(i + 1))
                Next
                Return cmd.ExecuteNonQuery()
            End Using
        End Using
    End Function

    Public Function Scalar(ByVal sql As String, ByVal ParamArray args() As Object) As Object
        SignIn()
        Using conn As New MySqlConnection(SelroZo.My.MySettings.Default.citrussldbConnectionString)
            conn.Open()
            Using cmd As New MySqlCommand(sql, conn)
                For i As Integer = 0 To args.Length - 1 Step 2
                    cmd.Parameters.AddWithValue(CStr(args(i)), args(i + 1))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function
End Module
