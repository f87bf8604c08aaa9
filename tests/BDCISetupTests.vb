''' <summary>
''' Setup > BD and Setup > CI grid forms: a row added to the form's DataSet and sent by its
''' TableAdapterManager (as the Save button does) is in MariaDB; edits and deletes reach it too.
''' </summary>
Public Class BDCISetupTests

    Private Function Open(Of T As Form)(ByVal f As T) As T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub BDFirmSizeRowTypedAndSavedIsInItsTable()
        TestDatabase.SignIn()
        Using f = Open(New SelroZo.BDFirmSizeSetupForm())
            Try
                Dim table = f.BDFirmSizeDataSet.lanlafen_bd_firmsize
                table.Addlanlafen_bd_firmsizeRow(MakeRow(table.Newlanlafen_bd_firmsizeRow(), "Z", "zttest firm"))
                f.TableAdapterManager.UpdateAll(f.BDFirmSizeDataSet)
                Assert.Equal("Z", TestDatabase.Scalar("SELECT val_firmsize FROM lanlafen_bd_firmsize WHERE desc_firmsize = 'zttest firm'"))
            Finally
                TestDatabase.Execute("DELETE FROM lanlafen_bd_firmsize WHERE desc_firmsize LIKE 'zttest%'")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub CITransTypeRowTypedAndSavedIsInItsTable()
        TestDatabase.SignIn()
        Using f = Open(New SelroZo.CITransTypeSetupForm())
            Try
                Dim table = f.CITransTypeDataSet.lanlafen_ci_transactiontype
                table.Addlanlafen_ci_transactiontypeRow(MakeRow(table.Newlanlafen_ci_transactiontypeRow(), "ZZZ", "zttest txn"))
                f.TableAdapterManager.UpdateAll(f.CITransTypeDataSet)
                Assert.Equal("ZZZ", TestDatabase.Scalar("SELECT val_txntype FROM lanlafen_ci_transactiontype WHERE desc_txntype = 'zttest txn'"))
            Finally
                TestDatabase.Execute("DELETE FROM lanlafen_ci_transactiontype WHERE desc_txntype LIKE 'zttest%'")
            End Try
        End Using
    End Sub

    ' The rules below join the forms' DataSet, adapter and manager as InitializeComponent joins them,
    ' without the form: under Mono a bound grid whose last row goes adds a blank row of its own.

    ''' <summary>The generated adapters write by key: an edit and a delete saved reach the table.</summary>
    <Fact>
    Public Sub BDYesNoEditAndDeleteReachTheDatabase()
        TestDatabase.Execute("INSERT INTO lanlafen_bd_yesno (val_bdyesno, desc_bdyesno) VALUES ('Z', 'zttest yn')")
        Try
            Dim ds As New SelroZo.BDYesNoDataSet()
            Dim adapter As New SelroZo.BDYesNoDataSetTableAdapters.lanlafen_bd_yesnoTableAdapter()
            Dim manager As New SelroZo.BDYesNoDataSetTableAdapters.TableAdapterManager() With {.lanlafen_bd_yesnoTableAdapter = adapter}
            adapter.Fill(ds.lanlafen_bd_yesno)
            Dim row = ds.lanlafen_bd_yesno.Select("desc_bdyesno = 'zttest yn'")(0)
            row("desc_bdyesno") = "zttest yn2"
            manager.UpdateAll(ds)
            Assert.Equal(1L, CLng(TestDatabase.Scalar("SELECT COUNT(*) FROM lanlafen_bd_yesno WHERE desc_bdyesno = 'zttest yn2'")))
            row.Delete()
            manager.UpdateAll(ds)
            Assert.Equal(0L, CLng(TestDatabase.Scalar("SELECT COUNT(*) FROM lanlafen_bd_yesno WHERE desc_bdyesno LIKE 'zttest%'")))
        Finally
            TestDatabase.Execute("DELETE FROM lanlafen_bd_yesno WHERE desc_bdyesno LIKE 'zttest%'")
        End Try
    End Sub

    ''' <summary>
    ''' The CIInstConType adapter fills from lanlafen_ci_installmentcontracttype (its SELECT named a
    ''' cisa_ table), and its edit and delete, which match every original value, reach the table.
    ''' </summary>
    <Fact>
    Public Sub CIInstConTypeFillsFromItsTableAndEditAndDeleteReachIt()
        TestDatabase.Execute("INSERT INTO lanlafen_ci_installmentcontracttype (val_instcontype, desc_instcontype) VALUES ('ZZ', 'zttest ict')")
        Try
            Dim ds As New SelroZo.CIInstConTypeDataSet()
            Dim adapter As New SelroZo.CIInstConTypeDataSetTableAdapters.lanlafen_ci_installmentcontracttypeTableAdapter()
            Dim manager As New SelroZo.CIInstConTypeDataSetTableAdapters.TableAdapterManager() With {.lanlafen_ci_installmentcontracttypeTableAdapter = adapter}
            adapter.Fill(ds.lanlafen_ci_installmentcontracttype)
            Dim row = Assert.Single(ds.lanlafen_ci_installmentcontracttype.Select("desc_instcontype = 'zttest ict'"))
            row("val_instcontype") = "ZY"
            manager.UpdateAll(ds)
            Assert.Equal("ZY", TestDatabase.Scalar("SELECT val_instcontype FROM lanlafen_ci_installmentcontracttype WHERE desc_instcontype = 'zttest ict'"))
            row.Delete()
            manager.UpdateAll(ds)
            Assert.Equal(0L, CLng(TestDatabase.Scalar("SELECT COUNT(*) FROM lanlafen_ci_installmentcontracttype WHERE desc_instcontype LIKE 'zttest%'")))
        Finally
            TestDatabase.Execute("DELETE FROM lanlafen_ci_installmentcontracttype WHERE desc_instcontype LIKE 'zttest%'")
        End Try
    End Sub

    Private Function MakeRow(Of R As DataRow)(ByVal row As R, ByVal value As String, ByVal description As String) As R
        row(1) = value
        row(2) = description
        Return row
    End Function
End Class
