Partial Public Class LANLAFENIndividualDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class lanlafen_individualRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMothersMaidenFirstNameNull()
            Me(Me.tablecisa_individual.MothersMaidenFirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMothersMaidenLastNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.MothersMaidenLastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMothersMaidenLastNameNull()
            Me(Me.tablecisa_individual.MothersMaidenLastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMothersMaidenMiddleNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.MothersMaidenMiddleNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMothersMaidenMiddleNameNull()
            Me(Me.tablecisa_individual.MothersMaidenMiddleNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatherFirstNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.FatherFirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatherFirstNameNull()
            Me(Me.tablecisa_individual.FatherFirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatherLastNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.FatherLastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatherLastNameNull()
            Me(Me.tablecisa_individual.FatherLastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatherMiddleNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.FatherMiddleNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatherMiddleNameNull()
            Me(Me.tablecisa_individual.FatherMiddleNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatherSuffixNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.FatherSuffixNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatherSuffixNameNull()
            Me(Me.tablecisa_individual.FatherSuffixNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isidaddress1typeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idaddress1typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setidaddress1typeNull()
            Me(Me.tablecisa_individual.idaddress1typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1FullAddressNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address1FullAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1FullAddressNull()
            Me(Me.tablecisa_individual.Address1FullAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1StreetNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address1StreetNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1StreetNoNull()
            Me(Me.tablecisa_individual.Address1StreetNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1PostalCodeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address1PostalCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1PostalCodeNull()
            Me(Me.tablecisa_individual.Address1PostalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1SubdivisionNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address1SubdivisionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1SubdivisionNull()
            Me(Me.tablecisa_individual.Address1SubdivisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1BarangayNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address1BarangayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1BarangayNull()
            Me(Me.tablecisa_individual.Address1BarangayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1CityNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address1CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1CityNull()
            Me(Me.tablecisa_individual.Address1CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1ProvinceNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address1ProvinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1ProvinceNull()
            Me(Me.tablecisa_individual.Address1ProvinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcountryAddress1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcountryAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcountryAddress1Null()
            Me(Me.tablecisa_individual.idcountryAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidholtypeAddress1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idholtypeAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidholtypeAddress1Null()
            Me(Me.tablecisa_individual.idholtypeAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1OccupiedSinceNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address1OccupiedSinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1OccupiedSinceNull()
            Me(Me.tablecisa_individual.Address1OccupiedSinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isidaddress2typeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idaddress2typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setidaddress2typeNull()
            Me(Me.tablecisa_individual.idaddress2typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2FullAddressNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address2FullAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2FullAddressNull()
            Me(Me.tablecisa_individual.Address2FullAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2StreetNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address2StreetNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2StreetNoNull()
            Me(Me.tablecisa_individual.Address2StreetNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2PostalCodeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address2PostalCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2PostalCodeNull()
            Me(Me.tablecisa_individual.Address2PostalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2SubdivisionNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address2SubdivisionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2SubdivisionNull()
            Me(Me.tablecisa_individual.Address2SubdivisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2BarangayNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address2BarangayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2BarangayNull()
            Me(Me.tablecisa_individual.Address2BarangayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2CityNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address2CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2CityNull()
            Me(Me.tablecisa_individual.Address2CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2ProvinceNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address2ProvinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2ProvinceNull()
            Me(Me.tablecisa_individual.Address2ProvinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcountryAddress2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcountryAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcountryAddress2Null()
            Me(Me.tablecisa_individual.idcountryAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidholtypeAddress2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idholtypeAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidholtypeAddress2Null()
            Me(Me.tablecisa_individual.idholtypeAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2OccupiedSinceNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address2OccupiedSinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2OccupiedSinceNull()
            Me(Me.tablecisa_individual.Address2OccupiedSinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidIdent1Type1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idIdent1Type1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidIdent1Type1Null()
            Me(Me.tablecisa_individual.idIdent1Type1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdent1NumberNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Ident1NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdent1NumberNull()
            Me(Me.tablecisa_individual.Ident1NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidIdentType2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idIdentType2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidIdentType2Null()
            Me(Me.tablecisa_individual.idIdentType2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdent2NumberNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Ident2NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdent2NumberNull()
            Me(Me.tablecisa_individual.Ident2NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidIdentType3Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idIdentType3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidIdentType3Null()
            Me(Me.tablecisa_individual.idIdentType3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdent3NumberNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Ident3NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdent3NumberNull()
            Me(Me.tablecisa_individual.Ident3NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidIdType1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idIdType1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidIdType1Null()
            Me(Me.tablecisa_individual.idIdType1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID1NumberNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ID1NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID1NumberNull()
            Me(Me.tablecisa_individual.ID1NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID1IssueDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ID1IssueDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID1IssueDateNull()
            Me(Me.tablecisa_individual.ID1IssueDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcountryID1IssueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcountryID1IssueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcountryID1IssueNull()
            Me(Me.tablecisa_individual.idcountryID1IssueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID1ExpDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ID1ExpDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID1ExpDateNull()
            Me(Me.tablecisa_individual.ID1ExpDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID1IssuedByNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ID1IssuedByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID1IssuedByNull()
            Me(Me.tablecisa_individual.ID1IssuedByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidIdType2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idIdType2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidIdType2Null()
            Me(Me.tablecisa_individual.idIdType2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID2NumberNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ID2NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID2NumberNull()
            Me(Me.tablecisa_individual.ID2NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID2IssueDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ID2IssueDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID2IssueDateNull()
            Me(Me.tablecisa_individual.ID2IssueDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcountryID2IssueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcountryID2IssueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcountryID2IssueNull()
            Me(Me.tablecisa_individual.idcountryID2IssueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID2ExpDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ID2ExpDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID2ExpDateNull()
            Me(Me.tablecisa_individual.ID2ExpDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID2IssuedByNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ID2IssuedByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID2IssuedByNull()
            Me(Me.tablecisa_individual.ID2IssuedByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidIdType3Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idIdType3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidIdType3Null()
            Me(Me.tablecisa_individual.idIdType3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID3NumberNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ID3NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID3NumberNull()
            Me(Me.tablecisa_individual.ID3NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID3IssueDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ID3IssueDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID3IssueDateNull()
            Me(Me.tablecisa_individual.ID3IssueDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcountryID3IssueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcountryID3IssueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcountryID3IssueNull()
            Me(Me.tablecisa_individual.idcountryID3IssueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID3ExpDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ID3ExpDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID3ExpDateNull()
            Me(Me.tablecisa_individual.ID3ExpDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID3IssuedByNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ID3IssuedByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID3IssuedByNull()
            Me(Me.tablecisa_individual.ID3IssuedByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isidcontacttype1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcontacttype1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setidcontacttype1Null()
            Me(Me.tablecisa_individual.idcontacttype1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContact1ValueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Contact1ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContact1ValueNull()
            Me(Me.tablecisa_individual.Contact1ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isidcontacttype2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcontacttype2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setidcontacttype2Null()
            Me(Me.tablecisa_individual.idcontacttype2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContact2ValueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Contact2ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContact2ValueNull()
            Me(Me.tablecisa_individual.Contact2ValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmpCompanyNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.EmpCompanyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmpCompanyNameNull()
            Me(Me.tablecisa_individual.EmpCompanyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmployerTINNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.EmployerTINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmployerTINNull()
            Me(Me.tablecisa_individual.EmployerTINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmpPhoneNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.EmpPhoneNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmpPhoneNoNull()
            Me(Me.tablecisa_individual.EmpPhoneNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidpsicEmployerNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idpsicEmployerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidpsicEmployerNull()
            Me(Me.tablecisa_individual.idpsicEmployerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmpGrossIncomeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.EmpGrossIncomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmpGrossIncomeNull()
            Me(Me.tablecisa_individual.EmpGrossIncomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidannualmonthlyEmpNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idannualmonthlyEmpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidannualmonthlyEmpNull()
            Me(Me.tablecisa_individual.idannualmonthlyEmpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcurrencyEmpNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcurrencyEmpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcurrencyEmpNull()
            Me(Me.tablecisa_individual.idcurrencyEmpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidoccupstatusEmpNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idoccupstatusEmpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidoccupstatusEmpNull()
            Me(Me.tablecisa_individual.idoccupstatusEmpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmpDateHiredFromNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.EmpDateHiredFromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmpDateHiredFromNull()
            Me(Me.tablecisa_individual.EmpDateHiredFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmpDateHiredToNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.EmpDateHiredToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmpDateHiredToNull()
            Me(Me.tablecisa_individual.EmpDateHiredToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidpsocEmpOccupTypeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idpsocEmpOccupTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidpsocEmpOccupTypeNull()
            Me(Me.tablecisa_individual.idpsocEmpOccupTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoleTraderNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTraderNameColumn)
        End Function
        
    End Class
    
End Class
