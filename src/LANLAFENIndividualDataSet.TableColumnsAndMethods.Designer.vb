Option Strict Off
Option Explicit On

Partial Public Class LANLAFENIndividualDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_individualDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_individualRow)
        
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
        Public ReadOnly Property idindividual1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnidindividual1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_titleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_genderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_gender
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
        Public ReadOnly Property desc_yesnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_yesno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property desc_civilstatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesc_civilstatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Address1TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HOLTypeAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHOLTypeAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddressType2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddressType2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HOLTypeAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHOLTypeAddress2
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcisa_individualRow( _
                    ByVal idclient As UInteger,  _
                    ByVal RecordType As String,  _
                    ByVal ProviderCode As String,  _
                    ByVal BranchCode As String,  _
                    ByVal SubjectReferenceDate As Date,  _
                    ByVal ProviderSubjectNo As String,  _
                    ByVal idtitle As UInteger,  _
                    ByVal FirstName As String,  _
                    ByVal LastName As String,  _
                    ByVal MiddleName As String,  _
                    ByVal SuffixName As String,  _
                    ByVal NickName As String,  _
                    ByVal PreviousLastName As String,  _
                    ByVal idgender As UInteger,  _
                    ByVal DateOfBirth As Date,  _
                    ByVal PlaceOfBirth As String,  _
                    ByVal idcountryBirth As UInteger,  _
                    ByVal idcountryNationality As UInteger,  _
                    ByVal idyesnoResident As UInteger,  _
                    ByVal idcivilstatus As UInteger,  _
                    ByVal NumDependants As UInteger,  _
                    ByVal NumCarsOwned As UInteger,  _
                    ByVal SpouseFirstName As String,  _
                    ByVal SpouseLastName As String,  _
                    ByVal SpouseMiddleName As String,  _
                    ByVal MothersMaidenFirstName As String,  _
                    ByVal MothersMaidenLastName As String,  _
                    ByVal MothersMaidenMiddleName As String,  _
                    ByVal FatherFirstName As String,  _
                    ByVal FatherLastName As String,  _
                    ByVal FatherMiddleName As String,  _
                    ByVal FatherSuffixName As String,  _
                    ByVal idaddress1type As UInteger,  _
                    ByVal Address1FullAddress As String,  _
                    ByVal Address1StreetNo As String,  _
                    ByVal Address1PostalCode As String,  _
                    ByVal Address1Subdivision As String,  _
                    ByVal Address1Barangay As String,  _
                    ByVal Address1City As String,  _
                    ByVal Address1Province As String,  _
                    ByVal idcountryAddress1 As UInteger,  _
                    ByVal idholtypeAddress1 As UInteger,  _
                    ByVal Address1OccupiedSince As Date,  _
                    ByVal idaddress2type As UInteger,  _
                    ByVal Address2FullAddress As String,  _
                    ByVal Address2StreetNo As String,  _
                    ByVal Address2PostalCode As String,  _
                    ByVal Address2Subdivision As String,  _
                    ByVal Address2Barangay As String,  _
                    ByVal Address2City As String,  _
                    ByVal Address2Province As String,  _
                    ByVal idcountryAddress2 As UInteger,  _
                    ByVal idholtypeAddress2 As UInteger,  _
                    ByVal Address2OccupiedSince As Date,  _
                    ByVal idIdent1Type1 As UInteger,  _
                    ByVal Ident1Number As String,  _
                    ByVal idIdentType2 As UInteger,  _
                    ByVal Ident2Number As String,  _
                    ByVal idIdentType3 As UInteger,  _
                    ByVal Ident3Number As String,  _
                    ByVal idIdType1 As UInteger,  _
                    ByVal ID1Number As String,  _
                    ByVal ID1IssueDate As Date,  _
                    ByVal idcountryID1Issue As UInteger,  _
                    ByVal ID1ExpDate As Date,  _
                    ByVal ID1IssuedBy As String,  _
                    ByVal idIdType2 As UInteger,  _
                    ByVal ID2Number As String,  _
                    ByVal ID2IssueDate As Date,  _
                    ByVal idcountryID2Issue As UInteger,  _
                    ByVal ID2ExpDate As Date,  _
                    ByVal ID2IssuedBy As String,  _
                    ByVal idIdType3 As UInteger,  _
                    ByVal ID3Number As String,  _
                    ByVal ID3IssueDate As Date,  _
                    ByVal idcountryID3Issue As UInteger,  _
                    ByVal ID3ExpDate As Date,  _
                    ByVal ID3IssuedBy As String,  _
                    ByVal idcontacttype1 As UInteger,  _
                    ByVal Contact1Value As String,  _
                    ByVal idcontacttype2 As UInteger,  _
                    ByVal Contact2Value As String,  _
                    ByVal EmpCompanyName As String,  _
                    ByVal EmployerTIN As String,  _
                    ByVal EmpPhoneNo As String,  _
                    ByVal idpsicEmployer As UInteger,  _
                    ByVal EmpGrossIncome As String,  _
                    ByVal idannualmonthlyEmp As UInteger,  _
                    ByVal idcurrencyEmp As UInteger,  _
                    ByVal idoccupstatusEmp As UInteger,  _
                    ByVal EmpDateHiredFrom As Date,  _
                    ByVal EmpDateHiredTo As Date,  _
                    ByVal idpsocEmpOccupType As UInteger,  _
                    ByVal SoleTraderName As String,  _
                    ByVal idaddresstypeSoleTrade1 As UInteger,  _
                    ByVal SoleTrader1FullAddress As String,  _
                    ByVal SoleTrader1StreetNo As String,  _
                    ByVal SoleTrader1PostalCode As String,  _
                    ByVal SoleTrader1Subdivision As String,  _
                    ByVal SoleTrader1Barangay As String,  _
                    ByVal SoleTrader1City As String,  _
                    ByVal SoleTrader1Province As String,  _
                    ByVal idcountrySoleTraderr1 As UInteger,  _
                    ByVal idHOLTypeSoleTrader1 As UInteger,  _
                    ByVal SoleTrader1OccupiedSince As Date,  _
                    ByVal idaddresstypeSoleTrader2 As UInteger,  _
                    ByVal SoleTrader2FullAddress As String,  _
                    ByVal SoleTrader2StreetNo As String,  _
                    ByVal SoleTrader2PostalCode As String,  _
                    ByVal SoleTrader2Subdivision As String,  _
                    ByVal SoleTrader2Barangay As String,  _
                    ByVal SoleTrader2City As String,  _
                    ByVal SoleTrader2Province As String,  _
                    ByVal idcountrySoleTrader2 As UInteger,  _
                    ByVal idHOLTypeSoleTrader2 As UInteger,  _
                    ByVal SoleTrader2OccupiedSince As Date,  _
                    ByVal ididenttypeSoleTrader1 As UInteger,  _
                    ByVal SoleTrader1IdentNo As String,  _
                    ByVal ididenttypeSoleTrader2 As UInteger,  _
                    ByVal SoleTrader2IdentNo As String,  _
                    ByVal idcontracttypeSoleTrader1 As UInteger,  _
                    ByVal SoleTrader1ContactValue As String,  _
                    ByVal idcontacttypeSoleTrader2 As UInteger,  _
                    ByVal SoleTrader2ContactValue As String,  _
                    ByVal idindividual1 As UInteger,  _
                    ByVal desc_title As String,  _
                    ByVal desc_gender As String,  _
                    ByVal CountryBirth As String,  _
                    ByVal CountryNationality As String,  _
                    ByVal desc_yesno As String,  _
                    ByVal desc_civilstatus As String,  _
                    ByVal Address1Type As String,  _
                    ByVal CountryAddress1 As String,  _
                    ByVal HOLTypeAddress1 As String,  _
                    ByVal AddressType2 As String,  _
                    ByVal CountryAddress2 As String,  _
                    ByVal HOLTypeAddress2 As String,  _
                    ByVal IdentType1 As String,  _
                    ByVal IdentType2 As String,  _
                    ByVal IdentType3 As String,  _
                    ByVal IDType1 As String,  _
                    ByVal IDType2 As String,  _
                    ByVal IDType3 As String,  _
                    ByVal CountryID1Issue As String,  _
                    ByVal CountryID2Issue As String,  _
                    ByVal CountryID3Issue As String,  _
                    ByVal ContactType1 As String,  _
                    ByVal ContactType2 As String) As lanlafen_individualRow
            Dim rowcisa_individualRow As lanlafen_individualRow = CType(Me.NewRow,lanlafen_individualRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idclient, RecordType, ProviderCode, BranchCode, SubjectReferenceDate, ProviderSubjectNo, idtitle, FirstName, LastName, MiddleName, SuffixName, NickName, PreviousLastName, idgender, DateOfBirth, PlaceOfBirth, idcountryBirth, idcountryNationality, idyesnoResident, idcivilstatus, NumDependants, NumCarsOwned, SpouseFirstName, SpouseLastName, SpouseMiddleName, MothersMaidenFirstName, MothersMaidenLastName, MothersMaidenMiddleName, FatherFirstName, FatherLastName, FatherMiddleName, FatherSuffixName, idaddress1type, Address1FullAddress, Address1StreetNo, Address1PostalCode, Address1Subdivision, Address1Barangay, Address1City, Address1Province, idcountryAddress1, idholtypeAddress1, Address1OccupiedSince, idaddress2type, Address2FullAddress, Address2StreetNo, Address2PostalCode, Address2Subdivision, Address2Barangay, Address2City, Address2Province, idcountryAddress2, idholtypeAddress2, Address2OccupiedSince, idIdent1Type1, Ident1Number, idIdentType2, Ident2Number, idIdentType3, Ident3Number, idIdType1, ID1Number, ID1IssueDate, idcountryID1Issue, ID1ExpDate, ID1IssuedBy, idIdType2, ID2Number, ID2IssueDate, idcountryID2Issue, ID2ExpDate, ID2IssuedBy, idIdType3, ID3Number, ID3IssueDate, idcountryID3Issue, ID3ExpDate, ID3IssuedBy, idcontacttype1, Contact1Value, idcontacttype2, Contact2Value, EmpCompanyName, EmployerTIN, EmpPhoneNo, idpsicEmployer, EmpGrossIncome, idannualmonthlyEmp, idcurrencyEmp, idoccupstatusEmp, EmpDateHiredFrom, EmpDateHiredTo, idpsocEmpOccupType, SoleTraderName, idaddresstypeSoleTrade1, SoleTrader1FullAddress, SoleTrader1StreetNo, SoleTrader1PostalCode, SoleTrader1Subdivision, SoleTrader1Barangay, SoleTrader1City, SoleTrader1Province, idcountrySoleTraderr1, idHOLTypeSoleTrader1, SoleTrader1OccupiedSince, idaddresstypeSoleTrader2, SoleTrader2FullAddress, SoleTrader2StreetNo, SoleTrader2PostalCode, SoleTrader2Subdivision, SoleTrader2Barangay, SoleTrader2City, SoleTrader2Province, idcountrySoleTrader2, idHOLTypeSoleTrader2, SoleTrader2OccupiedSince, ididenttypeSoleTrader1, SoleTrader1IdentNo, ididenttypeSoleTrader2, SoleTrader2IdentNo, idcontracttypeSoleTrader1, SoleTrader1ContactValue, idcontacttypeSoleTrader2, SoleTrader2ContactValue, idindividual1, desc_title, desc_gender, CountryBirth, CountryNationality, desc_yesno, desc_civilstatus, Address1Type, CountryAddress1, HOLTypeAddress1, AddressType2, CountryAddress2, HOLTypeAddress2, IdentType1, IdentType2, IdentType3, IDType1, IDType2, IDType3, CountryID1Issue, CountryID2Issue, CountryID3Issue, ContactType1, ContactType2}
            rowcisa_individualRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcisa_individualRow)
            Return rowcisa_individualRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidindividual(ByVal idindividual As Integer) As lanlafen_individualRow
            Return CType(Me.Rows.Find(New Object() {idindividual}),lanlafen_individualRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As lanlafen_individualDataTable = CType(MyBase.Clone,lanlafen_individualDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New lanlafen_individualDataTable()
        End Function
        
    End Class
    
End Class
