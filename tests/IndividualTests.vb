''' <summary>
''' Edit > Individuals: IndividualForm's DataSet, adapter and manager on lanlafen_individual.
''' </summary>
Public Class IndividualTests

    Private Const Marker As String = "ZtIndividual"

    Private Sub CleanUp()
        TestDatabase.Execute("DELETE FROM lanlafen_individual WHERE LastName LIKE 'ZtIndividual%'")
    End Sub

    Private Function Rows(ByVal ds As SelroZo.IndividualDataSet) As SelroZo.IndividualDataSet.lanlafen_individualRow()
        Return ds.lanlafen_individual.Where(Function(r) Not r.IsLastNameNull AndAlso r.LastName.StartsWith(Marker)).ToArray()
    End Function

    ''' <summary>Calls an adapter method of many arguments by name; the others stay Nothing.</summary>
    Private Function CallByName(ByVal adapter As Object, ByVal name As String, ByVal argCount As Integer, ByVal values As Func(Of String, Object)) As Integer
        Dim m = adapter.GetType().GetMethods().First(Function(x) x.Name = name AndAlso x.GetParameters().Length = argCount)
        Return CInt(m.Invoke(adapter, m.GetParameters().Select(Function(p) values(p.Name)).ToArray()))
    End Function

    <Fact>
    Public Sub AdapterInsertFillAndFullUpdateWrite()
        CleanUp()
        Try
            TestDatabase.SignIn()
            Dim adapter As New SelroZo.IndividualDataSetTableAdapters.lanlafen_individualTableAdapter()
            Assert.Equal(1, CallByName(adapter, "Insert", 124, Function(n) If(n = "LastName", Marker & "A", If(n = "idgender", CObj(CType(2UI, UInteger?)), Nothing))))
            Dim ds As New SelroZo.IndividualDataSet()
            adapter.Fill(ds.lanlafen_individual)
            Dim row = Rows(ds).Single()
            Assert.Equal(2UI, row.idgender)
            Assert.True(row.IsFirstNameNull)
            row.MiddleName = "M"
            Assert.Equal(1, adapter.Update(ds.lanlafen_individual))

            Dim table = ds.lanlafen_individual
            Dim current As Func(Of String, Object) =
                Function(n)
                    Dim col = table.Columns(n.Replace("Original_", ""))
                    Return If(row.IsNull(col), Nothing, row(col))
                End Function
            Assert.Equal(1, CallByName(adapter, "Update", 249, Function(n) If(n = "FirstName", "Juan", If(n = "Original_idindividual", CUInt(row.idindividual), current(n)))))
            Assert.Equal("Juan", TestDatabase.Scalar("SELECT FirstName FROM lanlafen_individual WHERE idindividual = @id", "@id", row.idindividual))
        Finally
            CleanUp()
        End Try
    End Sub
End Class
