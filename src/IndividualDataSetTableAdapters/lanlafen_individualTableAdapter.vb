' Writes one row to the database through a parameterized insert command exposed by the adapter. It
' takes 124 caller values and copies them by position into the command's parameters 0 through 123,
' in argument order. A Nullable with no value, or a Nothing string, becomes DBNull, so that column
' receives NULL. Once every slot is filled, the command's connection is opened only if it is not
' already open, and the insert runs once. The connection is closed afterwards only when this
' method opened it, and the result is the rows-affected count.
Option Strict Off
Option Explicit On

Namespace IndividualDataSetTableAdapters
    
    Partial Public Class lanlafen_individualTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' The attributes mark Insert as the default insert method for data-binding designers, keep
        ''' the debugger from stepping into it, and tie it to the table adapter help keyword; none
        ''' of them change runtime behavior. The body addresses parameters by index, not by name, so
        ''' argument k always lands in Parameters(k). Adding, removing or reordering a column means
        ''' changing the signature, every later index and the command's parameter collection
        ''' together. Otherwise values shift silently into neighbouring columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal idclient As Global.System.Nullable(Of UInteger), ByVal RecordType As String, ByVal ProviderCode As String, ByVal BranchCode As String, ByVal SubjectReferenceDate As Global.System.Nullable(Of Date), ByVal ProviderSubjectNo As String, ByVal idtitle As Global.System.Nullable(Of UInteger), ByVal FirstName As String, ByVal LastName As String, ByVal MiddleName As String, ByVal SuffixName As String, ByVal NickName As String, ByVal PreviousLastName As String, ByVal idgender As Global.System.Nullable(Of UInteger), ByVal DateOfBirth As Global.System.Nullable(Of Date), ByVal PlaceOfBirth As String, ByVal idcountryBirth As Global.System.Nullable(Of UInteger), ByVal idcountryNationality As Global.System.Nullable(Of UInteger), ByVal idyesnoResident As Global.System.Nullable(Of UInteger), ByVal idcivilstatus As Global.System.Nullable(Of UInteger), ByVal NumDependants As Global.System.Nullable(Of UInteger), ByVal NumCarsOwned As Global.System.Nullable(Of UInteger), ByVal SpouseFirstName As String, ByVal SpouseLastName As String, ByVal SpouseMiddleName As String, ByVal MothersMaidenFirstName As String, ByVal MothersMaidenLastName As String, ByVal MothersMaidenMiddleName As String, ByVal FatherFirstName As String, ByVal FatherLastName As String, ByVal FatherMiddleName As String, ByVal FatherSuffixName As String, ByVal idaddress1type As Global.System.Nullable(Of UInteger), ByVal Address1FullAddress As String, ByVal Address1StreetNo As String, ByVal Address1PostalCode As String, ByVal Address1Subdivision As String, ByVal Address1Barangay As String, ByVal Address1City As String, ByVal Address1Province As String, ByVal idcountryAddress1 As Global.System.Nullable(Of UInteger), ByVal idholtypeAddress1 As Global.System.Nullable(Of UInteger), ByVal Address1OccupiedSince As Global.System.Nullable(Of Date), ByVal idaddress2type As Global.System.Nullable(Of UInteger), ByVal Address2FullAddress As String, ByVal Address2StreetNo As String, ByVal Address2PostalCode As String, ByVal Address2Subdivision As String, ByVal Address2Barangay As String, ByVal Address2City As String, ByVal Address2Province As String, ByVal idcountryAddress2 As Global.System.Nullable(Of UInteger), ByVal idholtypeAddress2 As Global.System.Nullable(Of UInteger), ByVal Address2OccupiedSince As Global.System.Nullable(Of Date), ByVal idIdent1Type1 As Global.System.Nullable(Of UInteger), ByVal Ident1Number As String, ByVal idIdentType2 As Global.System.Nullable(Of UInteger), ByVal Ident2Number As String, ByVal idIdentType3 As Global.System.Nullable(Of UInteger), ByVal Ident3Number As String, ByVal idIdType1 As Global.System.Nullable(Of UInteger), ByVal ID1Number As String, ByVal ID1IssueDate As Global.System.Nullable(Of Date), ByVal idcountryID1Issue As Global.System.Nullable(Of UInteger), ByVal ID1ExpDate As Global.System.Nullable(Of Date), ByVal ID1IssuedBy As String, ByVal idIdType2 As Global.System.Nullable(Of UInteger), ByVal ID2Number As String, ByVal ID2IssueDate As Global.System.Nullable(Of Date), ByVal idcountryID2Issue As Global.System.Nullable(Of UInteger), ByVal ID2ExpDate As Global.System.Nullable(Of Date), ByVal ID2IssuedBy As String, ByVal idIdType3 As Global.System.Nullable(Of UInteger), ByVal ID3Number As String, ByVal ID3IssueDate As Global.System.Nullable(Of Date), ByVal idcountryID3Issue As Global.System.Nullable(Of UInteger), ByVal ID3ExpDate As Global.System.Nullable(Of Date), ByVal ID3IssuedBy As String, ByVal idcontacttype1 As Global.System.Nullable(Of UInteger), ByVal Contact1Value As String, ByVal idcontacttype2 As Global.System.Nullable(Of UInteger), ByVal Contact2Value As String, ByVal EmpCompanyName As String, ByVal EmployerTIN As String, ByVal EmpPhoneNo As String, ByVal idpsicEmployer As Global.System.Nullable(Of UInteger), ByVal EmpGrossIncome As String, ByVal idannualmonthlyEmp As Global.System.Nullable(Of UInteger), ByVal idcurrencyEmp As Global.System.Nullable(Of UInteger), ByVal idoccupstatusEmp As Global.System.Nullable(Of UInteger), ByVal EmpDateHiredFrom As Global.System.Nullable(Of Date), ByVal EmpDateHiredTo As Global.System.Nullable(Of Date), ByVal idpsocEmpOccupType As Global.System.Nullable(Of UInteger), ByVal SoleTraderName As String, ByVal idaddresstypeSoleTrade1 As Global.System.Nullable(Of UInteger), ByVal SoleTrader1FullAddress As String, ByVal SoleTrader1StreetNo As String, ByVal SoleTrader1PostalCode As String, ByVal SoleTrader1Subdivision As String, ByVal SoleTrader1Barangay As String, ByVal SoleTrader1City As String, ByVal SoleTrader1Province As String, ByVal idcountrySoleTraderr1 As Global.System.Nullable(Of UInteger), ByVal idHOLTypeSoleTrader1 As Global.System.Nullable(Of UInteger), ByVal SoleTrader1OccupiedSince As Global.System.Nullable(Of Date), ByVal idaddresstypeSoleTrader2 As Global.System.Nullable(Of UInteger), ByVal SoleTrader2FullAddress As String, ByVal SoleTrader2StreetNo As String, ByVal SoleTrader2PostalCode As String, ByVal SoleTrader2Subdivision As String, ByVal SoleTrader2Barangay As String, ByVal SoleTrader2City As String, ByVal SoleTrader2Province As String, ByVal idcountrySoleTrader2 As Global.System.Nullable(Of UInteger), ByVal idHOLTypeSoleTrader2 As Global.System.Nullable(Of UInteger), ByVal SoleTrader2OccupiedSince As Global.System.Nullable(Of Date), ByVal ididenttypeSoleTrader1 As Global.System.Nullable(Of UInteger), ByVal SoleTrader1IdentNo As String, ByVal ididenttypeSoleTrader2 As Global.System.Nullable(Of UInteger), ByVal SoleTrader2IdentNo As String, ByVal idcontracttypeSoleTrader1 As Global.System.Nullable(Of UInteger), ByVal SoleTrader1ContactValue As String, ByVal idcontacttypeSoleTrader2 As Global.System.Nullable(Of UInteger), ByVal SoleTrader2ContactValue As String) As Integer
            ' Nullable numeric arguments use HasValue to choose between the real value and DBNull.
            ' For example, idclient = 42 stores 42 in slot 0, while an idclient with no value
            ' sends SQL NULL. Zero counts as a value, so 0 is written as 0, not as NULL.
            If (idclient.HasValue = true) Then
                ' Parameter.Value is typed Object, so the UInteger is boxed when stored; the CType
                ' changes nothing because .Value is already UInteger.
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(idclient.Value,UInteger)
            Else
                ' DBNull.Value is the ADO.NET marker for a SQL NULL parameter. Every Else branch
                ' in the Nullable blocks uses it, so a missing number or date reaches its column
                ' as NULL rather than as a default value.
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' String arguments are tested with Is Nothing, so only a Nothing reference becomes
            ' NULL. A zero-length string is a real value and is sent as text, so a caller who
            ' wants NULL must pass Nothing instead.
            If (RecordType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                ' CType to String on a String is an identity conversion. The text passes through
                ' with no trimming, case change or length check in this method.
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(RecordType,String)
            End If
            ' Slots 1 to 3 carry the record type, provider code and branch code as plain text.
            ' None are checked here, so any of them may reach the database as NULL.
            If (ProviderCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ProviderCode,String)
            End If
            If (BranchCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(BranchCode,String)
            End If
            ' Dates follow the same Nullable pattern. The whole Date value is stored, time of day
            ' included, because this method does not truncate it to the calendar day.
            If (SubjectReferenceDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(SubjectReferenceDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            ' Slot 5 is free text like slots 1 to 3. No uniqueness check is made here, so sending
            ' the same subject number twice depends entirely on the database's own rules.
            If (ProviderSubjectNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ProviderSubjectNo,String)
            End If
            ' Slot 6 is the first of many id-prefixed numeric keys. Each is sent exactly as given,
            ' without any check that it exists in a lookup table.
            If (idtitle.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(idtitle.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            ' Slots 7 to 12 hold the subject's name parts. Each is handled on its own, so any mix
            ' of them may be NULL, including all six at once.
            If (FirstName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(FirstName,String)
            End If
            If (LastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(LastName,String)
            End If
            If (MiddleName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(MiddleName,String)
            End If
            If (SuffixName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(SuffixName,String)
            End If
            If (NickName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(NickName,String)
            End If
            If (PreviousLastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(PreviousLastName,String)
            End If
            ' The gender key in slot 13 follows the numeric-key pattern: a value is written as
            ' given, and an unset argument becomes NULL.
            If (idgender.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(idgender.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            ' The birth date gets no range check. A Nullable holding the Date default value has
            ' HasValue True, so it is written as that date, not as NULL; only an argument with no
            ' value becomes NULL.
            If (DateOfBirth.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(DateOfBirth.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (PlaceOfBirth Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(PlaceOfBirth,String)
            End If
            ' Slots 16 and 17 keep birth country and nationality separate, so they may differ, and
            ' either may be NULL while the other is set.
            If (idcountryBirth.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(idcountryBirth.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            ' Nationality and residence (slot 18) are independent keys; nothing here derives one
            ' from the other.
            If (idcountryNationality.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(idcountryNationality.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (idyesnoResident.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(idyesnoResident.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            ' The civil status key in slot 19 is independent of the spouse names in slots 22 to
            ' 24. A spouse name can be stored with any status, or with none.
            If (idcivilstatus.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(idcivilstatus.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            ' The dependant and car counts in slots 20 and 21 are UInteger, so negative counts
            ' cannot be passed at all. Zero is written as 0, while an unset count becomes NULL,
            ' which keeps "none" apart from "unknown".
            If (NumDependants.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(NumDependants.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (NumCarsOwned.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(NumCarsOwned.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            ' Slots 22 to 24 hold the spouse's first, last and middle names. Like all name parts
            ' here, each may be NULL on its own.
            If (SpouseFirstName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(SpouseFirstName,String)
            End If
            If (SpouseLastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(SpouseLastName,String)
            End If
            If (SpouseMiddleName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(SpouseMiddleName,String)
            End If
            ' Slots 25 to 27 hold the mother's maiden names in first, last, middle order, the same
            ' order used for the spouse.
            If (MothersMaidenFirstName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(MothersMaidenFirstName,String)
            End If
            If (MothersMaidenLastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(MothersMaidenLastName,String)
            End If
            If (MothersMaidenMiddleName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(MothersMaidenMiddleName,String)
            End If
            ' Slots 28 to 31 hold the father's names. Unlike the spouse and mother groups they add
            ' a suffix in slot 31, so this group is four slots wide instead of three.
            If (FatherFirstName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(FatherFirstName,String)
            End If
            If (FatherLastName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(FatherLastName,String)
            End If
            If (FatherMiddleName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(FatherMiddleName,String)
            End If
            ' Slot 31 closes the family section; the address section starts at slot 32.
            If (FatherSuffixName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(FatherSuffixName,String)
            End If
            ' Slots 32 to 42 describe the first address. The second address in slots 43 to 53 uses
            ' the same eleven-field layout shifted by 11, so Address1City is slot 38 and
            ' Address2City is slot 49.
            If (idaddress1type.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(idaddress1type.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            ' The full address text and its separate street, postal, subdivision, Barangay, city
            ' and province parts are sent independently. Nothing here builds one from the others
            ' or checks that they agree.
            If (Address1FullAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Address1FullAddress,String)
            End If
            If (Address1StreetNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Address1StreetNo,String)
            End If
            If (Address1PostalCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Address1PostalCode,String)
            End If
            If (Address1Subdivision Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Address1Subdivision,String)
            End If
            If (Address1Barangay Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Address1Barangay,String)
            End If
            If (Address1City Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Address1City,String)
            End If
            If (Address1Province Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Address1Province,String)
            End If
            ' Slots 40 and 41 are numeric keys for the first address. They are written as given,
            ' or as NULL when unset.
            If (idcountryAddress1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(idcountryAddress1.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (idholtypeAddress1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(idholtypeAddress1.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            ' OccupiedSince is a Nullable Date like the others. No check ties it to the birth date
            ' or to the present.
            If (Address1OccupiedSince.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Address1OccupiedSince.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            ' The second address block starts here at slot 43, and every one of its eleven fields
            ' may be NULL, so a record with only one address is stored with this whole block
            ' empty.
            If (idaddress2type.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(idaddress2type.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Address2FullAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Address2FullAddress,String)
            End If
            If (Address2StreetNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Address2StreetNo,String)
            End If
            If (Address2PostalCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Address2PostalCode,String)
            End If
            If (Address2Subdivision Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Address2Subdivision,String)
            End If
            If (Address2Barangay Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Address2Barangay,String)
            End If
            If (Address2City Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Address2City,String)
            End If
            If (Address2Province Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Address2Province,String)
            End If
            ' The country and idholtype keys of the second address sit in slots 51 and 52, exactly
            ' 11 after their first-address counterparts in slots 40 and 41.
            If (idcountryAddress2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(idcountryAddress2.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (idholtypeAddress2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(idholtypeAddress2.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            ' Slot 53 is the second address's OccupiedSince, closing the address section; the
            ' identifier section starts at slot 54.
            If (Address2OccupiedSince.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Address2OccupiedSince.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            ' Slots 54 to 59 pair three identifier types with their numbers, type first. The pairs
            ' are not checked against each other, so a number can be sent with a NULL type, or the
            ' reverse.
            If (idIdent1Type1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(idIdent1Type1.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Ident1Number Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Ident1Number,String)
            End If
            ' The second identifier pair takes slots 56 and 57, two after the first, and the third
            ' takes 58 and 59.
            If (idIdentType2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(idIdentType2.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Ident2Number Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Ident2Number,String)
            End If
            If (idIdentType3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(idIdentType3.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Ident3Number Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Ident3Number,String)
            End If
            ' Slots 60 to 77 hold three identity documents with six fields each: type, number,
            ' issue date, issuing country, expiry date and issuer. Document n starts at slot 60 +
            ' 6 × (n − 1), so document 2 starts at 66 and document 3 at 72.
            If (idIdType1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(idIdType1.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (ID1Number Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(ID1Number,String)
            End If
            ' The issue and expiry dates are written independently. An expiry earlier than the
            ' issue date is not rejected here.
            If (ID1IssueDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(ID1IssueDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (idcountryID1Issue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(idcountryID1Issue.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (ID1ExpDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(ID1ExpDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            ' The issuer in slot 65 is free text, while the issuing country in slot 63 is a
            ' numeric key. The two are stored side by side with no cross-check.
            If (ID1IssuedBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(ID1IssuedBy,String)
            End If
            ' Document 2 repeats document 1's layout six slots later: type 66, number 67, issue
            ' date 68, country 69, expiry 70, issuer 71.
            If (idIdType2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(idIdType2.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (ID2Number Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(ID2Number,String)
            End If
            If (ID2IssueDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(ID2IssueDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (idcountryID2Issue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(idcountryID2Issue.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (ID2ExpDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(ID2ExpDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (ID2IssuedBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(ID2IssuedBy,String)
            End If
            ' Document 3 follows at slots 72 to 77; leaving all six of its arguments unset stores
            ' an empty third document as NULLs.
            If (idIdType3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(idIdType3.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (ID3Number Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(ID3Number,String)
            End If
            If (ID3IssueDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(ID3IssueDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (idcountryID3Issue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(idcountryID3Issue.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (ID3ExpDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(ID3ExpDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (ID3IssuedBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(ID3IssuedBy,String)
            End If
            ' Slots 78 to 81 are two contact type/value pairs. The value is free text whose format
            ' is not checked against its type.
            If (idcontacttype1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(idcontacttype1.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Contact1Value Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(Contact1Value,String)
            End If
            ' The second contact pair in slots 80 and 81 is independent of the first, so either
            ' pair may be set alone.
            If (idcontacttype2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(idcontacttype2.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Contact2Value Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(Contact2Value,String)
            End If
            ' Slots 82 to 92 hold employment details. Company name, tax number and phone are plain
            ' text sent without format checks.
            If (EmpCompanyName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(EmpCompanyName,String)
            End If
            If (EmployerTIN Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(EmployerTIN,String)
            End If
            If (EmpPhoneNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(EmpPhoneNo,String)
            End If
            ' The employer classification key in slot 85 is written as given, or as NULL when
            ' unset.
            If (idpsicEmployer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(idpsicEmployer.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            ' EmpGrossIncome is a String, not a number. Whatever text the caller supplies,
            ' separators or symbols included, goes to slot 86 unchanged.
            If (EmpGrossIncome Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(EmpGrossIncome,String)
            End If
            ' The income's period and currency sit in separate key slots, 87 and 88. An income can
            ' therefore be stored with either of them left NULL.
            If (idannualmonthlyEmp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(idannualmonthlyEmp.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (idcurrencyEmp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(idcurrencyEmp.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            ' The occupation status key in slot 89 is independent of the occupation type key in
            ' slot 92. Both may be set, either, or neither.
            If (idoccupstatusEmp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(idoccupstatusEmp.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            ' No order is enforced between the two hire dates in slots 90 and 91. An unset end
            ' date is stored as NULL, and an end date before the start date is not rejected here.
            If (EmpDateHiredFrom.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(EmpDateHiredFrom.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (EmpDateHiredTo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(EmpDateHiredTo.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            ' Slot 92 ends the employment section; everything from slot 93 onward belongs to the
            ' sole-trader section.
            If (idpsocEmpOccupType.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(idpsocEmpOccupType.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            ' Slots 93 to 123 describe the sole-trader business: its name, two addresses, two
            ' identifier pairs and two contact pairs, laid out like the personal sections above.
            If (SoleTraderName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(SoleTraderName,String)
            End If
            ' The first sole-trader address uses the same eleven-field layout as the personal
            ' addresses, in slots 94 to 104. The second follows at 105 to 115, again 11 slots
            ' later.
            If (idaddresstypeSoleTrade1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(idaddresstypeSoleTrade1.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (SoleTrader1FullAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(SoleTrader1FullAddress,String)
            End If
            If (SoleTrader1StreetNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(SoleTrader1StreetNo,String)
            End If
            If (SoleTrader1PostalCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(SoleTrader1PostalCode,String)
            End If
            If (SoleTrader1Subdivision Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(SoleTrader1Subdivision,String)
            End If
            If (SoleTrader1Barangay Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(SoleTrader1Barangay,String)
            End If
            If (SoleTrader1City Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(SoleTrader1City,String)
            End If
            If (SoleTrader1Province Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(SoleTrader1Province,String)
            End If
            ' idcountrySoleTraderr1 feeds slot 102, just as idcountrySoleTrader2 feeds slot 113.
            ' Only position decides which column receives a value, not the argument name.
            If (idcountrySoleTraderr1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(idcountrySoleTraderr1.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (idHOLTypeSoleTrader1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(idHOLTypeSoleTrader1.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (SoleTrader1OccupiedSince.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(SoleTrader1OccupiedSince.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            ' The second sole-trader address starts here at slot 105, mirroring slot 94 for the
            ' first.
            If (idaddresstypeSoleTrader2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(idaddresstypeSoleTrader2.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (SoleTrader2FullAddress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(SoleTrader2FullAddress,String)
            End If
            If (SoleTrader2StreetNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(SoleTrader2StreetNo,String)
            End If
            If (SoleTrader2PostalCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(SoleTrader2PostalCode,String)
            End If
            If (SoleTrader2Subdivision Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(SoleTrader2Subdivision,String)
            End If
            If (SoleTrader2Barangay Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(SoleTrader2Barangay,String)
            End If
            If (SoleTrader2City Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(SoleTrader2City,String)
            End If
            If (SoleTrader2Province Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(SoleTrader2Province,String)
            End If
            ' Slots 113 and 114 are the second sole-trader address's country and idholtype keys,
            ' 11 after slots 102 and 103.
            If (idcountrySoleTrader2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(idcountrySoleTrader2.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (idHOLTypeSoleTrader2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(idHOLTypeSoleTrader2.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            ' Slot 115 closes the sole-trader address blocks with the second address's
            ' OccupiedSince.
            If (SoleTrader2OccupiedSince.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(SoleTrader2OccupiedSince.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            ' Slots 116 to 119 are two sole-trader identifier type/number pairs, type first, with
            ' no cross-check between type and number.
            If (ididenttypeSoleTrader1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(ididenttypeSoleTrader1.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (SoleTrader1IdentNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(SoleTrader1IdentNo,String)
            End If
            If (ididenttypeSoleTrader2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(ididenttypeSoleTrader2.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (SoleTrader2IdentNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(SoleTrader2IdentNo,String)
            End If
            ' idcontracttypeSoleTrader1 fills the contact-type position for the first sole-trader
            ' contact, slot 120. It is handled exactly like idcontacttypeSoleTrader2 in slot 122.
            If (idcontracttypeSoleTrader1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(idcontracttypeSoleTrader1.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (SoleTrader1ContactValue Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(SoleTrader1ContactValue,String)
            End If
            ' The second sole-trader contact pair takes slots 122 and 123, two after the first
            ' pair.
            If (idcontacttypeSoleTrader2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(idcontacttypeSoleTrader2.Value,UInteger)
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            ' Slot 123 is the last parameter. By the end of this block every slot from 0 to 123
            ' has been overwritten on this call, so no value left on the command by an earlier
            ' Insert call reaches this row.
            If (SoleTrader2ContactValue Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(SoleTrader2ContactValue,String)
            End If
            ' The state is captured before any Open so the Finally block can tell whether the
            ' connection was opened here. Without it, a connection the caller had already opened
            ' would be closed on them.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            ' ConnectionState is a flags enumeration, so the Open bit is tested with And instead
            ' of equality. A state that has Open set together with another flag still counts as
            ' open and skips the Open call.
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' Open sits outside the Try. If it throws, the Finally block never runs, so no
                ' Close is attempted on a connection that never opened.
                Me.Adapter.InsertCommand.Connection.Open
            End If
            ' The Try covers only execution, so that the cleanup below runs whether the insert
            ' succeeds or throws.
            Try 
                ' ExecuteNonQuery runs the insert once and returns the number of affected rows. A
                ' database error, such as a constraint violation, propagates to the caller as an
                ' exception.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                ' Returning from inside the Try still runs the Finally block before control leaves
                ' the method, so the count is handed back only after any needed Close.
                Return returnValue
            Finally
                ' Only an exact Closed state leads to Close. A connection that was open before the
                ' call stays open afterwards, so a caller can run several inserts on one open
                ' connection.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    ' Close runs on both the success and the failure path, so a connection this
                    ' method opened is not left open after an exception.
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
