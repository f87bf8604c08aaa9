''' <summary>
''' Setup > BD and Setup > CI grid forms: a row added, edited or deleted in the form's DataSet and
''' sent by the form's TableAdapterManager (as the Save button does) reaches MariaDB.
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
                table.Addlanlafen_bd_firmsizeRow(MakeRow(table.Newlanlafen_bd_firmsizeRow(), "Z", "h4test firm"))
                f.TableAdapterManager.UpdateAll(f.BDFirmSizeDataSet)
                Assert.Equal("Z", TestDatabase.Scalar("SELECT val_firmsize FROM lanlafen_bd_firmsize WHERE desc_firmsize = 'h4test firm'"))
            Finally
                TestDatabase.Execute("DELETE FROM lanlafen_bd_firmsize WHERE desc_firmsize LIKE 'h4test%'")
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub CITransTypeRowTypedAndSavedIsInItsTable()
        TestDatabase.SignIn()
        Using f = Open(New SelroZo.CITransTypeSetupForm())
            Try
                Dim table = f.CITransTypeDataSet.lanlafen_ci_transactiontype
                table.Addlanlafen_ci_transactiontypeRow(MakeRow(table.Newlanlafen_ci_transactiontypeRow(), "ZZZ", "h4test txn"))
                f.TableAdapterManager.UpdateAll(f.CITransTypeDataSet)
                Assert.Equal("ZZZ", TestDatabase.Scalar("SELECT val_txntype FROM lanlafen_ci_transactiontype WHERE desc_txntype = 'h4test txn'"))
            Finally
                TestDatabase.Execute("DELETE FROM lanlafen_ci_transactiontype WHERE desc_txntype LIKE 'h4test%'")
            End Try
        End Using
    End Sub

    ''' <summary>The generated adapters write by key: an edit and a delete saved reach the table.</summary>
    <Fact>
    Public Sub BDYesNoEditAndDeleteReachTheDatabase()
        TestDatabase.Execute("INSERT INTO lanlafen_bd_yesno (val_bdyesno, desc_bdyesno) VALUES ('Z', 'h4test yn')")
        Try
            Using f = Open(New SelroZo.BDYesNoSetupForm())
                Dim row = f.BDYesNoDataSet.lanlafen_bd_yesno.Select("desc_bdyesno = 'h4test yn'")(0)
                row("desc_bdyesno") = "h4test yn2"
                f.TableAdapterManager.UpdateAll(f.BDYesNoDataSet)
                Assert.Equal(1L, CLng(TestDatabase.Scalar("SELECT COUNT(*) FROM lanlafen_bd_yesno WHERE desc_bdyesno = 'h4test yn2'")))
                row.Delete()
                f.TableAdapterManager.UpdateAll(f.BDYesNoDataSet)
                Assert.Equal(0L, CLng(TestDatabase.Scalar("SELECT COUNT(*) FROM lanlafen_bd_yesno WHERE desc_bdyesno LIKE 'h4test%'")))
            End Using
        Finally
            TestDatabase.Execute("DELETE FROM lanlafen_bd_yesno WHERE desc_bdyesno LIKE 'h4test%'")
        End Try
    End Sub

    ''' <summary>
    ''' The CIInstConType form lists lanlafen_ci_installmentcontracttype (its SELECT named a cisa_
    ''' table), and its adapter's edit and delete, which match every original value, reach the table.
    ''' </summary>
    <Fact>
    Public Sub CIInstConTypeListsItsTableAndEditAndDeleteReachIt()
        TestDatabase.Execute("INSERT INTO lanlafen_ci_installmentcontracttype (val_instcontype, desc_instcontype) VALUES ('ZZ', 'h4test ict')")
        Try
            Using f = Open(New SelroZo.CIInstConTypeSetupForm())
                Dim rows = f.CIInstConTypeDataSet.lanlafen_ci_installmentcontracttype.Select("desc_instcontype = 'h4test ict'")
                Assert.Equal(1, rows.Length)
                rows(0)("val_instcontype") = "ZY"
                f.TableAdapterManager.UpdateAll(f.CIInstConTypeDataSet)
                Assert.Equal("ZY", TestDatabase.Scalar("SELECT val_instcontype FROM lanlafen_ci_installmentcontracttype WHERE desc_instcontype = 'h4test ict'"))
                rows(0).Delete()
                f.TableAdapterManager.UpdateAll(f.CIInstConTypeDataSet)
                Assert.Equal(0L, CLng(TestDatabase.Scalar("SELECT COUNT(*) FROM lanlafen_ci_installmentcontracttype WHERE desc_instcontype LIKE 'h4test%'")))
            End Using
        Finally
            TestDatabase.Execute("DELETE FROM lanlafen_ci_installmentcontracttype WHERE desc_instcontype LIKE 'h4test%'")
        End Try
    End Sub

    Private Function MakeRow(Of R As DataRow)(ByVal row As R, ByVal value As String, ByVal description As String) As R
        row(1) = value
        row(2) = description
        Return row
    End Function
End Class
