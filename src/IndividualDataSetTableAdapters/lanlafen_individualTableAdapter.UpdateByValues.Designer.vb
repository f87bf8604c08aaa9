Option Strict Off
Option Explicit On

Namespace IndividualDataSetTableAdapters
    
    Partial Public Class lanlafen_individualTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update( _
                        ByVal idclient As Global.System.Nullable(Of UInteger),  _
                        ByVal RecordType As String,  _
                        ByVal ProviderCode As String,  _
                        ByVal BranchCode As String,  _
                        ByVal SubjectReferenceDate As Global.System.Nullable(Of Date),  _
                        ByVal ProviderSubjectNo As String,  _
                        ByVal idtitle As Global.System.Nullable(Of UInteger),  _
                        ByVal FirstName As String,  _
                        ByVal LastName As String,  _
                        ByVal MiddleName As String,  _
                        ByVal SuffixName As String,  _
                        ByVal NickName As String,  _
                        ByVal PreviousLastName As String,  _
                        ByVal idgender As Global.System.Nullable(Of UInteger),  _
                        ByVal DateOfBirth As Global.System.Nullable(Of Date),  _
                        ByVal PlaceOfBirth As String,  _
                        ByVal idcountryBirth As Global.System.Nullable(Of UInteger),  _
                        ByVal idcountryNationality As Global.System.Nullable(Of UInteger),  _
                        ByVal idyesnoResident As Global.System.Nullable(Of UInteger),  _
                        ByVal idcivilstatus As Global.System.Nullable(Of UInteger),  _
                        ByVal NumDependants As Global.System.Nullable(Of UInteger),  _
                        ByVal NumCarsOwned As Global.System.Nullable(Of UInteger),  _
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
                        ByVal idaddress1type As Global.System.Nullable(Of UInteger),  _
                        ByVal Address1FullAddress As String,  _
                        ByVal Address1StreetNo As String,  _
                        ByVal Address1PostalCode As String,  _
                        ByVal Address1Subdivision As String,  _
                        ByVal Address1Barangay As String,  _
                        ByVal Address1City As String,  _
                        ByVal Address1Province As String,  _
                        ByVal idcountryAddress1 As Global.System.Nullable(Of UInteger),  _
                        ByVal idholtypeAddress1 As Global.System.Nullable(Of UInteger),  _
                        ByVal Address1OccupiedSince As Global.System.Nullable(Of Date),  _
                        ByVal idaddress2type As Global.System.Nullable(Of UInteger),  _
                        ByVal Address2FullAddress As String,  _
                        ByVal Address2StreetNo As String,  _
                        ByVal Address2PostalCode As String,  _
                        ByVal Address2Subdivision As String,  _
                        ByVal Address2Barangay As String,  _
                        ByVal Address2City As String,  _
                        ByVal Address2Province As String,  _
                        ByVal idcountryAddress2 As Global.System.Nullable(Of UInteger),  _
                        ByVal idholtypeAddress2 As Global.System.Nullable(Of UInteger),  _
                        ByVal Address2OccupiedSince As Global.System.Nullable(Of Date),  _
                        ByVal idIdent1Type1 As Global.System.Nullable(Of UInteger),  _
                        ByVal Ident1Number As String,  _
                        ByVal idIdentType2 As Global.System.Nullable(Of UInteger),  _
                        ByVal Ident2Number As String,  _
                        ByVal idIdentType3 As Global.System.Nullable(Of UInteger),  _
                        ByVal Ident3Number As String,  _
                        ByVal idIdType1 As Global.System.Nullable(Of UInteger),  _
                        ByVal ID1Number As String,  _
                        ByVal ID1IssueDate As Global.System.Nullable(Of Date),  _
                        ByVal idcountryID1Issue As Global.System.Nullable(Of UInteger),  _
                        ByVal ID1ExpDate As Global.System.Nullable(Of Date),  _
                        ByVal ID1IssuedBy As String,  _
                        ByVal idIdType2 As Global.System.Nullable(Of UInteger),  _
                        ByVal ID2Number As String,  _
                        ByVal ID2IssueDate As Global.System.Nullable(Of Date),  _
                        ByVal idcountryID2Issue As Global.System.Nullable(Of UInteger),  _
                        ByVal ID2ExpDate As Global.System.Nullable(Of Date),  _
                        ByVal ID2IssuedBy As String,  _
                        ByVal idIdType3 As Global.System.Nullable(Of UInteger),  _
                        ByVal ID3Number As String,  _
                        ByVal ID3IssueDate As Global.System.Nullable(Of Date),  _
                        ByVal idcountryID3Issue As Global.System.Nullable(Of UInteger),  _
                        ByVal ID3ExpDate As Global.System.Nullable(Of Date),  _
                        ByVal ID3IssuedBy As String,  _
                        ByVal idcontacttype1 As Global.System.Nullable(Of UInteger),  _
                        ByVal Contact1Value As String,  _
                        ByVal idcontacttype2 As Global.System.Nullable(Of UInteger),  _
                        ByVal Contact2Value As String,  _
                        ByVal EmpCompanyName As String,  _
                        ByVal EmployerTIN As String,  _
                        ByVal EmpPhoneNo As String,  _
                        ByVal idpsicEmployer As Global.System.Nullable(Of UInteger),  _
                        ByVal EmpGrossIncome As String,  _
                        ByVal idannualmonthlyEmp As Global.System.Nullable(Of UInteger),  _
                        ByVal idcurrencyEmp As Global.System.Nullable(Of UInteger),  _
                        ByVal idoccupstatusEmp As Global.System.Nullable(Of UInteger),  _
                        ByVal EmpDateHiredFrom As Global.System.Nullable(Of Date),  _
                        ByVal EmpDateHiredTo As Global.System.Nullable(Of Date),  _
                        ByVal idpsocEmpOccupType As Global.System.Nullable(Of UInteger),  _
                        ByVal SoleTraderName As String,  _
                        ByVal idaddresstypeSoleTrade1 As Global.System.Nullable(Of UInteger),  _
                        ByVal SoleTrader1FullAddress As String,  _
                        ByVal SoleTrader1StreetNo As String,  _
                        ByVal SoleTrader1PostalCode As String,  _
                        ByVal SoleTrader1Subdivision As String,  _
                        ByVal SoleTrader1Barangay As String,  _
                        ByVal SoleTrader1City As String,  _
                        ByVal SoleTrader1Province As String,  _
                        ByVal idcountrySoleTraderr1 As Global.System.Nullable(Of UInteger),  _
                        ByVal idHOLTypeSoleTrader1 As Global.System.Nullable(Of UInteger),  _
                        ByVal SoleTrader1OccupiedSince As Global.System.Nullable(Of Date),  _
                        ByVal idaddresstypeSoleTrader2 As Global.System.Nullable(Of UInteger),  _
                        ByVal SoleTrader2FullAddress As String,  _
                        ByVal SoleTrader2StreetNo As String,  _
                        ByVal SoleTrader2PostalCode As String,  _
                        ByVal SoleTrader2Subdivision As String,  _
                        ByVal SoleTrader2Barangay As String,  _
                        ByVal SoleTrader2City As String,  _
                        ByVal SoleTrader2Province As String,  _
                        ByVal idcountrySoleTrader2 As Global.System.Nullable(Of UInteger),  _
                        ByVal idHOLTypeSoleTrader2 As Global.System.Nullable(Of UInteger),  _
                        ByVal SoleTrader2OccupiedSince As Global.System.Nullable(Of Date),  _
                        ByVal ididenttypeSoleTrader1 As Global.System.Nullable(Of UInteger),  _
                        ByVal SoleTrader1IdentNo As String,  _
                        ByVal ididenttypeSoleTrader2 As Global.System.Nullable(Of UInteger),  _
                        ByVal SoleTrader2IdentNo As String,  _
                        ByVal idcontracttypeSoleTrader1 As Global.System.Nullable(Of UInteger),  _
                        ByVal SoleTrader1ContactValue As String,  _
                        ByVal idcontacttypeSoleTrader2 As Global.System.Nullable(Of UInteger),  _
                        ByVal SoleTrader2ContactValue As String,  _
                        ByVal Original_idindividual As UInteger,  _
                        ByVal Original_idclient As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_RecordType As String,  _
                        ByVal Original_ProviderCode As String,  _
                        ByVal Original_BranchCode As String,  _
                        ByVal Original_SubjectReferenceDate As Global.System.Nullable(Of Date),  _
                        ByVal Original_ProviderSubjectNo As String,  _
                        ByVal Original_idtitle As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_FirstName As String,  _
                        ByVal Original_LastName As String,  _
                        ByVal Original_MiddleName As String,  _
                        ByVal Original_SuffixName As String,  _
                        ByVal Original_NickName As String,  _
                        ByVal Original_PreviousLastName As String,  _
                        ByVal Original_idgender As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_DateOfBirth As Global.System.Nullable(Of Date),  _
                        ByVal Original_PlaceOfBirth As String,  _
                        ByVal Original_idcountryBirth As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_idcountryNationality As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_idyesnoResident As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_idcivilstatus As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_NumDependants As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_NumCarsOwned As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_SpouseFirstName As String,  _
                        ByVal Original_SpouseLastName As String,  _
                        ByVal Original_SpouseMiddleName As String,  _
                        ByVal Original_MothersMaidenFirstName As String,  _
                        ByVal Original_MothersMaidenLastName As String,  _
                        ByVal Original_MothersMaidenMiddleName As String,  _
                        ByVal Original_FatherFirstName As String,  _
                        ByVal Original_FatherLastName As String,  _
                        ByVal Original_FatherMiddleName As String,  _
                        ByVal Original_FatherSuffixName As String,  _
                        ByVal Original_idaddress1type As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_Address1FullAddress As String,  _
                        ByVal Original_Address1StreetNo As String,  _
                        ByVal Original_Address1PostalCode As String,  _
                        ByVal Original_Address1Subdivision As String,  _
                        ByVal Original_Address1Barangay As String,  _
                        ByVal Original_Address1City As String,  _
                        ByVal Original_Address1Province As String,  _
                        ByVal Original_idcountryAddress1 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_idholtypeAddress1 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_Address1OccupiedSince As Global.System.Nullable(Of Date),  _
                        ByVal Original_idaddress2type As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_Address2FullAddress As String,  _
                        ByVal Original_Address2StreetNo As String,  _
                        ByVal Original_Address2PostalCode As String,  _
                        ByVal Original_Address2Subdivision As String,  _
                        ByVal Original_Address2Barangay As String,  _
                        ByVal Original_Address2City As String,  _
                        ByVal Original_Address2Province As String,  _
                        ByVal Original_idcountryAddress2 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_idholtypeAddress2 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_Address2OccupiedSince As Global.System.Nullable(Of Date),  _
                        ByVal Original_idIdent1Type1 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_Ident1Number As String,  _
                        ByVal Original_idIdentType2 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_Ident2Number As String,  _
                        ByVal Original_idIdentType3 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_Ident3Number As String,  _
                        ByVal Original_idIdType1 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_ID1Number As String,  _
                        ByVal Original_ID1IssueDate As Global.System.Nullable(Of Date),  _
                        ByVal Original_idcountryID1Issue As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_ID1ExpDate As Global.System.Nullable(Of Date),  _
                        ByVal Original_ID1IssuedBy As String,  _
                        ByVal Original_idIdType2 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_ID2Number As String,  _
                        ByVal Original_ID2IssueDate As Global.System.Nullable(Of Date),  _
                        ByVal Original_idcountryID2Issue As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_ID2ExpDate As Global.System.Nullable(Of Date),  _
                        ByVal Original_ID2IssuedBy As String,  _
                        ByVal Original_idIdType3 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_ID3Number As String,  _
                        ByVal Original_ID3IssueDate As Global.System.Nullable(Of Date),  _
                        ByVal Original_idcountryID3Issue As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_ID3ExpDate As Global.System.Nullable(Of Date),  _
                        ByVal Original_ID3IssuedBy As String,  _
                        ByVal Original_idcontacttype1 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_Contact1Value As String,  _
                        ByVal Original_idcontacttype2 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_Contact2Value As String,  _
                        ByVal Original_EmpCompanyName As String,  _
                        ByVal Original_EmployerTIN As String,  _
                        ByVal Original_EmpPhoneNo As String,  _
                        ByVal Original_idpsicEmployer As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_EmpGrossIncome As String,  _
                        ByVal Original_idannualmonthlyEmp As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_idcurrencyEmp As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_idoccupstatusEmp As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_EmpDateHiredFrom As Global.System.Nullable(Of Date),  _
                        ByVal Original_EmpDateHiredTo As Global.System.Nullable(Of Date),  _
                        ByVal Original_idpsocEmpOccupType As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_SoleTraderName As String,  _
                        ByVal Original_idaddresstypeSoleTrade1 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_SoleTrader1FullAddress As String,  _
                        ByVal Original_SoleTrader1StreetNo As String,  _
                        ByVal Original_SoleTrader1PostalCode As String,  _
                        ByVal Original_SoleTrader1Subdivision As String,  _
                        ByVal Original_SoleTrader1Barangay As String,  _
                        ByVal Original_SoleTrader1City As String,  _
                        ByVal Original_SoleTrader1Province As String,  _
                        ByVal Original_idcountrySoleTraderr1 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_idHOLTypeSoleTrader1 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_SoleTrader1OccupiedSince As Global.System.Nullable(Of Date),  _
                        ByVal Original_idaddresstypeSoleTrader2 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_SoleTrader2FullAddress As String,  _
                        ByVal Original_SoleTrader2StreetNo As String,  _
                        ByVal Original_SoleTrader2PostalCode As String,  _
                        ByVal Original_SoleTrader2Subdivision As String,  _
                        ByVal Original_SoleTrader2Barangay As String,  _
                        ByVal Original_SoleTrader2City As String,  _
                        ByVal Original_SoleTrader2Province As String,  _
                        ByVal Original_idcountrySoleTrader2 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_idHOLTypeSoleTrader2 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_SoleTrader2OccupiedSince As Global.System.Nullable(Of Date),  _
                        ByVal Original_ididenttypeSoleTrader1 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_SoleTrader1IdentNo As String,  _
                        ByVal Original_ididenttypeSoleTrader2 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_SoleTrader2IdentNo As String,  _
                        ByVal Original_idcontracttypeSoleTrader1 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_SoleTrader1ContactValue As String,  _
                        ByVal Original_idcontacttypeSoleTrader2 As Global.System.Nullable(Of UInteger),  _
                        ByVal Original_SoleTrader2ContactValue As String) As Integer
            If (idclient.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(idclient.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (RecordType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(RecordType,String)
            End If
            If (ProviderCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ProviderCode,String)
            End If
            If (BranchCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(BranchCode,String)
            End If
            If (SubjectReferenceDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(SubjectReferenceDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ProviderSubjectNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ProviderSubjectNo,String)
            End If
            If (idtitle.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(idtitle.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (FirstName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(FirstName,String)
            End If
            If (LastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(LastName,String)
            End If
            If (MiddleName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(MiddleName,String)
            End If
            If (SuffixName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(SuffixName,String)
            End If
            If (NickName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(NickName,String)
            End If
            If (PreviousLastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(PreviousLastName,String)
            End If
            If (idgender.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(idgender.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (DateOfBirth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(DateOfBirth.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (PlaceOfBirth Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(PlaceOfBirth,String)
            End If
            If (idcountryBirth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(idcountryBirth.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (idcountryNationality.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(idcountryNationality.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (idyesnoResident.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(idyesnoResident.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (idcivilstatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(idcivilstatus.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (NumDependants.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(NumDependants.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (NumCarsOwned.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(NumCarsOwned.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (SpouseFirstName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(SpouseFirstName,String)
            End If
            If (SpouseLastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(SpouseLastName,String)
            End If
            If (SpouseMiddleName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(SpouseMiddleName,String)
            End If
            If (MothersMaidenFirstName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(MothersMaidenFirstName,String)
            End If
            If (MothersMaidenLastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(MothersMaidenLastName,String)
            End If
            If (MothersMaidenMiddleName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(MothersMaidenMiddleName,String)
            End If
            If (FatherFirstName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(FatherFirstName,String)
            End If
            If (FatherLastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(FatherLastName,String)
            End If
            If (FatherMiddleName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(FatherMiddleName,String)
            End If
            If (FatherSuffixName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(FatherSuffixName,String)
            End If
            If (idaddress1type.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(idaddress1type.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Address1FullAddress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Address1FullAddress,String)
            End If
            If (Address1StreetNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Address1StreetNo,String)
            End If
            If (Address1PostalCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Address1PostalCode,String)
            End If
            If (Address1Subdivision Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Address1Subdivision,String)
            End If
            If (Address1Barangay Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Address1Barangay,String)
            End If
            If (Address1City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Address1City,String)
            End If
            If (Address1Province Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Address1Province,String)
            End If
            If (idcountryAddress1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(idcountryAddress1.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (idholtypeAddress1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(idholtypeAddress1.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Address1OccupiedSince.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Address1OccupiedSince.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (idaddress2type.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(idaddress2type.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Address2FullAddress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Address2FullAddress,String)
            End If
            If (Address2StreetNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Address2StreetNo,String)
            End If
            If (Address2PostalCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Address2PostalCode,String)
            End If
            If (Address2Subdivision Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Address2Subdivision,String)
            End If
            If (Address2Barangay Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Address2Barangay,String)
            End If
            If (Address2City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Address2City,String)
            End If
            If (Address2Province Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Address2Province,String)
            End If
            If (idcountryAddress2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(idcountryAddress2.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (idholtypeAddress2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(idholtypeAddress2.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Address2OccupiedSince.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Address2OccupiedSince.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (idIdent1Type1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(idIdent1Type1.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Ident1Number Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Ident1Number,String)
            End If
            If (idIdentType2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(idIdentType2.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Ident2Number Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Ident2Number,String)
            End If
            If (idIdentType3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(idIdentType3.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Ident3Number Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Ident3Number,String)
            End If
            If (idIdType1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(idIdType1.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (ID1Number Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(ID1Number,String)
            End If
            If (ID1IssueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(ID1IssueDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (idcountryID1Issue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(idcountryID1Issue.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (ID1ExpDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(ID1ExpDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (ID1IssuedBy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(ID1IssuedBy,String)
            End If
            If (idIdType2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(idIdType2.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (ID2Number Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(ID2Number,String)
            End If
            If (ID2IssueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(ID2IssueDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (idcountryID2Issue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(idcountryID2Issue.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (ID2ExpDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(ID2ExpDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (ID2IssuedBy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(ID2IssuedBy,String)
            End If
            If (idIdType3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(idIdType3.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (ID3Number Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(ID3Number,String)
            End If
            If (ID3IssueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(ID3IssueDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (idcountryID3Issue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(idcountryID3Issue.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (ID3ExpDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(ID3ExpDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (ID3IssuedBy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(ID3IssuedBy,String)
            End If
            If (idcontacttype1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(idcontacttype1.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Contact1Value Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Contact1Value,String)
            End If
            If (idcontacttype2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(idcontacttype2.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Contact2Value Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Contact2Value,String)
            End If
            If (EmpCompanyName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(EmpCompanyName,String)
            End If
            If (EmployerTIN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(EmployerTIN,String)
            End If
            If (EmpPhoneNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(EmpPhoneNo,String)
            End If
            If (idpsicEmployer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(idpsicEmployer.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (EmpGrossIncome Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(EmpGrossIncome,String)
            End If
            If (idannualmonthlyEmp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(idannualmonthlyEmp.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (idcurrencyEmp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(idcurrencyEmp.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (idoccupstatusEmp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(idoccupstatusEmp.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (EmpDateHiredFrom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(EmpDateHiredFrom.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (EmpDateHiredTo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(EmpDateHiredTo.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (idpsocEmpOccupType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(idpsocEmpOccupType.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (SoleTraderName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(SoleTraderName,String)
            End If
            If (idaddresstypeSoleTrade1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(idaddresstypeSoleTrade1.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (SoleTrader1FullAddress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(SoleTrader1FullAddress,String)
            End If
            If (SoleTrader1StreetNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(SoleTrader1StreetNo,String)
            End If
            If (SoleTrader1PostalCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(SoleTrader1PostalCode,String)
            End If
            If (SoleTrader1Subdivision Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(SoleTrader1Subdivision,String)
            End If
            If (SoleTrader1Barangay Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(SoleTrader1Barangay,String)
            End If
            If (SoleTrader1City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(SoleTrader1City,String)
            End If
            If (SoleTrader1Province Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(SoleTrader1Province,String)
            End If
            If (idcountrySoleTraderr1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(idcountrySoleTraderr1.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (idHOLTypeSoleTrader1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(idHOLTypeSoleTrader1.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (SoleTrader1OccupiedSince.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(SoleTrader1OccupiedSince.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (idaddresstypeSoleTrader2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(idaddresstypeSoleTrader2.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (SoleTrader2FullAddress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(SoleTrader2FullAddress,String)
            End If
            If (SoleTrader2StreetNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(SoleTrader2StreetNo,String)
            End If
            If (SoleTrader2PostalCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(SoleTrader2PostalCode,String)
            End If
            If (SoleTrader2Subdivision Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(SoleTrader2Subdivision,String)
            End If
            If (SoleTrader2Barangay Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(SoleTrader2Barangay,String)
            End If
            If (SoleTrader2City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(SoleTrader2City,String)
            End If
            If (SoleTrader2Province Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(SoleTrader2Province,String)
            End If
            If (idcountrySoleTrader2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(idcountrySoleTrader2.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (idHOLTypeSoleTrader2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(idHOLTypeSoleTrader2.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (SoleTrader2OccupiedSince.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(SoleTrader2OccupiedSince.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (ididenttypeSoleTrader1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(ididenttypeSoleTrader1.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (SoleTrader1IdentNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(SoleTrader1IdentNo,String)
            End If
            If (ididenttypeSoleTrader2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(ididenttypeSoleTrader2.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (SoleTrader2IdentNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(SoleTrader2IdentNo,String)
            End If
            If (idcontracttypeSoleTrader1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(idcontracttypeSoleTrader1.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (SoleTrader1ContactValue Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(SoleTrader1ContactValue,String)
            End If
            If (idcontacttypeSoleTrader2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(idcontacttypeSoleTrader2.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (SoleTrader2ContactValue Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(SoleTrader2ContactValue,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_idindividual,UInteger)
            If (Original_idclient.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_idclient.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_RecordType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_RecordType,String)
            End If
            If (Original_ProviderCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_ProviderCode,String)
            End If
            If (Original_BranchCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_BranchCode,String)
            End If
            If (Original_SubjectReferenceDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_SubjectReferenceDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_ProviderSubjectNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_ProviderSubjectNo,String)
            End If
            If (Original_idtitle.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_idtitle.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_FirstName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_FirstName,String)
            End If
            If (Original_LastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_LastName,String)
            End If
            If (Original_MiddleName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_MiddleName,String)
            End If
            If (Original_SuffixName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_SuffixName,String)
            End If
            If (Original_NickName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_NickName,String)
            End If
            If (Original_PreviousLastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_PreviousLastName,String)
            End If
            If (Original_idgender.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_idgender.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_DateOfBirth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_DateOfBirth.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_PlaceOfBirth Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_PlaceOfBirth,String)
            End If
            If (Original_idcountryBirth.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_idcountryBirth.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_idcountryNationality.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_idcountryNationality.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_idyesnoResident.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_idyesnoResident.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_idcivilstatus.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_idcivilstatus.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_NumDependants.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_NumDependants.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_NumCarsOwned.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_NumCarsOwned.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_SpouseFirstName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_SpouseFirstName,String)
            End If
            If (Original_SpouseLastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_SpouseLastName,String)
            End If
            If (Original_SpouseMiddleName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_SpouseMiddleName,String)
            End If
            If (Original_MothersMaidenFirstName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_MothersMaidenFirstName,String)
            End If
            If (Original_MothersMaidenLastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_MothersMaidenLastName,String)
            End If
            If (Original_MothersMaidenMiddleName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_MothersMaidenMiddleName,String)
            End If
            If (Original_FatherFirstName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_FatherFirstName,String)
            End If
            If (Original_FatherLastName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_FatherLastName,String)
            End If
            If (Original_FatherMiddleName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_FatherMiddleName,String)
            End If
            If (Original_FatherSuffixName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_FatherSuffixName,String)
            End If
            If (Original_idaddress1type.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_idaddress1type.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            If (Original_Address1FullAddress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_Address1FullAddress,String)
            End If
            If (Original_Address1StreetNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_Address1StreetNo,String)
            End If
            If (Original_Address1PostalCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_Address1PostalCode,String)
            End If
            If (Original_Address1Subdivision Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(Original_Address1Subdivision,String)
            End If
            If (Original_Address1Barangay Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(Original_Address1Barangay,String)
            End If
            If (Original_Address1City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(Original_Address1City,String)
            End If
            If (Original_Address1Province Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(Original_Address1Province,String)
            End If
            If (Original_idcountryAddress1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(Original_idcountryAddress1.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            End If
            If (Original_idholtypeAddress1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(Original_idholtypeAddress1.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            End If
            If (Original_Address1OccupiedSince.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(Original_Address1OccupiedSince.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            End If
            If (Original_idaddress2type.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(Original_idaddress2type.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            End If
            If (Original_Address2FullAddress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(Original_Address2FullAddress,String)
            End If
            If (Original_Address2StreetNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(Original_Address2StreetNo,String)
            End If
            If (Original_Address2PostalCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(Original_Address2PostalCode,String)
            End If
            If (Original_Address2Subdivision Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(Original_Address2Subdivision,String)
            End If
            If (Original_Address2Barangay Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(Original_Address2Barangay,String)
            End If
            If (Original_Address2City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(Original_Address2City,String)
            End If
            If (Original_Address2Province Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_Address2Province,String)
            End If
            If (Original_idcountryAddress2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_idcountryAddress2.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            End If
            If (Original_idholtypeAddress2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_idholtypeAddress2.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            End If
            If (Original_Address2OccupiedSince.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_Address2OccupiedSince.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            End If
            If (Original_idIdent1Type1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_idIdent1Type1.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            End If
            If (Original_Ident1Number Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(Original_Ident1Number,String)
            End If
            If (Original_idIdentType2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_idIdentType2.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            End If
            If (Original_Ident2Number Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_Ident2Number,String)
            End If
            If (Original_idIdentType3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_idIdentType3.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            End If
            If (Original_Ident3Number Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_Ident3Number,String)
            End If
            If (Original_idIdType1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_idIdType1.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(246).Value = Global.System.DBNull.Value
            End If
            If (Original_ID1Number Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_ID1Number,String)
            End If
            If (Original_ID1IssueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_ID1IssueDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
            End If
            If (Original_idcountryID1Issue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_idcountryID1Issue.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = Global.System.DBNull.Value
            End If
            If (Original_ID1ExpDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_ID1ExpDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = Global.System.DBNull.Value
            End If
            If (Original_ID1IssuedBy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_ID1IssuedBy,String)
            End If
            If (Original_idIdType2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_idIdType2.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = Global.System.DBNull.Value
            End If
            If (Original_ID2Number Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_ID2Number,String)
            End If
            If (Original_ID2IssueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Original_ID2IssueDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = Global.System.DBNull.Value
            End If
            If (Original_idcountryID2Issue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_idcountryID2Issue.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = Global.System.DBNull.Value
            End If
            If (Original_ID2ExpDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(Original_ID2ExpDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = Global.System.DBNull.Value
            End If
            If (Original_ID2IssuedBy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(Original_ID2IssuedBy,String)
            End If
            If (Original_idIdType3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(Original_idIdType3.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = Global.System.DBNull.Value
            End If
            If (Original_ID3Number Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(Original_ID3Number,String)
            End If
            If (Original_ID3IssueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(Original_ID3IssueDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = Global.System.DBNull.Value
            End If
            If (Original_idcountryID3Issue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(Original_idcountryID3Issue.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = Global.System.DBNull.Value
            End If
            If (Original_ID3ExpDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(Original_ID3ExpDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = Global.System.DBNull.Value
            End If
            If (Original_ID3IssuedBy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(Original_ID3IssuedBy,String)
            End If
            If (Original_idcontacttype1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(Original_idcontacttype1.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = Global.System.DBNull.Value
            End If
            If (Original_Contact1Value Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(284).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(284).Value = CType(Original_Contact1Value,String)
            End If
            If (Original_idcontacttype2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(Original_idcontacttype2.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = Global.System.DBNull.Value
            End If
            If (Original_Contact2Value Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(288).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(Original_Contact2Value,String)
            End If
            If (Original_EmpCompanyName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(290).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(Original_EmpCompanyName,String)
            End If
            If (Original_EmployerTIN Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(292).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(Original_EmployerTIN,String)
            End If
            If (Original_EmpPhoneNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(294).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(Original_EmpPhoneNo,String)
            End If
            If (Original_idpsicEmployer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(296).Value = CType(Original_idpsicEmployer.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(296).Value = Global.System.DBNull.Value
            End If
            If (Original_EmpGrossIncome Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(298).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(298).Value = CType(Original_EmpGrossIncome,String)
            End If
            If (Original_idannualmonthlyEmp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(300).Value = CType(Original_idannualmonthlyEmp.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(300).Value = Global.System.DBNull.Value
            End If
            If (Original_idcurrencyEmp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(302).Value = CType(Original_idcurrencyEmp.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(302).Value = Global.System.DBNull.Value
            End If
            If (Original_idoccupstatusEmp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(304).Value = CType(Original_idoccupstatusEmp.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(304).Value = Global.System.DBNull.Value
            End If
            If (Original_EmpDateHiredFrom.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(306).Value = CType(Original_EmpDateHiredFrom.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(306).Value = Global.System.DBNull.Value
            End If
            If (Original_EmpDateHiredTo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(308).Value = CType(Original_EmpDateHiredTo.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(308).Value = Global.System.DBNull.Value
            End If
            If (Original_idpsocEmpOccupType.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(310).Value = CType(Original_idpsocEmpOccupType.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(310).Value = Global.System.DBNull.Value
            End If
            If (Original_SoleTraderName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(312).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(312).Value = CType(Original_SoleTraderName,String)
            End If
            If (Original_idaddresstypeSoleTrade1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(314).Value = CType(Original_idaddresstypeSoleTrade1.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(314).Value = Global.System.DBNull.Value
            End If
            If (Original_SoleTrader1FullAddress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = CType(Original_SoleTrader1FullAddress,String)
            End If
            If (Original_SoleTrader1StreetNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = CType(Original_SoleTrader1StreetNo,String)
            End If
            If (Original_SoleTrader1PostalCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = CType(Original_SoleTrader1PostalCode,String)
            End If
            If (Original_SoleTrader1Subdivision Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = CType(Original_SoleTrader1Subdivision,String)
            End If
            If (Original_SoleTrader1Barangay Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = CType(Original_SoleTrader1Barangay,String)
            End If
            If (Original_SoleTrader1City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(326).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(326).Value = CType(Original_SoleTrader1City,String)
            End If
            If (Original_SoleTrader1Province Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(328).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(328).Value = CType(Original_SoleTrader1Province,String)
            End If
            If (Original_idcountrySoleTraderr1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(330).Value = CType(Original_idcountrySoleTraderr1.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(330).Value = Global.System.DBNull.Value
            End If
            If (Original_idHOLTypeSoleTrader1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(332).Value = CType(Original_idHOLTypeSoleTrader1.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(332).Value = Global.System.DBNull.Value
            End If
            If (Original_SoleTrader1OccupiedSince.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(334).Value = CType(Original_SoleTrader1OccupiedSince.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(334).Value = Global.System.DBNull.Value
            End If
            If (Original_idaddresstypeSoleTrader2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(336).Value = CType(Original_idaddresstypeSoleTrader2.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(336).Value = Global.System.DBNull.Value
            End If
            If (Original_SoleTrader2FullAddress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(338).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(338).Value = CType(Original_SoleTrader2FullAddress,String)
            End If
            If (Original_SoleTrader2StreetNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(340).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(340).Value = CType(Original_SoleTrader2StreetNo,String)
            End If
            If (Original_SoleTrader2PostalCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(342).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(342).Value = CType(Original_SoleTrader2PostalCode,String)
            End If
            If (Original_SoleTrader2Subdivision Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(344).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(344).Value = CType(Original_SoleTrader2Subdivision,String)
            End If
            If (Original_SoleTrader2Barangay Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(346).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(346).Value = CType(Original_SoleTrader2Barangay,String)
            End If
            If (Original_SoleTrader2City Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(348).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(348).Value = CType(Original_SoleTrader2City,String)
            End If
            If (Original_SoleTrader2Province Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(350).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(350).Value = CType(Original_SoleTrader2Province,String)
            End If
            If (Original_idcountrySoleTrader2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(351).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(352).Value = CType(Original_idcountrySoleTrader2.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(351).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(352).Value = Global.System.DBNull.Value
            End If
            If (Original_idHOLTypeSoleTrader2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(353).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(354).Value = CType(Original_idHOLTypeSoleTrader2.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(353).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(354).Value = Global.System.DBNull.Value
            End If
            If (Original_SoleTrader2OccupiedSince.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(356).Value = CType(Original_SoleTrader2OccupiedSince.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(356).Value = Global.System.DBNull.Value
            End If
            If (Original_ididenttypeSoleTrader1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(358).Value = CType(Original_ididenttypeSoleTrader1.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(358).Value = Global.System.DBNull.Value
            End If
            If (Original_SoleTrader1IdentNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(359).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(360).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(359).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(360).Value = CType(Original_SoleTrader1IdentNo,String)
            End If
            If (Original_ididenttypeSoleTrader2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(361).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(362).Value = CType(Original_ididenttypeSoleTrader2.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(361).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(362).Value = Global.System.DBNull.Value
            End If
            If (Original_SoleTrader2IdentNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(363).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(364).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(363).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(364).Value = CType(Original_SoleTrader2IdentNo,String)
            End If
            If (Original_idcontracttypeSoleTrader1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(366).Value = CType(Original_idcontracttypeSoleTrader1.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(366).Value = Global.System.DBNull.Value
            End If
            If (Original_SoleTrader1ContactValue Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(367).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(368).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(367).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(368).Value = CType(Original_SoleTrader1ContactValue,String)
            End If
            If (Original_idcontacttypeSoleTrader2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(369).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(370).Value = CType(Original_idcontacttypeSoleTrader2.Value,UInteger)
            Else
                Me.Adapter.UpdateCommand.Parameters(369).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(370).Value = Global.System.DBNull.Value
            End If
            If (Original_SoleTrader2ContactValue Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(371).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(372).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(371).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(372).Value = CType(Original_SoleTrader2ContactValue,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
