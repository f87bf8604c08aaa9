Option Strict Off
Option Explicit On

Namespace IndividualDataSetTableAdapters
    
    Partial Public Class lanlafen_individualTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.MySql.Data.MySqlClient.MySqlConnection
        
        Private _commandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.citrussldbConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(0) {}
            Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT `idindividual`, `idclient`, `RecordType`, `ProviderCode`, `BranchCode`, `S"& _ 
                "ubjectReferenceDate`, `ProviderSubjectNo`, `idtitle`, `FirstName`, `LastName`, `"& _ 
                    "MiddleName`, `SuffixName`, `NickName`, `PreviousLastName`, `idgender`, `DateOfBi"& _ 
                    "rth`, `PlaceOfBirth`, `idcountryBirth`, `idcountryNationality`, `idyesnoResident"& _ 
                    "`, `idcivilstatus`, `NumDependants`, `NumCarsOwned`, `SpouseFirstName`, `SpouseL"& _ 
                    "astName`, `SpouseMiddleName`, `MothersMaidenFirstName`, `MothersMaidenLastName`,"& _ 
                    " `MothersMaidenMiddleName`, `FatherFirstName`, `FatherLastName`, `FatherMiddleNa"& _ 
                    "me`, `FatherSuffixName`, `idaddress1type`, `Address1FullAddress`, `Address1Stree"& _ 
                    "tNo`, `Address1PostalCode`, `Address1Subdivision`, `Address1Barangay`, `Address1"& _ 
                    "City`, `Address1Province`, `idcountryAddress1`, `idholtypeAddress1`, `Address1Oc"& _ 
                    "cupiedSince`, `idaddress2type`, `Address2FullAddress`, `Address2StreetNo`, `Addr"& _ 
                    "ess2PostalCode`, `Address2Subdivision`, `Address2Barangay`, `Address2City`, `Add"& _ 
                    "ress2Province`, `idcountryAddress2`, `idholtypeAddress2`, `Address2OccupiedSince"& _ 
                    "`, `idIdent1Type1`, `Ident1Number`, `idIdentType2`, `Ident2Number`, `idIdentType"& _ 
                    "3`, `Ident3Number`, `idIdType1`, `ID1Number`, `ID1IssueDate`, `idcountryID1Issue"& _ 
                    "`, `ID1ExpDate`, `ID1IssuedBy`, `idIdType2`, `ID2Number`, `ID2IssueDate`, `idcou"& _ 
                    "ntryID2Issue`, `ID2ExpDate`, `ID2IssuedBy`, `idIdType3`, `ID3Number`, `ID3IssueD"& _ 
                    "ate`, `idcountryID3Issue`, `ID3ExpDate`, `ID3IssuedBy`, `idcontacttype1`, `Conta"& _ 
                    "ct1Value`, `idcontacttype2`, `Contact2Value`, `EmpCompanyName`, `EmployerTIN`, `"& _ 
                    "EmpPhoneNo`, `idpsicEmployer`, `EmpGrossIncome`, `idannualmonthlyEmp`, `idcurren"& _ 
                    "cyEmp`, `idoccupstatusEmp`, `EmpDateHiredFrom`, `EmpDateHiredTo`, `idpsocEmpOccu"& _ 
                    "pType`, `SoleTraderName`, `idaddresstypeSoleTrade1`, `SoleTrader1FullAddress`, `"& _ 
                    "SoleTrader1StreetNo`, `SoleTrader1PostalCode`, `SoleTrader1Subdivision`, `SoleTr"& _ 
                    "ader1Barangay`, `SoleTrader1City`, `SoleTrader1Province`, `idcountrySoleTraderr1"& _ 
                    "`, `idHOLTypeSoleTrader1`, `SoleTrader1OccupiedSince`, `idaddresstypeSoleTrader2"& _ 
                    "`, `SoleTrader2FullAddress`, `SoleTrader2StreetNo`, `SoleTrader2PostalCode`, `So"& _ 
                    "leTrader2Subdivision`, `SoleTrader2Barangay`, `SoleTrader2City`, `SoleTrader2Pro"& _ 
                    "vince`, `idcountrySoleTrader2`, `idHOLTypeSoleTrader2`, `SoleTrader2OccupiedSinc"& _ 
                    "e`, `ididenttypeSoleTrader1`, `SoleTrader1IdentNo`, `ididenttypeSoleTrader2`, `S"& _ 
                    "oleTrader2IdentNo`, `idcontracttypeSoleTrader1`, `SoleTrader1ContactValue`, `idc"& _ 
                    "ontacttypeSoleTrader2`, `SoleTrader2ContactValue` FROM `lanlafen_individual`"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function Fill(ByVal dataTable As IndividualDataSet.lanlafen_individualDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetData() As IndividualDataSet.lanlafen_individualDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As IndividualDataSet.lanlafen_individualDataTable = New IndividualDataSet.lanlafen_individualDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As IndividualDataSet.lanlafen_individualDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As IndividualDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "lanlafen_individual")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
