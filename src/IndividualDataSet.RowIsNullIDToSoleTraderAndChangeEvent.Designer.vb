Partial Public Class IndividualDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class lanlafen_individualRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoleTraderNameNull()
            Me(Me.tablecisa_individual.SoleTraderNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidaddresstypeSoleTrade1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idaddresstypeSoleTrade1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidaddresstypeSoleTrade1Null()
            Me(Me.tablecisa_individual.idaddresstypeSoleTrade1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoleTrader1FullAddressNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader1FullAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoleTrader1FullAddressNull()
            Me(Me.tablecisa_individual.SoleTrader1FullAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoleTrader1StreetNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader1StreetNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoleTrader1StreetNoNull()
            Me(Me.tablecisa_individual.SoleTrader1StreetNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoleTrader1PostalCodeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader1PostalCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoleTrader1PostalCodeNull()
            Me(Me.tablecisa_individual.SoleTrader1PostalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoleTrader1SubdivisionNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader1SubdivisionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoleTrader1SubdivisionNull()
            Me(Me.tablecisa_individual.SoleTrader1SubdivisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoleTrader1BarangayNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader1BarangayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoleTrader1BarangayNull()
            Me(Me.tablecisa_individual.SoleTrader1BarangayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoleTrader1CityNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader1CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoleTrader1CityNull()
            Me(Me.tablecisa_individual.SoleTrader1CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoleTrader1ProvinceNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader1ProvinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoleTrader1ProvinceNull()
            Me(Me.tablecisa_individual.SoleTrader1ProvinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcountrySoleTraderr1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcountrySoleTraderr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcountrySoleTraderr1Null()
            Me(Me.tablecisa_individual.idcountrySoleTraderr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidHOLTypeSoleTrader1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idHOLTypeSoleTrader1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidHOLTypeSoleTrader1Null()
            Me(Me.tablecisa_individual.idHOLTypeSoleTrader1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoleTrader1OccupiedSinceNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader1OccupiedSinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoleTrader1OccupiedSinceNull()
            Me(Me.tablecisa_individual.SoleTrader1OccupiedSinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidaddresstypeSoleTrader2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idaddresstypeSoleTrader2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidaddresstypeSoleTrader2Null()
            Me(Me.tablecisa_individual.idaddresstypeSoleTrader2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoleTrader2FullAddressNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader2FullAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoleTrader2FullAddressNull()
            Me(Me.tablecisa_individual.SoleTrader2FullAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoleTrader2StreetNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader2StreetNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoleTrader2StreetNoNull()
            Me(Me.tablecisa_individual.SoleTrader2StreetNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoleTrader2PostalCodeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader2PostalCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoleTrader2PostalCodeNull()
            Me(Me.tablecisa_individual.SoleTrader2PostalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoleTrader2SubdivisionNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader2SubdivisionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoleTrader2SubdivisionNull()
            Me(Me.tablecisa_individual.SoleTrader2SubdivisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoleTrader2BarangayNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader2BarangayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoleTrader2BarangayNull()
            Me(Me.tablecisa_individual.SoleTrader2BarangayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoleTrader2CityNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader2CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoleTrader2CityNull()
            Me(Me.tablecisa_individual.SoleTrader2CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoleTrader2ProvinceNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader2ProvinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoleTrader2ProvinceNull()
            Me(Me.tablecisa_individual.SoleTrader2ProvinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcountrySoleTrader2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcountrySoleTrader2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcountrySoleTrader2Null()
            Me(Me.tablecisa_individual.idcountrySoleTrader2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidHOLTypeSoleTrader2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idHOLTypeSoleTrader2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidHOLTypeSoleTrader2Null()
            Me(Me.tablecisa_individual.idHOLTypeSoleTrader2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoleTrader2OccupiedSinceNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader2OccupiedSinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoleTrader2OccupiedSinceNull()
            Me(Me.tablecisa_individual.SoleTrader2OccupiedSinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsididenttypeSoleTrader1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ididenttypeSoleTrader1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetididenttypeSoleTrader1Null()
            Me(Me.tablecisa_individual.ididenttypeSoleTrader1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoleTrader1IdentNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader1IdentNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoleTrader1IdentNoNull()
            Me(Me.tablecisa_individual.SoleTrader1IdentNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsididenttypeSoleTrader2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ididenttypeSoleTrader2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetididenttypeSoleTrader2Null()
            Me(Me.tablecisa_individual.ididenttypeSoleTrader2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoleTrader2IdentNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader2IdentNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoleTrader2IdentNoNull()
            Me(Me.tablecisa_individual.SoleTrader2IdentNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcontracttypeSoleTrader1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcontracttypeSoleTrader1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcontracttypeSoleTrader1Null()
            Me(Me.tablecisa_individual.idcontracttypeSoleTrader1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoleTrader1ContactValueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader1ContactValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoleTrader1ContactValueNull()
            Me(Me.tablecisa_individual.SoleTrader1ContactValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcontacttypeSoleTrader2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcontacttypeSoleTrader2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcontacttypeSoleTrader2Null()
            Me(Me.tablecisa_individual.idcontacttypeSoleTrader2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoleTrader2ContactValueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SoleTrader2ContactValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoleTrader2ContactValueNull()
            Me(Me.tablecisa_individual.SoleTrader2ContactValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class lanlafen_individualRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As lanlafen_individualRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As lanlafen_individualRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As lanlafen_individualRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub lanlafen_individualRowChangeEventHandler(ByVal sender As Object, ByVal e As lanlafen_individualRowChangeEvent)
End Class
