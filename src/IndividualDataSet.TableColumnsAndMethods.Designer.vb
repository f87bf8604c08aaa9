Partial Public Class IndividualDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_individualDataTable
        Inherits Global.System.Data.TypedTableBase(Of lanlafen_individualRow)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(False)>  _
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
        Public Overloads Function Addcisa_individualRow(ByVal idclient As UInteger, ByVal RecordType As String, ByVal ProviderCode As String, ByVal BranchCode As String, ByVal SubjectReferenceDate As Date, ByVal ProviderSubjectNo As String, ByVal idtitle As UInteger, ByVal FirstName As String, ByVal LastName As String, ByVal MiddleName As String, ByVal SuffixName As String, ByVal NickName As String, ByVal PreviousLastName As String, ByVal idgender As UInteger, ByVal DateOfBirth As Date, ByVal PlaceOfBirth As String, ByVal idcountryBirth As UInteger, ByVal idcountryNationality As UInteger, ByVal idyesnoResident As UInteger, ByVal idcivilstatus As UInteger, ByVal NumDependants As UInteger, ByVal NumCarsOwned As UInteger, ByVal SpouseFirstName As String, ByVal SpouseLastName As String, ByVal SpouseMiddleName As String, ByVal MothersMaidenFirstName As String, ByVal MothersMaidenLastName As String, ByVal MothersMaidenMiddleName As String, ByVal FatherFirstName As String, ByVal FatherLastName As String, ByVal FatherMiddleName As String, ByVal FatherSuffixName As String, ByVal idaddress1type As UInteger, ByVal Address1FullAddress As String, ByVal Address1StreetNo As String, ByVal Address1PostalCode As String, ByVal Address1Subdivision As String, ByVal Address1Barangay As String, ByVal Address1City As String, ByVal Address1Province As String, ByVal idcountryAddress1 As UInteger, ByVal idholtypeAddress1 As UInteger, ByVal Address1OccupiedSince As Date, ByVal idaddress2type As UInteger, ByVal Address2FullAddress As String, ByVal Address2StreetNo As String, ByVal Address2PostalCode As String, ByVal Address2Subdivision As String, ByVal Address2Barangay As String, ByVal Address2City As String, ByVal Address2Province As String, ByVal idcountryAddress2 As UInteger, ByVal idholtypeAddress2 As UInteger, ByVal Address2OccupiedSince As Date, ByVal idIdent1Type1 As UInteger, ByVal Ident1Number As String, ByVal idIdentType2 As UInteger, ByVal Ident2Number As String, ByVal idIdentType3 As UInteger, ByVal Ident3Number As String, ByVal idIdType1 As UInteger, ByVal ID1Number As String, ByVal ID1IssueDate As Date, ByVal idcountryID1Issue As UInteger, ByVal ID1ExpDate As Date, ByVal ID1IssuedBy As String, ByVal idIdType2 As UInteger, ByVal ID2Number As String, ByVal ID2IssueDate As Date, ByVal idcountryID2Issue As UInteger, ByVal ID2ExpDate As Date, ByVal ID2IssuedBy As String, ByVal idIdType3 As UInteger, ByVal ID3Number As String, ByVal ID3IssueDate As Date, ByVal idcountryID3Issue As UInteger, ByVal ID3ExpDate As Date, ByVal ID3IssuedBy As String, ByVal idcontacttype1 As UInteger, ByVal Contact1Value As String, ByVal idcontacttype2 As UInteger, ByVal Contact2Value As String, ByVal EmpCompanyName As String, ByVal EmployerTIN As String, ByVal EmpPhoneNo As String, ByVal idpsicEmployer As UInteger, ByVal EmpGrossIncome As String, ByVal idannualmonthlyEmp As UInteger, ByVal idcurrencyEmp As UInteger, ByVal idoccupstatusEmp As UInteger, ByVal EmpDateHiredFrom As Date, ByVal EmpDateHiredTo As Date, ByVal idpsocEmpOccupType As UInteger, ByVal SoleTraderName As String, ByVal idaddresstypeSoleTrade1 As UInteger, ByVal SoleTrader1FullAddress As String, ByVal SoleTrader1StreetNo As String, ByVal SoleTrader1PostalCode As String, ByVal SoleTrader1Subdivision As String, ByVal SoleTrader1Barangay As String, ByVal SoleTrader1City As String, ByVal SoleTrader1Province As String, ByVal idcountrySoleTraderr1 As UInteger, ByVal idHOLTypeSoleTrader1 As UInteger, ByVal SoleTrader1OccupiedSince As Date, ByVal idaddresstypeSoleTrader2 As UInteger, ByVal SoleTrader2FullAddress As String, ByVal SoleTrader2StreetNo As String, ByVal SoleTrader2PostalCode As String, ByVal SoleTrader2Subdivision As String, ByVal SoleTrader2Barangay As String, ByVal SoleTrader2City As String, ByVal SoleTrader2Province As String, ByVal idcountrySoleTrader2 As UInteger, ByVal idHOLTypeSoleTrader2 As UInteger, ByVal SoleTrader2OccupiedSince As Date, ByVal ididenttypeSoleTrader1 As UInteger, ByVal SoleTrader1IdentNo As String, ByVal ididenttypeSoleTrader2 As UInteger, ByVal SoleTrader2IdentNo As String, ByVal idcontracttypeSoleTrader1 As UInteger, ByVal SoleTrader1ContactValue As String, ByVal idcontacttypeSoleTrader2 As UInteger, ByVal SoleTrader2ContactValue As String) As lanlafen_individualRow
            Dim rowcisa_individualRow As lanlafen_individualRow = CType(Me.NewRow,lanlafen_individualRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idclient, RecordType, ProviderCode, BranchCode, SubjectReferenceDate, ProviderSubjectNo, idtitle, FirstName, LastName, MiddleName, SuffixName, NickName, PreviousLastName, idgender, DateOfBirth, PlaceOfBirth, idcountryBirth, idcountryNationality, idyesnoResident, idcivilstatus, NumDependants, NumCarsOwned, SpouseFirstName, SpouseLastName, SpouseMiddleName, MothersMaidenFirstName, MothersMaidenLastName, MothersMaidenMiddleName, FatherFirstName, FatherLastName, FatherMiddleName, FatherSuffixName, idaddress1type, Address1FullAddress, Address1StreetNo, Address1PostalCode, Address1Subdivision, Address1Barangay, Address1City, Address1Province, idcountryAddress1, idholtypeAddress1, Address1OccupiedSince, idaddress2type, Address2FullAddress, Address2StreetNo, Address2PostalCode, Address2Subdivision, Address2Barangay, Address2City, Address2Province, idcountryAddress2, idholtypeAddress2, Address2OccupiedSince, idIdent1Type1, Ident1Number, idIdentType2, Ident2Number, idIdentType3, Ident3Number, idIdType1, ID1Number, ID1IssueDate, idcountryID1Issue, ID1ExpDate, ID1IssuedBy, idIdType2, ID2Number, ID2IssueDate, idcountryID2Issue, ID2ExpDate, ID2IssuedBy, idIdType3, ID3Number, ID3IssueDate, idcountryID3Issue, ID3ExpDate, ID3IssuedBy, idcontacttype1, Contact1Value, idcontacttype2, Contact2Value, EmpCompanyName, EmployerTIN, EmpPhoneNo, idpsicEmployer, EmpGrossIncome, idannualmonthlyEmp, idcurrencyEmp, idoccupstatusEmp, EmpDateHiredFrom, EmpDateHiredTo, idpsocEmpOccupType, SoleTraderName, idaddresstypeSoleTrade1, SoleTrader1FullAddress, SoleTrader1StreetNo, SoleTrader1PostalCode, SoleTrader1Subdivision, SoleTrader1Barangay, SoleTrader1City, SoleTrader1Province, idcountrySoleTraderr1, idHOLTypeSoleTrader1, SoleTrader1OccupiedSince, idaddresstypeSoleTrader2, SoleTrader2FullAddress, SoleTrader2StreetNo, SoleTrader2PostalCode, SoleTrader2Subdivision, SoleTrader2Barangay, SoleTrader2City, SoleTrader2Province, idcountrySoleTrader2, idHOLTypeSoleTrader2, SoleTrader2OccupiedSince, ididenttypeSoleTrader1, SoleTrader1IdentNo, ididenttypeSoleTrader2, SoleTrader2IdentNo, idcontracttypeSoleTrader1, SoleTrader1ContactValue, idcontacttypeSoleTrader2, SoleTrader2ContactValue}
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
