Option Strict Off
Option Explicit On

Partial Public Class IndividualDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_individualDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_individualRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidindividual = New Global.System.Data.DataColumn("idindividual", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidindividual)
            Me.columnidclient = New Global.System.Data.DataColumn("idclient", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidclient)
            Me.columnRecordType = New Global.System.Data.DataColumn("RecordType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordType)
            Me.columnProviderCode = New Global.System.Data.DataColumn("ProviderCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProviderCode)
            Me.columnBranchCode = New Global.System.Data.DataColumn("BranchCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranchCode)
            Me.columnSubjectReferenceDate = New Global.System.Data.DataColumn("SubjectReferenceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubjectReferenceDate)
            Me.columnProviderSubjectNo = New Global.System.Data.DataColumn("ProviderSubjectNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProviderSubjectNo)
            Me.columnidtitle = New Global.System.Data.DataColumn("idtitle", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidtitle)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnMiddleName = New Global.System.Data.DataColumn("MiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiddleName)
            Me.columnSuffixName = New Global.System.Data.DataColumn("SuffixName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuffixName)
            Me.columnNickName = New Global.System.Data.DataColumn("NickName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNickName)
            Me.columnPreviousLastName = New Global.System.Data.DataColumn("PreviousLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousLastName)
            Me.columnidgender = New Global.System.Data.DataColumn("idgender", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidgender)
            Me.columnDateOfBirth = New Global.System.Data.DataColumn("DateOfBirth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOfBirth)
            Me.columnPlaceOfBirth = New Global.System.Data.DataColumn("PlaceOfBirth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceOfBirth)
            Me.columnidcountryBirth = New Global.System.Data.DataColumn("idcountryBirth", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcountryBirth)
            Me.columnidcountryNationality = New Global.System.Data.DataColumn("idcountryNationality", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcountryNationality)
            Me.columnidyesnoResident = New Global.System.Data.DataColumn("idyesnoResident", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidyesnoResident)
            Me.columnidcivilstatus = New Global.System.Data.DataColumn("idcivilstatus", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcivilstatus)
            Me.columnNumDependants = New Global.System.Data.DataColumn("NumDependants", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumDependants)
            Me.columnNumCarsOwned = New Global.System.Data.DataColumn("NumCarsOwned", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumCarsOwned)
            Me.columnSpouseFirstName = New Global.System.Data.DataColumn("SpouseFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpouseFirstName)
            Me.columnSpouseLastName = New Global.System.Data.DataColumn("SpouseLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpouseLastName)
            Me.columnSpouseMiddleName = New Global.System.Data.DataColumn("SpouseMiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpouseMiddleName)
            Me.columnMothersMaidenFirstName = New Global.System.Data.DataColumn("MothersMaidenFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMothersMaidenFirstName)
            Me.columnMothersMaidenLastName = New Global.System.Data.DataColumn("MothersMaidenLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMothersMaidenLastName)
            Me.columnMothersMaidenMiddleName = New Global.System.Data.DataColumn("MothersMaidenMiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMothersMaidenMiddleName)
            Me.columnFatherFirstName = New Global.System.Data.DataColumn("FatherFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatherFirstName)
            Me.columnFatherLastName = New Global.System.Data.DataColumn("FatherLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatherLastName)
            Me.columnFatherMiddleName = New Global.System.Data.DataColumn("FatherMiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatherMiddleName)
            Me.columnFatherSuffixName = New Global.System.Data.DataColumn("FatherSuffixName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatherSuffixName)
            Me.columnidaddress1type = New Global.System.Data.DataColumn("idaddress1type", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidaddress1type)
            Me.columnAddress1FullAddress = New Global.System.Data.DataColumn("Address1FullAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1FullAddress)
            Me.columnAddress1StreetNo = New Global.System.Data.DataColumn("Address1StreetNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1StreetNo)
            Me.columnAddress1PostalCode = New Global.System.Data.DataColumn("Address1PostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1PostalCode)
            Me.columnAddress1Subdivision = New Global.System.Data.DataColumn("Address1Subdivision", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1Subdivision)
            Me.columnAddress1Barangay = New Global.System.Data.DataColumn("Address1Barangay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1Barangay)
            Me.columnAddress1City = New Global.System.Data.DataColumn("Address1City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1City)
            Me.columnAddress1Province = New Global.System.Data.DataColumn("Address1Province", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1Province)
            Me.columnidcountryAddress1 = New Global.System.Data.DataColumn("idcountryAddress1", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcountryAddress1)
            Me.columnidholtypeAddress1 = New Global.System.Data.DataColumn("idholtypeAddress1", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidholtypeAddress1)
            Me.columnAddress1OccupiedSince = New Global.System.Data.DataColumn("Address1OccupiedSince", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1OccupiedSince)
            Me.columnidaddress2type = New Global.System.Data.DataColumn("idaddress2type", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidaddress2type)
            Me.columnAddress2FullAddress = New Global.System.Data.DataColumn("Address2FullAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2FullAddress)
            Me.columnAddress2StreetNo = New Global.System.Data.DataColumn("Address2StreetNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2StreetNo)
            Me.columnAddress2PostalCode = New Global.System.Data.DataColumn("Address2PostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2PostalCode)
            Me.columnAddress2Subdivision = New Global.System.Data.DataColumn("Address2Subdivision", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2Subdivision)
            Me.columnAddress2Barangay = New Global.System.Data.DataColumn("Address2Barangay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2Barangay)
            Me.columnAddress2City = New Global.System.Data.DataColumn("Address2City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2City)
            Me.columnAddress2Province = New Global.System.Data.DataColumn("Address2Province", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2Province)
            Me.columnidcountryAddress2 = New Global.System.Data.DataColumn("idcountryAddress2", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcountryAddress2)
            Me.columnidholtypeAddress2 = New Global.System.Data.DataColumn("idholtypeAddress2", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidholtypeAddress2)
            Me.columnAddress2OccupiedSince = New Global.System.Data.DataColumn("Address2OccupiedSince", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2OccupiedSince)
            Me.columnidIdent1Type1 = New Global.System.Data.DataColumn("idIdent1Type1", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidIdent1Type1)
            Me.columnIdent1Number = New Global.System.Data.DataColumn("Ident1Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdent1Number)
            Me.columnidIdentType2 = New Global.System.Data.DataColumn("idIdentType2", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidIdentType2)
            Me.columnIdent2Number = New Global.System.Data.DataColumn("Ident2Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdent2Number)
            Me.columnidIdentType3 = New Global.System.Data.DataColumn("idIdentType3", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidIdentType3)
            Me.columnIdent3Number = New Global.System.Data.DataColumn("Ident3Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdent3Number)
            Me.columnidIdType1 = New Global.System.Data.DataColumn("idIdType1", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidIdType1)
            Me.columnID1Number = New Global.System.Data.DataColumn("ID1Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID1Number)
            Me.columnID1IssueDate = New Global.System.Data.DataColumn("ID1IssueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID1IssueDate)
            Me.columnidcountryID1Issue = New Global.System.Data.DataColumn("idcountryID1Issue", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcountryID1Issue)
            Me.columnID1ExpDate = New Global.System.Data.DataColumn("ID1ExpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID1ExpDate)
            Me.columnID1IssuedBy = New Global.System.Data.DataColumn("ID1IssuedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID1IssuedBy)
            Me.columnidIdType2 = New Global.System.Data.DataColumn("idIdType2", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidIdType2)
            Me.columnID2Number = New Global.System.Data.DataColumn("ID2Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID2Number)
            Me.columnID2IssueDate = New Global.System.Data.DataColumn("ID2IssueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID2IssueDate)
            Me.columnidcountryID2Issue = New Global.System.Data.DataColumn("idcountryID2Issue", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcountryID2Issue)
            Me.columnID2ExpDate = New Global.System.Data.DataColumn("ID2ExpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID2ExpDate)
            Me.columnID2IssuedBy = New Global.System.Data.DataColumn("ID2IssuedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID2IssuedBy)
            Me.columnidIdType3 = New Global.System.Data.DataColumn("idIdType3", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidIdType3)
            Me.columnID3Number = New Global.System.Data.DataColumn("ID3Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID3Number)
            Me.columnID3IssueDate = New Global.System.Data.DataColumn("ID3IssueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID3IssueDate)
            Me.columnidcountryID3Issue = New Global.System.Data.DataColumn("idcountryID3Issue", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcountryID3Issue)
            Me.columnID3ExpDate = New Global.System.Data.DataColumn("ID3ExpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID3ExpDate)
            Me.columnID3IssuedBy = New Global.System.Data.DataColumn("ID3IssuedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID3IssuedBy)
            Me.columnidcontacttype1 = New Global.System.Data.DataColumn("idcontacttype1", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcontacttype1)
            Me.columnContact1Value = New Global.System.Data.DataColumn("Contact1Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact1Value)
            Me.columnidcontacttype2 = New Global.System.Data.DataColumn("idcontacttype2", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcontacttype2)
            Me.columnContact2Value = New Global.System.Data.DataColumn("Contact2Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact2Value)
            Me.columnEmpCompanyName = New Global.System.Data.DataColumn("EmpCompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpCompanyName)
            Me.columnEmployerTIN = New Global.System.Data.DataColumn("EmployerTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployerTIN)
            Me.columnEmpPhoneNo = New Global.System.Data.DataColumn("EmpPhoneNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpPhoneNo)
            Me.columnidpsicEmployer = New Global.System.Data.DataColumn("idpsicEmployer", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidpsicEmployer)
            Me.columnEmpGrossIncome = New Global.System.Data.DataColumn("EmpGrossIncome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpGrossIncome)
            Me.columnidannualmonthlyEmp = New Global.System.Data.DataColumn("idannualmonthlyEmp", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidannualmonthlyEmp)
            Me.columnidcurrencyEmp = New Global.System.Data.DataColumn("idcurrencyEmp", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcurrencyEmp)
            Me.columnidoccupstatusEmp = New Global.System.Data.DataColumn("idoccupstatusEmp", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidoccupstatusEmp)
            Me.columnEmpDateHiredFrom = New Global.System.Data.DataColumn("EmpDateHiredFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpDateHiredFrom)
            Me.columnEmpDateHiredTo = New Global.System.Data.DataColumn("EmpDateHiredTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpDateHiredTo)
            Me.columnidpsocEmpOccupType = New Global.System.Data.DataColumn("idpsocEmpOccupType", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidpsocEmpOccupType)
            Me.columnSoleTraderName = New Global.System.Data.DataColumn("SoleTraderName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoleTraderName)
            Me.columnidaddresstypeSoleTrade1 = New Global.System.Data.DataColumn("idaddresstypeSoleTrade1", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidaddresstypeSoleTrade1)
            Me.columnSoleTrader1FullAddress = New Global.System.Data.DataColumn("SoleTrader1FullAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoleTrader1FullAddress)
            Me.columnSoleTrader1StreetNo = New Global.System.Data.DataColumn("SoleTrader1StreetNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoleTrader1StreetNo)
            Me.columnSoleTrader1PostalCode = New Global.System.Data.DataColumn("SoleTrader1PostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoleTrader1PostalCode)
            Me.columnSoleTrader1Subdivision = New Global.System.Data.DataColumn("SoleTrader1Subdivision", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoleTrader1Subdivision)
            Me.columnSoleTrader1Barangay = New Global.System.Data.DataColumn("SoleTrader1Barangay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoleTrader1Barangay)
            Me.columnSoleTrader1City = New Global.System.Data.DataColumn("SoleTrader1City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoleTrader1City)
            Me.columnSoleTrader1Province = New Global.System.Data.DataColumn("SoleTrader1Province", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoleTrader1Province)
            Me.columnidcountrySoleTraderr1 = New Global.System.Data.DataColumn("idcountrySoleTraderr1", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcountrySoleTraderr1)
            Me.columnidHOLTypeSoleTrader1 = New Global.System.Data.DataColumn("idHOLTypeSoleTrader1", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidHOLTypeSoleTrader1)
            Me.columnSoleTrader1OccupiedSince = New Global.System.Data.DataColumn("SoleTrader1OccupiedSince", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoleTrader1OccupiedSince)
            Me.columnidaddresstypeSoleTrader2 = New Global.System.Data.DataColumn("idaddresstypeSoleTrader2", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidaddresstypeSoleTrader2)
            Me.columnSoleTrader2FullAddress = New Global.System.Data.DataColumn("SoleTrader2FullAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoleTrader2FullAddress)
            Me.columnSoleTrader2StreetNo = New Global.System.Data.DataColumn("SoleTrader2StreetNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoleTrader2StreetNo)
            Me.columnSoleTrader2PostalCode = New Global.System.Data.DataColumn("SoleTrader2PostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoleTrader2PostalCode)
            Me.columnSoleTrader2Subdivision = New Global.System.Data.DataColumn("SoleTrader2Subdivision", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoleTrader2Subdivision)
            Me.columnSoleTrader2Barangay = New Global.System.Data.DataColumn("SoleTrader2Barangay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoleTrader2Barangay)
            Me.columnSoleTrader2City = New Global.System.Data.DataColumn("SoleTrader2City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoleTrader2City)
            Me.columnSoleTrader2Province = New Global.System.Data.DataColumn("SoleTrader2Province", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoleTrader2Province)
            Me.columnidcountrySoleTrader2 = New Global.System.Data.DataColumn("idcountrySoleTrader2", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcountrySoleTrader2)
            Me.columnidHOLTypeSoleTrader2 = New Global.System.Data.DataColumn("idHOLTypeSoleTrader2", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidHOLTypeSoleTrader2)
            Me.columnSoleTrader2OccupiedSince = New Global.System.Data.DataColumn("SoleTrader2OccupiedSince", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoleTrader2OccupiedSince)
            Me.columnididenttypeSoleTrader1 = New Global.System.Data.DataColumn("ididenttypeSoleTrader1", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnididenttypeSoleTrader1)
            Me.columnSoleTrader1IdentNo = New Global.System.Data.DataColumn("SoleTrader1IdentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoleTrader1IdentNo)
            Me.columnididenttypeSoleTrader2 = New Global.System.Data.DataColumn("ididenttypeSoleTrader2", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnididenttypeSoleTrader2)
            Me.columnSoleTrader2IdentNo = New Global.System.Data.DataColumn("SoleTrader2IdentNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoleTrader2IdentNo)
            Me.columnidcontracttypeSoleTrader1 = New Global.System.Data.DataColumn("idcontracttypeSoleTrader1", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcontracttypeSoleTrader1)
            Me.columnSoleTrader1ContactValue = New Global.System.Data.DataColumn("SoleTrader1ContactValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoleTrader1ContactValue)
            Me.columnidcontacttypeSoleTrader2 = New Global.System.Data.DataColumn("idcontacttypeSoleTrader2", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcontacttypeSoleTrader2)
            Me.columnSoleTrader2ContactValue = New Global.System.Data.DataColumn("SoleTrader2ContactValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoleTrader2ContactValue)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidindividual}, true))
            Me.columnidindividual.AutoIncrement = true
            Me.columnidindividual.AllowDBNull = false
            Me.columnidindividual.ReadOnly = true
            Me.columnidindividual.Unique = true
            Me.columnRecordType.MaxLength = 2
            Me.columnProviderCode.MaxLength = 8
            Me.columnBranchCode.MaxLength = 5
            Me.columnProviderSubjectNo.MaxLength = 38
            Me.columnFirstName.MaxLength = 70
            Me.columnLastName.MaxLength = 70
            Me.columnMiddleName.MaxLength = 70
            Me.columnSuffixName.MaxLength = 40
            Me.columnNickName.MaxLength = 40
            Me.columnPreviousLastName.MaxLength = 70
            Me.columnPlaceOfBirth.MaxLength = 100
            Me.columnSpouseFirstName.MaxLength = 70
            Me.columnSpouseLastName.MaxLength = 70
            Me.columnSpouseMiddleName.MaxLength = 70
            Me.columnMothersMaidenFirstName.MaxLength = 70
            Me.columnMothersMaidenLastName.MaxLength = 70
            Me.columnMothersMaidenMiddleName.MaxLength = 70
            Me.columnFatherFirstName.MaxLength = 70
            Me.columnFatherLastName.MaxLength = 70
            Me.columnFatherMiddleName.MaxLength = 70
            Me.columnFatherSuffixName.MaxLength = 40
            Me.columnAddress1FullAddress.MaxLength = 400
            Me.columnAddress1StreetNo.MaxLength = 100
            Me.columnAddress1PostalCode.MaxLength = 4
            Me.columnAddress1Subdivision.MaxLength = 100
            Me.columnAddress1Barangay.MaxLength = 60
            Me.columnAddress1City.MaxLength = 50
            Me.columnAddress1Province.MaxLength = 50
            Me.columnAddress2FullAddress.MaxLength = 400
            Me.columnAddress2StreetNo.MaxLength = 100
            Me.columnAddress2PostalCode.MaxLength = 4
            Me.columnAddress2Subdivision.MaxLength = 100
            Me.columnAddress2Barangay.MaxLength = 60
            Me.columnAddress2City.MaxLength = 50
            Me.columnAddress2Province.MaxLength = 50
            Me.columnIdent1Number.MaxLength = 20
            Me.columnIdent2Number.MaxLength = 20
            Me.columnIdent3Number.MaxLength = 20
            Me.columnID1Number.MaxLength = 20
            Me.columnID1IssuedBy.MaxLength = 250
            Me.columnID2Number.MaxLength = 20
            Me.columnID2IssuedBy.MaxLength = 250
            Me.columnID3Number.MaxLength = 20
            Me.columnID3IssuedBy.MaxLength = 250
            Me.columnContact1Value.MaxLength = 100
            Me.columnContact2Value.MaxLength = 100
            Me.columnEmpCompanyName.MaxLength = 120
            Me.columnEmployerTIN.MaxLength = 20
            Me.columnEmpPhoneNo.MaxLength = 20
            Me.columnEmpGrossIncome.MaxLength = 15
            Me.columnSoleTraderName.MaxLength = 120
            Me.columnSoleTrader1FullAddress.MaxLength = 400
            Me.columnSoleTrader1StreetNo.MaxLength = 100
            Me.columnSoleTrader1PostalCode.MaxLength = 4
            Me.columnSoleTrader1Subdivision.MaxLength = 100
            Me.columnSoleTrader1Barangay.MaxLength = 60
            Me.columnSoleTrader1City.MaxLength = 50
            Me.columnSoleTrader1Province.MaxLength = 50
            Me.columnSoleTrader2FullAddress.MaxLength = 400
            Me.columnSoleTrader2StreetNo.MaxLength = 100
            Me.columnSoleTrader2PostalCode.MaxLength = 4
            Me.columnSoleTrader2Subdivision.MaxLength = 100
            Me.columnSoleTrader2Barangay.MaxLength = 60
            Me.columnSoleTrader2City.MaxLength = 50
            Me.columnSoleTrader2Province.MaxLength = 50
            Me.columnSoleTrader1IdentNo.MaxLength = 20
            Me.columnSoleTrader2IdentNo.MaxLength = 20
            Me.columnSoleTrader1ContactValue.MaxLength = 100
            Me.columnSoleTrader2ContactValue.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newcisa_individualRow() As lanlafen_individualRow
            Return CType(Me.NewRow,lanlafen_individualRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New lanlafen_individualRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(lanlafen_individualRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.lanlafen_individualRowChangedEvent) Is Nothing) Then
                RaiseEvent lanlafen_individualRowChanged(Me, New lanlafen_individualRowChangeEvent(CType(e.Row,lanlafen_individualRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.lanlafen_individualRowChangingEvent) Is Nothing) Then
                RaiseEvent lanlafen_individualRowChanging(Me, New lanlafen_individualRowChangeEvent(CType(e.Row,lanlafen_individualRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
