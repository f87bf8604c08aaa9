<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Signs the tests in the way Main_Shown signs the user in: the admin's connection string goes
''' through My.Settings.RunTimeConnectionString, and every adapter reads it from there.
''' </summary>
Public Module TestDatabase
    Public Const AdminPassword As String = "admin"

    <ThreadStatic> Private mWatchdog As Timer
    <ThreadStatic> Private mOpenDialogs As List(Of Form)

    Public Sub SignIn()
        StartWatchdog()
        Dim vConnBuilder As New MySqlConnectionStringBuilder
        vConnBuilder.Server = "Localhost"
        vConnBuilder.UserID = "admin"
        vConnBuilder.Password = AdminPassword & "PASSWORD_SUFFIX_PLACEHOLDER"
        vConnBuilder.PersistSecurityInfo = True
        vConnBuilder.Database = "citrussldb"
        SelroZo.My.MySettings.Default.UserDBConnectionString = vConnBuilder.ConnectionString
        SelroZo.My.MySettings.Default.RunTimeConnectionString = SelroZo.My.MySettings.Default.UserDBConnectionString
    End Sub

    ''' <summary>
    ''' A modal dialog that no test answers within ten seconds is closed, so that a test that
    ''' runs into an unexpected message box fails instead of hanging the run.
    ''' </summary>
    Private Sub StartWatchdog()
        If mWatchdog IsNot Nothing Then Return
        mOpenDialogs = New List(Of Form)
        mWatchdog = New Timer With {.Interval = 10000}
        AddHandler mWatchdog.Tick, Sub()
                                       Dim open = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                       For Each f In open.Where(Function(d) mOpenDialogs.Contains(d))
                                           f.Close()
                                       Next
                                       mOpenDialogs = open
                                   End Sub
        mWatchdog.Start()
    End Sub

    ''' <summary>
    ''' Runs a step whose handlers show MsgBox, giving every message box the answer as the user
    ''' would; returns how many were shown.
    ''' </summary>
    Public Function Answering(ByVal body As Action, Optional ByVal answer As DialogResult = DialogResult.OK) As Integer
        Dim shown As Integer = 0
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick, Sub()
                                        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                            If f.GetType().Name = "MessageBoxForm" AndAlso f.DialogResult = DialogResult.None Then
                                                shown += 1
                                                f.DialogResult = answer
                                            End If
                                        Next
                                    End Sub
            closer.Start()
            body()
        End Using
        Application.DoEvents()
        Return shown
    End Function

    ''' <summary>
    ''' Clicks into a toolbar's text box half-way along its designed width, where the user sees it,
    ''' types the text there and, when asked, presses Enter (the box's KeyDown, as a key press raises it).
    ''' </summary>
    Public Sub TypeInto(ByVal box As ToolStripTextBox, ByVal text As String, Optional ByVal enter As Boolean = False)
        Assert.Same(box, box.Owner.GetItemAt(box.Bounds.X + 50, box.Bounds.Y + box.Bounds.Height \ 2))
        box.Focus()
        box.TextBox.SelectedText = text
        If enter Then
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box.TextBox, {New KeyEventArgs(Keys.Enter)})
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs the body on the one header row and the one footer row that src/cisadbupdate1.sql makes,
    ''' and puts their values back afterwards.
    ''' </summary>
    Public Sub KeepingHeaderAndFooter(ByVal body As Action)
        SignIn()
        Dim saved As New DataSet()
        For Each table In {"lanlafen_header", "lanlafen_footer"}
            Dim adapter As New MySqlDataAdapter("SELECT * FROM " & table, SelroZo.My.MySettings.Default.citrussldbConnectionString)
            adapter.Fill(saved, table)
        Next
        Try
            body()
        Finally
            For Each table As DataTable In saved.Tables
                Dim adapter As New MySqlDataAdapter("SELECT * FROM " & table.TableName, SelroZo.My.MySettings.Default.citrussldbConnectionString)
                Dim builder As New MySqlCommandBuilder(adapter) With {.ConflictOption = ConflictOption.OverwriteChanges, .SetAllValues = True}
                For Each row As DataRow In table.Rows
                    row.SetModified()
                Next
                adapter.Update(table)
            Next
        End Try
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
