Partial Public Class DisplayIndividualDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_individualDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_individualRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addcisa_individualRow( _
                    ByVal idindividual As UInteger,  _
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
                    ByVal val_title As String,  _
                    ByVal val_gender As String,  _
                    ByVal val_yesno As String,  _
                    ByVal val_civilstatus As String,  _
                    ByVal val_psic As String,  _
                    ByVal val_annualmonthly As String,  _
                    ByVal val_currency As String,  _
                    ByVal val_occupstatus As String,  _
                    ByVal val_psoc As String,  _
                    ByVal CountryBirth As String,  _
                    ByVal CountryNationality As String,  _
                    ByVal CountryAddress1 As String,  _
                    ByVal CountryAddress2 As String,  _
                    ByVal CountryID1Issue As String,  _
                    ByVal CountryID2Issue As String,  _
                    ByVal CountryID3Issue As String,  _
                    ByVal CountrySoleTrader1 As String,  _
                    ByVal CountrySoleTrader2 As String,  _
                    ByVal AddressType1 As String,  _
                    ByVal AddressType2 As String,  _
                    ByVal AddressTypeSoleTrader1 As String,  _
                    ByVal AddressTypeSoleTrader2 As String,  _
                    ByVal HOLTypeAddress1 As String,  _
                    ByVal HOLTypeAddress2 As String,  _
                    ByVal HOLTypeSoleTrader1 As String,  _
                    ByVal HOLTypeSoleTrader2 As String,  _
                    ByVal IdentType1 As String,  _
                    ByVal IdentType2 As String,  _
                    ByVal IdentType3 As String,  _
                    ByVal IdentTypeSoleTrader1 As String,  _
                    ByVal IdentTypeSoleTrader2 As String,  _
                    ByVal IDType1 As String,  _
                    ByVal IDType2 As String,  _
                    ByVal IDType3 As String,  _
                    ByVal ContactType1 As String,  _
                    ByVal ContactType2 As String,  _
                    ByVal ContactTypeSoleTrader1 As String,  _
                    ByVal ContactTypeSoleTrader2 As String) As lanlafen_individualRow
            Dim rowcisa_individualRow = CType(Me.NewRow,lanlafen_individualRow)
            Dim columnValuesArray() As Object = New Object() {idindividual, idclient, RecordType, ProviderCode, BranchCode, SubjectReferenceDate, ProviderSubjectNo, idtitle, FirstName, LastName, MiddleName, SuffixName, NickName, PreviousLastName, idgender, DateOfBirth, PlaceOfBirth, idcountryBirth, idcountryNationality, idyesnoResident, idcivilstatus, NumDependants, NumCarsOwned, SpouseFirstName, SpouseLastName, SpouseMiddleName, MothersMaidenFirstName, MothersMaidenLastName, MothersMaidenMiddleName, FatherFirstName, FatherLastName, FatherMiddleName, FatherSuffixName, idaddress1type, Address1FullAddress, Address1StreetNo, Address1PostalCode, Address1Subdivision, Address1Barangay, Address1City, Address1Province, idcountryAddress1, idholtypeAddress1, Address1OccupiedSince, idaddress2type, Address2FullAddress, Address2StreetNo, Address2PostalCode, Address2Subdivision, Address2Barangay, Address2City, Address2Province, idcountryAddress2, idholtypeAddress2, Address2OccupiedSince, idIdent1Type1, Ident1Number, idIdentType2, Ident2Number, idIdentType3, Ident3Number, idIdType1, ID1Number, ID1IssueDate, idcountryID1Issue, ID1ExpDate, ID1IssuedBy, idIdType2, ID2Number, ID2IssueDate, idcountryID2Issue, ID2ExpDate, ID2IssuedBy, idIdType3, ID3Number, ID3IssueDate, idcountryID3Issue, ID3ExpDate, ID3IssuedBy, idcontacttype1, Contact1Value, idcontacttype2, Contact2Value, EmpCompanyName, EmployerTIN, EmpPhoneNo, idpsicEmployer, EmpGrossIncome, idannualmonthlyEmp, idcurrencyEmp, idoccupstatusEmp, EmpDateHiredFrom, EmpDateHiredTo, idpsocEmpOccupType, SoleTraderName, idaddresstypeSoleTrade1, SoleTrader1FullAddress, SoleTrader1StreetNo, SoleTrader1PostalCode, SoleTrader1Subdivision, SoleTrader1Barangay, SoleTrader1City, SoleTrader1Province, idcountrySoleTraderr1, idHOLTypeSoleTrader1, SoleTrader1OccupiedSince, idaddresstypeSoleTrader2, SoleTrader2FullAddress, SoleTrader2StreetNo, SoleTrader2PostalCode, SoleTrader2Subdivision, SoleTrader2Barangay, SoleTrader2City, SoleTrader2Province, idcountrySoleTrader2, idHOLTypeSoleTrader2, SoleTrader2OccupiedSince, ididenttypeSoleTrader1, SoleTrader1IdentNo, ididenttypeSoleTrader2, SoleTrader2IdentNo, idcontracttypeSoleTrader1, SoleTrader1ContactValue, idcontacttypeSoleTrader2, SoleTrader2ContactValue, val_title, val_gender, val_yesno, val_civilstatus, val_psic, val_annualmonthly, val_currency, val_occupstatus, val_psoc, CountryBirth, CountryNationality, CountryAddress1, CountryAddress2, CountryID1Issue, CountryID2Issue, CountryID3Issue, CountrySoleTrader1, CountrySoleTrader2, AddressType1, AddressType2, AddressTypeSoleTrader1, AddressTypeSoleTrader2, HOLTypeAddress1, HOLTypeAddress2, HOLTypeSoleTrader1, HOLTypeSoleTrader2, IdentType1, IdentType2, IdentType3, IdentTypeSoleTrader1, IdentTypeSoleTrader2, IDType1, IDType2, IDType3, ContactType1, ContactType2, ContactTypeSoleTrader1, ContactTypeSoleTrader2}
            rowcisa_individualRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcisa_individualRow)
            Return rowcisa_individualRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidindividual(ByVal idindividual As UInteger) As lanlafen_individualRow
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidindividual = MyBase.Columns("idindividual")
            Me.columnidclient = MyBase.Columns("idclient")
            Me.columnRecordType = MyBase.Columns("RecordType")
            Me.columnProviderCode = MyBase.Columns("ProviderCode")
            Me.columnBranchCode = MyBase.Columns("BranchCode")
            Me.columnSubjectReferenceDate = MyBase.Columns("SubjectReferenceDate")
            Me.columnProviderSubjectNo = MyBase.Columns("ProviderSubjectNo")
            Me.columnidtitle = MyBase.Columns("idtitle")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnMiddleName = MyBase.Columns("MiddleName")
            Me.columnSuffixName = MyBase.Columns("SuffixName")
            Me.columnNickName = MyBase.Columns("NickName")
            Me.columnPreviousLastName = MyBase.Columns("PreviousLastName")
            Me.columnidgender = MyBase.Columns("idgender")
            Me.columnDateOfBirth = MyBase.Columns("DateOfBirth")
            Me.columnPlaceOfBirth = MyBase.Columns("PlaceOfBirth")
            Me.columnidcountryBirth = MyBase.Columns("idcountryBirth")
            Me.columnidcountryNationality = MyBase.Columns("idcountryNationality")
            Me.columnidyesnoResident = MyBase.Columns("idyesnoResident")
            Me.columnidcivilstatus = MyBase.Columns("idcivilstatus")
            Me.columnNumDependants = MyBase.Columns("NumDependants")
            Me.columnNumCarsOwned = MyBase.Columns("NumCarsOwned")
            Me.columnSpouseFirstName = MyBase.Columns("SpouseFirstName")
            Me.columnSpouseLastName = MyBase.Columns("SpouseLastName")
            Me.columnSpouseMiddleName = MyBase.Columns("SpouseMiddleName")
            Me.columnMothersMaidenFirstName = MyBase.Columns("MothersMaidenFirstName")
            Me.columnMothersMaidenLastName = MyBase.Columns("MothersMaidenLastName")
            Me.columnMothersMaidenMiddleName = MyBase.Columns("MothersMaidenMiddleName")
            Me.columnFatherFirstName = MyBase.Columns("FatherFirstName")
            Me.columnFatherLastName = MyBase.Columns("FatherLastName")
            Me.columnFatherMiddleName = MyBase.Columns("FatherMiddleName")
            Me.columnFatherSuffixName = MyBase.Columns("FatherSuffixName")
            Me.columnidaddress1type = MyBase.Columns("idaddress1type")
            Me.columnAddress1FullAddress = MyBase.Columns("Address1FullAddress")
            Me.columnAddress1StreetNo = MyBase.Columns("Address1StreetNo")
            Me.columnAddress1PostalCode = MyBase.Columns("Address1PostalCode")
            Me.columnAddress1Subdivision = MyBase.Columns("Address1Subdivision")
            Me.columnAddress1Barangay = MyBase.Columns("Address1Barangay")
            Me.columnAddress1City = MyBase.Columns("Address1City")
            Me.columnAddress1Province = MyBase.Columns("Address1Province")
            Me.columnidcountryAddress1 = MyBase.Columns("idcountryAddress1")
            Me.columnidholtypeAddress1 = MyBase.Columns("idholtypeAddress1")
            Me.columnAddress1OccupiedSince = MyBase.Columns("Address1OccupiedSince")
            Me.columnidaddress2type = MyBase.Columns("idaddress2type")
            Me.columnAddress2FullAddress = MyBase.Columns("Address2FullAddress")
            Me.columnAddress2StreetNo = MyBase.Columns("Address2StreetNo")
            Me.columnAddress2PostalCode = MyBase.Columns("Address2PostalCode")
            Me.columnAddress2Subdivision = MyBase.Columns("Address2Subdivision")
            Me.columnAddress2Barangay = MyBase.Columns("Address2Barangay")
            Me.columnAddress2City = MyBase.Columns("Address2City")
            Me.columnAddress2Province = MyBase.Columns("Address2Province")
            Me.columnidcountryAddress2 = MyBase.Columns("idcountryAddress2")
            Me.columnidholtypeAddress2 = MyBase.Columns("idholtypeAddress2")
            Me.columnAddress2OccupiedSince = MyBase.Columns("Address2OccupiedSince")
            Me.columnidIdent1Type1 = MyBase.Columns("idIdent1Type1")
            Me.columnIdent1Number = MyBase.Columns("Ident1Number")
            Me.columnidIdentType2 = MyBase.Columns("idIdentType2")
            Me.columnIdent2Number = MyBase.Columns("Ident2Number")
            Me.columnidIdentType3 = MyBase.Columns("idIdentType3")
            Me.columnIdent3Number = MyBase.Columns("Ident3Number")
            Me.columnidIdType1 = MyBase.Columns("idIdType1")
            Me.columnID1Number = MyBase.Columns("ID1Number")
            Me.columnID1IssueDate = MyBase.Columns("ID1IssueDate")
            Me.columnidcountryID1Issue = MyBase.Columns("idcountryID1Issue")
            Me.columnID1ExpDate = MyBase.Columns("ID1ExpDate")
            Me.columnID1IssuedBy = MyBase.Columns("ID1IssuedBy")
            Me.columnidIdType2 = MyBase.Columns("idIdType2")
            Me.columnID2Number = MyBase.Columns("ID2Number")
            Me.columnID2IssueDate = MyBase.Columns("ID2IssueDate")
            Me.columnidcountryID2Issue = MyBase.Columns("idcountryID2Issue")
            Me.columnID2ExpDate = MyBase.Columns("ID2ExpDate")
            Me.columnID2IssuedBy = MyBase.Columns("ID2IssuedBy")
            Me.columnidIdType3 = MyBase.Columns("idIdType3")
            Me.columnID3Number = MyBase.Columns("ID3Number")
            Me.columnID3IssueDate = MyBase.Columns("ID3IssueDate")
            Me.columnidcountryID3Issue = MyBase.Columns("idcountryID3Issue")
            Me.columnID3ExpDate = MyBase.Columns("ID3ExpDate")
            Me.columnID3IssuedBy = MyBase.Columns("ID3IssuedBy")
            Me.columnidcontacttype1 = MyBase.Columns("idcontacttype1")
            Me.columnContact1Value = MyBase.Columns("Contact1Value")
            Me.columnidcontacttype2 = MyBase.Columns("idcontacttype2")
            Me.columnContact2Value = MyBase.Columns("Contact2Value")
            Me.columnEmpCompanyName = MyBase.Columns("EmpCompanyName")
            Me.columnEmployerTIN = MyBase.Columns("EmployerTIN")
            Me.columnEmpPhoneNo = MyBase.Columns("EmpPhoneNo")
            Me.columnidpsicEmployer = MyBase.Columns("idpsicEmployer")
            Me.columnEmpGrossIncome = MyBase.Columns("EmpGrossIncome")
            Me.columnidannualmonthlyEmp = MyBase.Columns("idannualmonthlyEmp")
            Me.columnidcurrencyEmp = MyBase.Columns("idcurrencyEmp")
            Me.columnidoccupstatusEmp = MyBase.Columns("idoccupstatusEmp")
            Me.columnEmpDateHiredFrom = MyBase.Columns("EmpDateHiredFrom")
            Me.columnEmpDateHiredTo = MyBase.Columns("EmpDateHiredTo")
            Me.columnidpsocEmpOccupType = MyBase.Columns("idpsocEmpOccupType")
            Me.columnSoleTraderName = MyBase.Columns("SoleTraderName")
            Me.columnidaddresstypeSoleTrade1 = MyBase.Columns("idaddresstypeSoleTrade1")
            Me.columnSoleTrader1FullAddress = MyBase.Columns("SoleTrader1FullAddress")
            Me.columnSoleTrader1StreetNo = MyBase.Columns("SoleTrader1StreetNo")
            Me.columnSoleTrader1PostalCode = MyBase.Columns("SoleTrader1PostalCode")
            Me.columnSoleTrader1Subdivision = MyBase.Columns("SoleTrader1Subdivision")
            Me.columnSoleTrader1Barangay = MyBase.Columns("SoleTrader1Barangay")
            Me.columnSoleTrader1City = MyBase.Columns("SoleTrader1City")
            Me.columnSoleTrader1Province = MyBase.Columns("SoleTrader1Province")
            Me.columnidcountrySoleTraderr1 = MyBase.Columns("idcountrySoleTraderr1")
            Me.columnidHOLTypeSoleTrader1 = MyBase.Columns("idHOLTypeSoleTrader1")
            Me.columnSoleTrader1OccupiedSince = MyBase.Columns("SoleTrader1OccupiedSince")
            Me.columnidaddresstypeSoleTrader2 = MyBase.Columns("idaddresstypeSoleTrader2")
            Me.columnSoleTrader2FullAddress = MyBase.Columns("SoleTrader2FullAddress")
            Me.columnSoleTrader2StreetNo = MyBase.Columns("SoleTrader2StreetNo")
            Me.columnSoleTrader2PostalCode = MyBase.Columns("SoleTrader2PostalCode")
            Me.columnSoleTrader2Subdivision = MyBase.Columns("SoleTrader2Subdivision")
            Me.columnSoleTrader2Barangay = MyBase.Columns("SoleTrader2Barangay")
            Me.columnSoleTrader2City = MyBase.Columns("SoleTrader2City")
            Me.columnSoleTrader2Province = MyBase.Columns("SoleTrader2Province")
            Me.columnidcountrySoleTrader2 = MyBase.Columns("idcountrySoleTrader2")
            Me.columnidHOLTypeSoleTrader2 = MyBase.Columns("idHOLTypeSoleTrader2")
            Me.columnSoleTrader2OccupiedSince = MyBase.Columns("SoleTrader2OccupiedSince")
            Me.columnididenttypeSoleTrader1 = MyBase.Columns("ididenttypeSoleTrader1")
            Me.columnSoleTrader1IdentNo = MyBase.Columns("SoleTrader1IdentNo")
            Me.columnididenttypeSoleTrader2 = MyBase.Columns("ididenttypeSoleTrader2")
            Me.columnSoleTrader2IdentNo = MyBase.Columns("SoleTrader2IdentNo")
            Me.columnidcontracttypeSoleTrader1 = MyBase.Columns("idcontracttypeSoleTrader1")
            Me.columnSoleTrader1ContactValue = MyBase.Columns("SoleTrader1ContactValue")
            Me.columnidcontacttypeSoleTrader2 = MyBase.Columns("idcontacttypeSoleTrader2")
            Me.columnSoleTrader2ContactValue = MyBase.Columns("SoleTrader2ContactValue")
            Me.columnval_title = MyBase.Columns("val_title")
            Me.columnval_gender = MyBase.Columns("val_gender")
            Me.columnval_yesno = MyBase.Columns("val_yesno")
            Me.columnval_civilstatus = MyBase.Columns("val_civilstatus")
            Me.columnval_psic = MyBase.Columns("val_psic")
            Me.columnval_annualmonthly = MyBase.Columns("val_annualmonthly")
            Me.columnval_currency = MyBase.Columns("val_currency")
            Me.columnval_occupstatus = MyBase.Columns("val_occupstatus")
            Me.columnval_psoc = MyBase.Columns("val_psoc")
            Me.columnCountryBirth = MyBase.Columns("CountryBirth")
            Me.columnCountryNationality = MyBase.Columns("CountryNationality")
            Me.columnCountryAddress1 = MyBase.Columns("CountryAddress1")
            Me.columnCountryAddress2 = MyBase.Columns("CountryAddress2")
            Me.columnCountryID1Issue = MyBase.Columns("CountryID1Issue")
            Me.columnCountryID2Issue = MyBase.Columns("CountryID2Issue")
            Me.columnCountryID3Issue = MyBase.Columns("CountryID3Issue")
            Me.columnCountrySoleTrader1 = MyBase.Columns("CountrySoleTrader1")
            Me.columnCountrySoleTrader2 = MyBase.Columns("CountrySoleTrader2")
            Me.columnAddressType1 = MyBase.Columns("AddressType1")
            Me.columnAddressType2 = MyBase.Columns("AddressType2")
            Me.columnAddressTypeSoleTrader1 = MyBase.Columns("AddressTypeSoleTrader1")
            Me.columnAddressTypeSoleTrader2 = MyBase.Columns("AddressTypeSoleTrader2")
            Me.columnHOLTypeAddress1 = MyBase.Columns("HOLTypeAddress1")
            Me.columnHOLTypeAddress2 = MyBase.Columns("HOLTypeAddress2")
            Me.columnHOLTypeSoleTrader1 = MyBase.Columns("HOLTypeSoleTrader1")
            Me.columnHOLTypeSoleTrader2 = MyBase.Columns("HOLTypeSoleTrader2")
            Me.columnIdentType1 = MyBase.Columns("IdentType1")
            Me.columnIdentType2 = MyBase.Columns("IdentType2")
            Me.columnIdentType3 = MyBase.Columns("IdentType3")
            Me.columnIdentTypeSoleTrader1 = MyBase.Columns("IdentTypeSoleTrader1")
            Me.columnIdentTypeSoleTrader2 = MyBase.Columns("IdentTypeSoleTrader2")
            Me.columnIDType1 = MyBase.Columns("IDType1")
            Me.columnIDType2 = MyBase.Columns("IDType2")
            Me.columnIDType3 = MyBase.Columns("IDType3")
            Me.columnContactType1 = MyBase.Columns("ContactType1")
            Me.columnContactType2 = MyBase.Columns("ContactType2")
            Me.columnContactTypeSoleTrader1 = MyBase.Columns("ContactTypeSoleTrader1")
            Me.columnContactTypeSoleTrader2 = MyBase.Columns("ContactTypeSoleTrader2")
        End Sub
        
    End Class
    
End Class
