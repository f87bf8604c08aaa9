Namespace LANLAFENIndividualDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class lanlafen_individualTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.MySql.Data.MySqlClient.MySqlDataAdapter
        
        Private _connection As Global.MySql.Data.MySqlClient.MySqlConnection
        
        Private _transaction As Global.MySql.Data.MySqlClient.MySqlTransaction
        
        Private _commandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.MySql.Data.MySqlClient.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.MySql.Data.MySqlClient.MySqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.MySql.Data.MySqlClient.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.MySql.Data.MySqlClient.MySqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.MySql.Data.MySqlClient.MySqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "lanlafen_individual"
            tableMapping.ColumnMappings.Add("idclient", "idclient")
            tableMapping.ColumnMappings.Add("RecordType", "RecordType")
            tableMapping.ColumnMappings.Add("ProviderCode", "ProviderCode")
            tableMapping.ColumnMappings.Add("BranchCode", "BranchCode")
            tableMapping.ColumnMappings.Add("SubjectReferenceDate", "SubjectReferenceDate")
            tableMapping.ColumnMappings.Add("ProviderSubjectNo", "ProviderSubjectNo")
            tableMapping.ColumnMappings.Add("idtitle", "idtitle")
            tableMapping.ColumnMappings.Add("FirstName", "FirstName")
            tableMapping.ColumnMappings.Add("LastName", "LastName")
            tableMapping.ColumnMappings.Add("MiddleName", "MiddleName")
            tableMapping.ColumnMappings.Add("SuffixName", "SuffixName")
            tableMapping.ColumnMappings.Add("NickName", "NickName")
            tableMapping.ColumnMappings.Add("PreviousLastName", "PreviousLastName")
            tableMapping.ColumnMappings.Add("idgender", "idgender")
            tableMapping.ColumnMappings.Add("DateOfBirth", "DateOfBirth")
            tableMapping.ColumnMappings.Add("PlaceOfBirth", "PlaceOfBirth")
            tableMapping.ColumnMappings.Add("idcountryBirth", "idcountryBirth")
            tableMapping.ColumnMappings.Add("idcountryNationality", "idcountryNationality")
            tableMapping.ColumnMappings.Add("idyesnoResident", "idyesnoResident")
            tableMapping.ColumnMappings.Add("idcivilstatus", "idcivilstatus")
            tableMapping.ColumnMappings.Add("NumDependants", "NumDependants")
            tableMapping.ColumnMappings.Add("NumCarsOwned", "NumCarsOwned")
            tableMapping.ColumnMappings.Add("SpouseFirstName", "SpouseFirstName")
            tableMapping.ColumnMappings.Add("SpouseLastName", "SpouseLastName")
            tableMapping.ColumnMappings.Add("SpouseMiddleName", "SpouseMiddleName")
            tableMapping.ColumnMappings.Add("MothersMaidenFirstName", "MothersMaidenFirstName")
            tableMapping.ColumnMappings.Add("MothersMaidenLastName", "MothersMaidenLastName")
            tableMapping.ColumnMappings.Add("MothersMaidenMiddleName", "MothersMaidenMiddleName")
            tableMapping.ColumnMappings.Add("FatherFirstName", "FatherFirstName")
            tableMapping.ColumnMappings.Add("FatherLastName", "FatherLastName")
            tableMapping.ColumnMappings.Add("FatherMiddleName", "FatherMiddleName")
            tableMapping.ColumnMappings.Add("FatherSuffixName", "FatherSuffixName")
            tableMapping.ColumnMappings.Add("idaddress1type", "idaddress1type")
            tableMapping.ColumnMappings.Add("Address1FullAddress", "Address1FullAddress")
            tableMapping.ColumnMappings.Add("Address1StreetNo", "Address1StreetNo")
            tableMapping.ColumnMappings.Add("Address1PostalCode", "Address1PostalCode")
            tableMapping.ColumnMappings.Add("Address1Subdivision", "Address1Subdivision")
            tableMapping.ColumnMappings.Add("Address1Barangay", "Address1Barangay")
            tableMapping.ColumnMappings.Add("Address1City", "Address1City")
            tableMapping.ColumnMappings.Add("Address1Province", "Address1Province")
            tableMapping.ColumnMappings.Add("idcountryAddress1", "idcountryAddress1")
            tableMapping.ColumnMappings.Add("idholtypeAddress1", "idholtypeAddress1")
            tableMapping.ColumnMappings.Add("Address1OccupiedSince", "Address1OccupiedSince")
            tableMapping.ColumnMappings.Add("idaddress2type", "idaddress2type")
            tableMapping.ColumnMappings.Add("Address2FullAddress", "Address2FullAddress")
            tableMapping.ColumnMappings.Add("Address2StreetNo", "Address2StreetNo")
            tableMapping.ColumnMappings.Add("Address2PostalCode", "Address2PostalCode")
            tableMapping.ColumnMappings.Add("Address2Subdivision", "Address2Subdivision")
            tableMapping.ColumnMappings.Add("Address2Barangay", "Address2Barangay")
            tableMapping.ColumnMappings.Add("Address2City", "Address2City")
            tableMapping.ColumnMappings.Add("Address2Province", "Address2Province")
            tableMapping.ColumnMappings.Add("idcountryAddress2", "idcountryAddress2")
            tableMapping.ColumnMappings.Add("idholtypeAddress2", "idholtypeAddress2")
            tableMapping.ColumnMappings.Add("Address2OccupiedSince", "Address2OccupiedSince")
            tableMapping.ColumnMappings.Add("idIdent1Type1", "idIdent1Type1")
            tableMapping.ColumnMappings.Add("Ident1Number", "Ident1Number")
            tableMapping.ColumnMappings.Add("idIdentType2", "idIdentType2")
            tableMapping.ColumnMappings.Add("Ident2Number", "Ident2Number")
            tableMapping.ColumnMappings.Add("idIdentType3", "idIdentType3")
            tableMapping.ColumnMappings.Add("Ident3Number", "Ident3Number")
            tableMapping.ColumnMappings.Add("idIdType1", "idIdType1")
            tableMapping.ColumnMappings.Add("ID1Number", "ID1Number")
            tableMapping.ColumnMappings.Add("ID1IssueDate", "ID1IssueDate")
            tableMapping.ColumnMappings.Add("idcountryID1Issue", "idcountryID1Issue")
            tableMapping.ColumnMappings.Add("ID1ExpDate", "ID1ExpDate")
            tableMapping.ColumnMappings.Add("ID1IssuedBy", "ID1IssuedBy")
            tableMapping.ColumnMappings.Add("idIdType2", "idIdType2")
            tableMapping.ColumnMappings.Add("ID2Number", "ID2Number")
            tableMapping.ColumnMappings.Add("ID2IssueDate", "ID2IssueDate")
            tableMapping.ColumnMappings.Add("idcountryID2Issue", "idcountryID2Issue")
            tableMapping.ColumnMappings.Add("ID2ExpDate", "ID2ExpDate")
            tableMapping.ColumnMappings.Add("ID2IssuedBy", "ID2IssuedBy")
            tableMapping.ColumnMappings.Add("idIdType3", "idIdType3")
            tableMapping.ColumnMappings.Add("ID3Number", "ID3Number")
            tableMapping.ColumnMappings.Add("ID3IssueDate", "ID3IssueDate")
            tableMapping.ColumnMappings.Add("idcountryID3Issue", "idcountryID3Issue")
            tableMapping.ColumnMappings.Add("ID3ExpDate", "ID3ExpDate")
            tableMapping.ColumnMappings.Add("ID3IssuedBy", "ID3IssuedBy")
            tableMapping.ColumnMappings.Add("idcontacttype1", "idcontacttype1")
            tableMapping.ColumnMappings.Add("Contact1Value", "Contact1Value")
            tableMapping.ColumnMappings.Add("idcontacttype2", "idcontacttype2")
            tableMapping.ColumnMappings.Add("Contact2Value", "Contact2Value")
            tableMapping.ColumnMappings.Add("EmpCompanyName", "EmpCompanyName")
            tableMapping.ColumnMappings.Add("EmployerTIN", "EmployerTIN")
            tableMapping.ColumnMappings.Add("EmpPhoneNo", "EmpPhoneNo")
            tableMapping.ColumnMappings.Add("idpsicEmployer", "idpsicEmployer")
            tableMapping.ColumnMappings.Add("EmpGrossIncome", "EmpGrossIncome")
            tableMapping.ColumnMappings.Add("idannualmonthlyEmp", "idannualmonthlyEmp")
            tableMapping.ColumnMappings.Add("idcurrencyEmp", "idcurrencyEmp")
            tableMapping.ColumnMappings.Add("idoccupstatusEmp", "idoccupstatusEmp")
            tableMapping.ColumnMappings.Add("EmpDateHiredFrom", "EmpDateHiredFrom")
            tableMapping.ColumnMappings.Add("EmpDateHiredTo", "EmpDateHiredTo")
            tableMapping.ColumnMappings.Add("idpsocEmpOccupType", "idpsocEmpOccupType")
            tableMapping.ColumnMappings.Add("SoleTraderName", "SoleTraderName")
            tableMapping.ColumnMappings.Add("idaddresstypeSoleTrade1", "idaddresstypeSoleTrade1")
            tableMapping.ColumnMappings.Add("SoleTrader1FullAddress", "SoleTrader1FullAddress")
            tableMapping.ColumnMappings.Add("SoleTrader1StreetNo", "SoleTrader1StreetNo")
            tableMapping.ColumnMappings.Add("SoleTrader1PostalCode", "SoleTrader1PostalCode")
            tableMapping.ColumnMappings.Add("SoleTrader1Subdivision", "SoleTrader1Subdivision")
            tableMapping.ColumnMappings.Add("SoleTrader1Barangay", "SoleTrader1Barangay")
            tableMapping.ColumnMappings.Add("SoleTrader1City", "SoleTrader1City")
            tableMapping.ColumnMappings.Add("SoleTrader1Province", "SoleTrader1Province")
            tableMapping.ColumnMappings.Add("idcountrySoleTraderr1", "idcountrySoleTraderr1")
            tableMapping.ColumnMappings.Add("idHOLTypeSoleTrader1", "idHOLTypeSoleTrader1")
            tableMapping.ColumnMappings.Add("SoleTrader1OccupiedSince", "SoleTrader1OccupiedSince")
            tableMapping.ColumnMappings.Add("idaddresstypeSoleTrader2", "idaddresstypeSoleTrader2")
            tableMapping.ColumnMappings.Add("SoleTrader2FullAddress", "SoleTrader2FullAddress")
            tableMapping.ColumnMappings.Add("SoleTrader2StreetNo", "SoleTrader2StreetNo")
            tableMapping.ColumnMappings.Add("SoleTrader2PostalCode", "SoleTrader2PostalCode")
            tableMapping.ColumnMappings.Add("SoleTrader2Subdivision", "SoleTrader2Subdivision")
            tableMapping.ColumnMappings.Add("SoleTrader2Barangay", "SoleTrader2Barangay")
            tableMapping.ColumnMappings.Add("SoleTrader2City", "SoleTrader2City")
            tableMapping.ColumnMappings.Add("SoleTrader2Province", "SoleTrader2Province")
            tableMapping.ColumnMappings.Add("idcountrySoleTrader2", "idcountrySoleTrader2")
            tableMapping.ColumnMappings.Add("idHOLTypeSoleTrader2", "idHOLTypeSoleTrader2")
            tableMapping.ColumnMappings.Add("SoleTrader2OccupiedSince", "SoleTrader2OccupiedSince")
            tableMapping.ColumnMappings.Add("ididenttypeSoleTrader1", "ididenttypeSoleTrader1")
            tableMapping.ColumnMappings.Add("SoleTrader1IdentNo", "SoleTrader1IdentNo")
            tableMapping.ColumnMappings.Add("ididenttypeSoleTrader2", "ididenttypeSoleTrader2")
            tableMapping.ColumnMappings.Add("SoleTrader2IdentNo", "SoleTrader2IdentNo")
            tableMapping.ColumnMappings.Add("idcontracttypeSoleTrader1", "idcontracttypeSoleTrader1")
            tableMapping.ColumnMappings.Add("SoleTrader1ContactValue", "SoleTrader1ContactValue")
            tableMapping.ColumnMappings.Add("idcontacttypeSoleTrader2", "idcontacttypeSoleTrader2")
            tableMapping.ColumnMappings.Add("SoleTrader2ContactValue", "SoleTrader2ContactValue")
            tableMapping.ColumnMappings.Add("idindividual", "idindividual1")
            tableMapping.ColumnMappings.Add("desc_title", "desc_title")
            tableMapping.ColumnMappings.Add("desc_gender", "desc_gender")
            tableMapping.ColumnMappings.Add("CountryBirth", "CountryBirth")
            tableMapping.ColumnMappings.Add("CountryNationality", "CountryNationality")
            tableMapping.ColumnMappings.Add("desc_yesno", "desc_yesno")
            tableMapping.ColumnMappings.Add("desc_civilstatus", "desc_civilstatus")
            tableMapping.ColumnMappings.Add("Address1Type", "Address1Type")
            tableMapping.ColumnMappings.Add("CountryAddress1", "CountryAddress1")
            tableMapping.ColumnMappings.Add("HOLTypeAddress1", "HOLTypeAddress1")
            tableMapping.ColumnMappings.Add("AddressType2", "AddressType2")
            tableMapping.ColumnMappings.Add("CountryAddress2", "CountryAddress2")
            tableMapping.ColumnMappings.Add("HOLTypeAddress2", "HOLTypeAddress2")
            tableMapping.ColumnMappings.Add("IdentType1", "IdentType1")
            tableMapping.ColumnMappings.Add("IdentType2", "IdentType2")
            tableMapping.ColumnMappings.Add("IdentType3", "IdentType3")
            tableMapping.ColumnMappings.Add("IDType1", "IDType1")
            tableMapping.ColumnMappings.Add("IDType2", "IDType2")
            tableMapping.ColumnMappings.Add("IDType3", "IDType3")
            tableMapping.ColumnMappings.Add("CountryID1Issue", "CountryID1Issue")
            tableMapping.ColumnMappings.Add("CountryID2Issue", "CountryID2Issue")
            tableMapping.ColumnMappings.Add("CountryID3Issue", "CountryID3Issue")
            tableMapping.ColumnMappings.Add("ContactType1", "ContactType1")
            tableMapping.ColumnMappings.Add("ContactType2", "ContactType2")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
            Me._connection.ConnectionString = Global.SelroZo.My.MySettings.Default.citrussldbConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(0) {}
            Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        lanlafen_individual.idindividual, lanlafen_individual.idclient, lanlafen_indivi"& _ 
                "dual.RecordType, lanlafen_individual.ProviderCode, lanlafen_individual.BranchCode, lanlafen_i"& _ 
                "ndividual.SubjectReferenceDate, lanlafen_individual.ProviderSubjectNo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_individual.idtitle, lanlafen_individual.FirstN"& _ 
                "ame, lanlafen_individual.LastName, lanlafen_individual.MiddleName, lanlafen_individual.Suffix"& _ 
                "Name, lanlafen_individual.NickName, lanlafen_individual.PreviousLastName, lanlafen_individual"& _ 
                ".idgender, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_individual.DateOfBirth, lanlafen_individual.PlaceOfBir"& _ 
                "th, lanlafen_individual.idcountryBirth, lanlafen_individual.idcountryNationality, lanlafen_in"& _ 
                "dividual.idyesnoResident, lanlafen_individual.idcivilstatus, lanlafen_individual.NumDepe"& _ 
                "ndants, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_individual.NumCarsOwned, lanlafen_individual.SpouseF"& _ 
                "irstName, lanlafen_individual.SpouseLastName, lanlafen_individual.SpouseMiddleName, lanlafen_"& _ 
                "individual.MothersMaidenFirstName, lanlafen_individual.MothersMaidenLastName, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                "        lanlafen_individual.MothersMaidenMiddleName, lanlafen_individual.FatherFirstName, "& _ 
                "lanlafen_individual.FatherLastName, lanlafen_individual.FatherMiddleName, lanlafen_individual"& _ 
                ".FatherSuffixName, lanlafen_individual.idaddress1type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_indivi"& _ 
                "dual.Address1FullAddress, lanlafen_individual.Address1StreetNo, lanlafen_individual.Addre"& _ 
                "ss1PostalCode, lanlafen_individual.Address1Subdivision, lanlafen_individual.Address1Baran"& _ 
                "gay, lanlafen_individual.Address1City, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_individual.Address1Province, lanlafen"& _ 
                "_individual.idcountryAddress1, lanlafen_individual.idholtypeAddress1, lanlafen_individual"& _ 
                ".Address1OccupiedSince, lanlafen_individual.idaddress2type, lanlafen_individual.Address2"& _ 
                "FullAddress, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_individual.Address2StreetNo, lanlafen_individual.Addre"& _ 
                "ss2PostalCode, lanlafen_individual.Address2Subdivision, lanlafen_individual.Address2Baran"& _ 
                "gay, lanlafen_individual.Address2City, lanlafen_individual.Address2Province, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_"& _ 
                "individual.idcountryAddress2, lanlafen_individual.idholtypeAddress2, lanlafen_individu"& _ 
                "al.Address2OccupiedSince, lanlafen_individual.idIdent1Type1, lanlafen_individual.Ident1Nu"& _ 
                "mber, lanlafen_individual.idIdentType2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_individual.Ident2Number, lanlafen_indi"& _ 
                "vidual.idIdentType3, lanlafen_individual.Ident3Number, lanlafen_individual.idIdType1, lanlafen_"& _ 
                "individual.ID1Number, lanlafen_individual.ID1IssueDate, lanlafen_individual.idcountryID"& _ 
                "1Issue, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_individual.ID1ExpDate, lanlafen_individual.ID1IssuedBy, "& _ 
                "lanlafen_individual.idIdType2, lanlafen_individual.ID2Number, lanlafen_individual.ID2IssueDat"& _ 
                "e, lanlafen_individual.idcountryID2Issue, lanlafen_individual.ID2ExpDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen"& _ 
                "_individual.ID2IssuedBy, lanlafen_individual.idIdType3, lanlafen_individual.ID3Number, lanlafen_"& _ 
                "individual.ID3IssueDate, lanlafen_individual.idcountryID3Issue, lanlafen_individual.ID"& _ 
                "3ExpDate, lanlafen_individual.ID3IssuedBy, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_individual.idcontacttype1"& _ 
                ", lanlafen_individual.Contact1Value, lanlafen_individual.idcontacttype2, lanlafen_individual."& _ 
                "Contact2Value, lanlafen_individual.EmpCompanyName, lanlafen_individual.EmployerTIN, lanlafen_"& _ 
                "individual.EmpPhoneNo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_individual.idpsicEmployer, lanlafen_individual.EmpG"& _ 
                "rossIncome, lanlafen_individual.idannualmonthlyEmp, lanlafen_individual.idcurrencyEmp, lanlafen_"& _ 
                "individual.idoccupstatusEmp, lanlafen_individual.EmpDateHiredFrom, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_indivi"& _ 
                "dual.EmpDateHiredTo, lanlafen_individual.idpsocEmpOccupType, lanlafen_individual.SoleTrad"& _ 
                "erName, lanlafen_individual.idaddresstypeSoleTrade1, lanlafen_individual.SoleTrader1FullA"& _ 
                "ddress, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_individual.SoleTrader1StreetNo, lanlafen_individual.SoleT"& _ 
                "rader1PostalCode, lanlafen_individual.SoleTrader1Subdivision, lanlafen_individual.SoleTra"& _ 
                "der1Barangay, lanlafen_individual.SoleTrader1City, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_individual.SoleTrader1Province, "& _ 
                "lanlafen_individual.idcountrySoleTraderr1, lanlafen_individual.idHOLTypeSoleTrader1, lanlafen"& _ 
                "_individual.SoleTrader1OccupiedSince, lanlafen_individual.idaddresstypeSoleTrader2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "               lanlafen_individual.SoleTrader2FullAddress, lanlafen_individual.SoleTrader2Str"& _ 
                "eetNo, lanlafen_individual.SoleTrader2PostalCode, lanlafen_individual.SoleTrader2Subdivis"& _ 
                "ion, lanlafen_individual.SoleTrader2Barangay, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_individual.SoleTrader2"& _ 
                "City, lanlafen_individual.SoleTrader2Province, lanlafen_individual.idcountrySoleTrader2, "& _ 
                "lanlafen_individual.idHOLTypeSoleTrader2, lanlafen_individual.SoleTrader2OccupiedSince, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "                  lanlafen_individual.ididenttypeSoleTrader1, lanlafen_individual.SoleTrader1"& _ 
                "IdentNo, lanlafen_individual.ididenttypeSoleTrader2, lanlafen_individual.SoleTrader2Ident"& _ 
                "No, lanlafen_individual.idcontracttypeSoleTrader1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_individual.SoleTrader1Co"& _ 
                "ntactValue, lanlafen_individual.idcontacttypeSoleTrader2, lanlafen_individual.SoleTrader2"& _ 
                "ContactValue, lanlafen_id_title.desc_title, lanlafen_id_gender.desc_gender, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_"& _ 
                "id_country.desc_country AS CountryBirth, lanlafen_id_country2.desc_country AS Coun"& _ 
                "tryNationality, lanlafen_id_yesno.desc_yesno, lanlafen_id_civilstatus.desc_civilstatus, lanlafen_"& _ 
                "id_addresstype.desc_addresstype AS Address1Type, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_country3.desc_country AS "& _ 
                "CountryAddress1, lanlafen_id_holtype.desc_holtype AS HOLTypeAddress1, lanlafen_id_address"& _ 
                "type2.desc_addresstype AS AddressType2, lanlafen_id_country4.desc_country AS CountryA"& _ 
                "ddress2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_holtype2.desc_holtype AS HOLTypeAddress2, lanlafen_"& _ 
                "id_identtype.desc_idtype AS IdentType1, lanlafen_id_identtype2.desc_idtype AS IdentTy"& _ 
                "pe2, lanlafen_id_identtype3.desc_idtype AS IdentType3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_idtype.desc_idcardtype"& _ 
                " AS IDType1, lanlafen_id_idtype2.desc_idcardtype AS IDType2, lanlafen_id_idtype3.desc_idc"& _ 
                "ardtype AS IDType3, lanlafen_id_country5.desc_country AS CountryID1Issue, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                "        lanlafen_id_country6.desc_country AS CountryID2Issue, lanlafen_id_country7.desc_co"& _ 
                "untry AS CountryID3Issue, lanlafen_id_contacttype.desc_contacttype AS ContactType1, "& _ 
                "lanlafen_id_contacttype2.desc_contacttype AS ContactType2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            lanlafen_individual LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_country3 ON "& _ 
                "lanlafen_individual.idcountryAddress1 = lanlafen_id_country3.idcountry LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_contacttype2 ON lanlafen"& _ 
                "_individual.idcontacttype2 = lanlafen_id_contacttype2.idcontacttype LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_contacttype ON lanlafen_"& _ 
                "individual.idcontacttype1 = lanlafen_id_contacttype.idcontacttype LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_country7 ON lanlafen"& _ 
                "_individual.idcountryID3Issue = lanlafen_id_country7.idcountry LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_country6 ON lanlafen_ind"& _ 
                "ividual.idcountryID2Issue = lanlafen_id_country6.idcountry LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_country5 ON lanlafen_ind"& _ 
                "ividual.idcountryID1Issue = lanlafen_id_country5.idcountry LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_idtype3 ON lanlafen_indi"& _ 
                "vidual.idIdType3 = lanlafen_id_idtype3.ididtype LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_idtype2 ON lanlafen_indiv"& _ 
                "idual.idIdType2 = lanlafen_id_idtype2.ididtype LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_idtype ON lanlafen_individ"& _ 
                "ual.idIdType1 = lanlafen_id_idtype.ididtype LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_identtype3 ON lanlafen_indiv"& _ 
                "idual.idIdentType3 = lanlafen_id_identtype3.ididenttype LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_identtype2 ON lanlafen_i"& _ 
                "ndividual.idIdentType2 = lanlafen_id_identtype2.ididenttype LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_identtype ON lanlafen_in"& _ 
                "dividual.idIdent1Type1 = lanlafen_id_identtype.ididenttype LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_holtype2 ON lanlafen_indi"& _ 
                "vidual.idholtypeAddress2 = lanlafen_id_holtype2.idholtype LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_country4 ON lanlafen_indiv"& _ 
                "idual.idcountryAddress2 = lanlafen_id_country4.idcountry LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_addresstype ON lanlafen_in"& _ 
                "dividual.idaddress1type = lanlafen_id_addresstype.idaddresstype LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_holtype ON lanlafen_indiv"& _ 
                "idual.idholtypeAddress1 = lanlafen_id_holtype.idholtype LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_civilstatus ON lanlafen_ind"& _ 
                "ividual.idcivilstatus = lanlafen_id_civilstatus.idcivilstatus LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_yesno ON lanlafen_individ"& _ 
                "ual.idyesnoResident = lanlafen_id_yesno.idyesno LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_country2 ON lanlafen_individ"& _ 
                "ual.idcountryNationality = lanlafen_id_country2.idcountry LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_country ON lanlafen_individ"& _ 
                "ual.idcountryBirth = lanlafen_id_country.idcountry LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_gender ON lanlafen_individual"& _ 
                ".idgender = lanlafen_id_gender.idgender LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_title ON lanlafen_individual.idtitle ="& _ 
                " lanlafen_id_title.idtitle LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         lanlafen_id_addresstype2 ON lanlafen_id_addresstype2.idad"& _ 
                "dresstype = lanlafen_individual.idaddress2type"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (lanlafen_individual.idindividual = @IndivID)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IndivID"
            param.DbType = Global.System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "idindividual"
            Me._commandCollection(0).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As LANLAFENIndividualDataSet.lanlafen_individualDataTable, ByVal IndivID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(IndivID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal IndivID As Integer) As LANLAFENIndividualDataSet.lanlafen_individualDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(IndivID,Integer)
            Dim dataTable As LANLAFENIndividualDataSet.lanlafen_individualDataTable = New LANLAFENIndividualDataSet.lanlafen_individualDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
