Option Strict Off
Option Explicit On

Partial Public Class IndividualDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_individualRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcontacttypeSoleTrader2() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idcontacttypeSoleTrader2Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcontacttypeSoleTrader2' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idcontacttypeSoleTrader2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader2ContactValue() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader2ContactValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader2ContactValue' in table 'lanlafen_individual' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader2ContactValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidclientNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idclientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidclientNull()
            Me(Me.tablecisa_individual.idclientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecordTypeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.RecordTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecordTypeNull()
            Me(Me.tablecisa_individual.RecordTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProviderCodeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ProviderCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProviderCodeNull()
            Me(Me.tablecisa_individual.ProviderCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBranchCodeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.BranchCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBranchCodeNull()
            Me(Me.tablecisa_individual.BranchCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubjectReferenceDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SubjectReferenceDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubjectReferenceDateNull()
            Me(Me.tablecisa_individual.SubjectReferenceDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProviderSubjectNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ProviderSubjectNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProviderSubjectNoNull()
            Me(Me.tablecisa_individual.ProviderSubjectNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidtitleNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idtitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidtitleNull()
            Me(Me.tablecisa_individual.idtitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.FirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstNameNull()
            Me(Me.tablecisa_individual.FirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.LastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastNameNull()
            Me(Me.tablecisa_individual.LastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMiddleNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.MiddleNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMiddleNameNull()
            Me(Me.tablecisa_individual.MiddleNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSuffixNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SuffixNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSuffixNameNull()
            Me(Me.tablecisa_individual.SuffixNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNickNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.NickNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNickNameNull()
            Me(Me.tablecisa_individual.NickNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPreviousLastNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.PreviousLastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPreviousLastNameNull()
            Me(Me.tablecisa_individual.PreviousLastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidgenderNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idgenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidgenderNull()
            Me(Me.tablecisa_individual.idgenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateOfBirthNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.DateOfBirthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateOfBirthNull()
            Me(Me.tablecisa_individual.DateOfBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlaceOfBirthNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.PlaceOfBirthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlaceOfBirthNull()
            Me(Me.tablecisa_individual.PlaceOfBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcountryBirthNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcountryBirthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcountryBirthNull()
            Me(Me.tablecisa_individual.idcountryBirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcountryNationalityNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcountryNationalityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcountryNationalityNull()
            Me(Me.tablecisa_individual.idcountryNationalityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidyesnoResidentNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idyesnoResidentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidyesnoResidentNull()
            Me(Me.tablecisa_individual.idyesnoResidentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcivilstatusNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcivilstatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcivilstatusNull()
            Me(Me.tablecisa_individual.idcivilstatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumDependantsNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.NumDependantsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumDependantsNull()
            Me(Me.tablecisa_individual.NumDependantsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumCarsOwnedNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.NumCarsOwnedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumCarsOwnedNull()
            Me(Me.tablecisa_individual.NumCarsOwnedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpouseFirstNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SpouseFirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpouseFirstNameNull()
            Me(Me.tablecisa_individual.SpouseFirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpouseLastNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SpouseLastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpouseLastNameNull()
            Me(Me.tablecisa_individual.SpouseLastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpouseMiddleNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.SpouseMiddleNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpouseMiddleNameNull()
            Me(Me.tablecisa_individual.SpouseMiddleNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMothersMaidenFirstNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.MothersMaidenFirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMothersMaidenFirstNameNull()
            Me(Me.tablecisa_individual.MothersMaidenFirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMothersMaidenLastNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.MothersMaidenLastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMothersMaidenLastNameNull()
            Me(Me.tablecisa_individual.MothersMaidenLastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMothersMaidenMiddleNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.MothersMaidenMiddleNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMothersMaidenMiddleNameNull()
            Me(Me.tablecisa_individual.MothersMaidenMiddleNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatherFirstNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.FatherFirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatherFirstNameNull()
            Me(Me.tablecisa_individual.FatherFirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatherLastNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.FatherLastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatherLastNameNull()
            Me(Me.tablecisa_individual.FatherLastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatherMiddleNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.FatherMiddleNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatherMiddleNameNull()
            Me(Me.tablecisa_individual.FatherMiddleNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatherSuffixNameNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.FatherSuffixNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatherSuffixNameNull()
            Me(Me.tablecisa_individual.FatherSuffixNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isidaddress1typeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idaddress1typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setidaddress1typeNull()
            Me(Me.tablecisa_individual.idaddress1typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1FullAddressNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address1FullAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1FullAddressNull()
            Me(Me.tablecisa_individual.Address1FullAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1StreetNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address1StreetNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1StreetNoNull()
            Me(Me.tablecisa_individual.Address1StreetNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1PostalCodeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address1PostalCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1PostalCodeNull()
            Me(Me.tablecisa_individual.Address1PostalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1SubdivisionNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address1SubdivisionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1SubdivisionNull()
            Me(Me.tablecisa_individual.Address1SubdivisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1BarangayNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address1BarangayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1BarangayNull()
            Me(Me.tablecisa_individual.Address1BarangayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1CityNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address1CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1CityNull()
            Me(Me.tablecisa_individual.Address1CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1ProvinceNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address1ProvinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1ProvinceNull()
            Me(Me.tablecisa_individual.Address1ProvinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcountryAddress1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcountryAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcountryAddress1Null()
            Me(Me.tablecisa_individual.idcountryAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidholtypeAddress1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idholtypeAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidholtypeAddress1Null()
            Me(Me.tablecisa_individual.idholtypeAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1OccupiedSinceNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address1OccupiedSinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1OccupiedSinceNull()
            Me(Me.tablecisa_individual.Address1OccupiedSinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isidaddress2typeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idaddress2typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setidaddress2typeNull()
            Me(Me.tablecisa_individual.idaddress2typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2FullAddressNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address2FullAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2FullAddressNull()
            Me(Me.tablecisa_individual.Address2FullAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2StreetNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address2StreetNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2StreetNoNull()
            Me(Me.tablecisa_individual.Address2StreetNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2PostalCodeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address2PostalCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2PostalCodeNull()
            Me(Me.tablecisa_individual.Address2PostalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2SubdivisionNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address2SubdivisionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2SubdivisionNull()
            Me(Me.tablecisa_individual.Address2SubdivisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2BarangayNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address2BarangayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2BarangayNull()
            Me(Me.tablecisa_individual.Address2BarangayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2CityNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address2CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2CityNull()
            Me(Me.tablecisa_individual.Address2CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2ProvinceNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address2ProvinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2ProvinceNull()
            Me(Me.tablecisa_individual.Address2ProvinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcountryAddress2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcountryAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcountryAddress2Null()
            Me(Me.tablecisa_individual.idcountryAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidholtypeAddress2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idholtypeAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidholtypeAddress2Null()
            Me(Me.tablecisa_individual.idholtypeAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2OccupiedSinceNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Address2OccupiedSinceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2OccupiedSinceNull()
            Me(Me.tablecisa_individual.Address2OccupiedSinceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidIdent1Type1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idIdent1Type1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidIdent1Type1Null()
            Me(Me.tablecisa_individual.idIdent1Type1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdent1NumberNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Ident1NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdent1NumberNull()
            Me(Me.tablecisa_individual.Ident1NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidIdentType2Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idIdentType2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidIdentType2Null()
            Me(Me.tablecisa_individual.idIdentType2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdent2NumberNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Ident2NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdent2NumberNull()
            Me(Me.tablecisa_individual.Ident2NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidIdentType3Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idIdentType3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidIdentType3Null()
            Me(Me.tablecisa_individual.idIdentType3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdent3NumberNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.Ident3NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdent3NumberNull()
            Me(Me.tablecisa_individual.Ident3NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidIdType1Null() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idIdType1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidIdType1Null()
            Me(Me.tablecisa_individual.idIdType1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID1NumberNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ID1NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID1NumberNull()
            Me(Me.tablecisa_individual.ID1NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID1IssueDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ID1IssueDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID1IssueDateNull()
            Me(Me.tablecisa_individual.ID1IssueDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcountryID1IssueNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.idcountryID1IssueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcountryID1IssueNull()
            Me(Me.tablecisa_individual.idcountryID1IssueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID1ExpDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ID1ExpDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID1ExpDateNull()
            Me(Me.tablecisa_individual.ID1ExpDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID1IssuedByNull() As Boolean
            Return Me.IsNull(Me.tablecisa_individual.ID1IssuedByColumn)
        End Function
        
    End Class
    
End Class
