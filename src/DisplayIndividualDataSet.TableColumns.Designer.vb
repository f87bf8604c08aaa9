Option Strict Off
Option Explicit On

Partial Public Class DisplayIndividualDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_individualDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_individualRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idIdentType2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidIdentType2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ident2NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdent2Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idIdentType3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidIdentType3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ident3NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdent3Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idIdType1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidIdType1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID1NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID1Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID1IssueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID1IssueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcountryID1IssueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcountryID1Issue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID1ExpDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID1ExpDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID1IssuedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID1IssuedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idIdType2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidIdType2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID2NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID2Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID2IssueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID2IssueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcountryID2IssueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcountryID2Issue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID2ExpDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID2ExpDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID2IssuedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID2IssuedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idIdType3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidIdType3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID3NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID3Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID3IssueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID3IssueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcountryID3IssueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcountryID3Issue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID3ExpDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID3ExpDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID3IssuedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID3IssuedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcontacttype1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcontacttype1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact1ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact1Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcontacttype2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcontacttype2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact2ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact2Value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmpCompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmployerTINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployerTIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmpPhoneNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpPhoneNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idpsicEmployerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidpsicEmployer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmpGrossIncomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpGrossIncome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idannualmonthlyEmpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidannualmonthlyEmp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcurrencyEmpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcurrencyEmp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idoccupstatusEmpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidoccupstatusEmp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmpDateHiredFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpDateHiredFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmpDateHiredToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpDateHiredTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idpsocEmpOccupTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidpsocEmpOccupType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoleTraderNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoleTraderName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idaddresstypeSoleTrade1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidaddresstypeSoleTrade1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoleTrader1FullAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoleTrader1FullAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoleTrader1StreetNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoleTrader1StreetNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoleTrader1PostalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoleTrader1PostalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoleTrader1SubdivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoleTrader1Subdivision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoleTrader1BarangayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoleTrader1Barangay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoleTrader1CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoleTrader1City
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoleTrader1ProvinceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoleTrader1Province
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcountrySoleTraderr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcountrySoleTraderr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idHOLTypeSoleTrader1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidHOLTypeSoleTrader1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoleTrader1OccupiedSinceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoleTrader1OccupiedSince
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idaddresstypeSoleTrader2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidaddresstypeSoleTrader2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoleTrader2FullAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoleTrader2FullAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoleTrader2StreetNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoleTrader2StreetNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoleTrader2PostalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoleTrader2PostalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoleTrader2SubdivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoleTrader2Subdivision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoleTrader2BarangayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoleTrader2Barangay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoleTrader2CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoleTrader2City
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoleTrader2ProvinceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoleTrader2Province
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcountrySoleTrader2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcountrySoleTrader2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idHOLTypeSoleTrader2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidHOLTypeSoleTrader2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoleTrader2OccupiedSinceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoleTrader2OccupiedSince
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ididenttypeSoleTrader1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnididenttypeSoleTrader1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoleTrader1IdentNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoleTrader1IdentNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ididenttypeSoleTrader2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnididenttypeSoleTrader2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoleTrader2IdentNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoleTrader2IdentNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcontracttypeSoleTrader1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcontracttypeSoleTrader1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoleTrader1ContactValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoleTrader1ContactValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcontacttypeSoleTrader2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcontacttypeSoleTrader2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoleTrader2ContactValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoleTrader2ContactValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_titleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_genderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_gender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_yesnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_yesno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_civilstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_civilstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_psicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_psic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_annualmonthlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_annualmonthly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_currencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_currency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_occupstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_occupstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val_psocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval_psoc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryBirth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryNationalityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryNationality
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryID1IssueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryID1Issue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryID2IssueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryID2Issue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryID3IssueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryID3Issue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountrySoleTrader1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountrySoleTrader1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountrySoleTrader2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountrySoleTrader2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddressType1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddressType1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddressType2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddressType2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddressTypeSoleTrader1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddressTypeSoleTrader1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddressTypeSoleTrader2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddressTypeSoleTrader2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HOLTypeAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHOLTypeAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HOLTypeAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHOLTypeAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HOLTypeSoleTrader1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHOLTypeSoleTrader1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HOLTypeSoleTrader2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHOLTypeSoleTrader2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdentType1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentType1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdentType2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentType2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdentType3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentType3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdentTypeSoleTrader1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentTypeSoleTrader1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdentTypeSoleTrader2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentTypeSoleTrader2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDType1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDType1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDType2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDType2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDType3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDType3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactType1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactType1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactType2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactType2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactTypeSoleTrader1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactTypeSoleTrader1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactTypeSoleTrader2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactTypeSoleTrader2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As lanlafen_individualRow
            Get
                Return CType(Me.Rows(index),lanlafen_individualRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addcisa_individualRow(ByVal row As lanlafen_individualRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
