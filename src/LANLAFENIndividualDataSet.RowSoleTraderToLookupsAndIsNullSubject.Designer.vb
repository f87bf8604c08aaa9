Partial Public Class LANLAFENIndividualDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_individualRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader2IdentNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader2IdentNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader2IdentNo' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader2IdentNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcontracttypeSoleTrader1() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idcontracttypeSoleTrader1Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcontracttypeSoleTrader1' in table 'lanlafen_individual' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.idcontracttypeSoleTrader1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoleTrader1ContactValue() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.SoleTrader1ContactValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader1ContactValue' in table 'lanlafen_individual' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader1ContactValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcontacttypeSoleTrader2() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.idcontacttypeSoleTrader2Column),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idcontacttypeSoleTrader2' in table 'lanlafen_individual' is DB"& _ 
                            "Null.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoleTrader2ContactValue' in table 'lanlafen_individual' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.SoleTrader2ContactValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idindividual1() As UInteger
            Get
                Return CType(Me(Me.tablecisa_individual.idindividual1Column),UInteger)
            End Get
            Set
                Me(Me.tablecisa_individual.idindividual1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_title() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.desc_titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_title' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.desc_titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_gender() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.desc_genderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_gender' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.desc_genderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryBirth() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.CountryBirthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryBirth' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.CountryBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryNationality() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.CountryNationalityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryNationality' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.CountryNationalityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_yesno() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.desc_yesnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_yesno' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.desc_yesnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property desc_civilstatus() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.desc_civilstatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'desc_civilstatus' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.desc_civilstatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1Type() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.Address1TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1Type' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.Address1TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.CountryAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryAddress1' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.CountryAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HOLTypeAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.HOLTypeAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HOLTypeAddress1' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.HOLTypeAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddressType2() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.AddressType2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddressType2' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.AddressType2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.CountryAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryAddress2' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.CountryAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HOLTypeAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.HOLTypeAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HOLTypeAddress2' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.HOLTypeAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdentType1() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.IdentType1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdentType1' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.IdentType1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdentType2() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.IdentType2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdentType2' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.IdentType2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdentType3() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.IdentType3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdentType3' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.IdentType3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDType1() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.IDType1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDType1' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.IDType1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDType2() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.IDType2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDType2' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.IDType2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDType3() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.IDType3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDType3' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.IDType3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryID1Issue() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.CountryID1IssueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryID1Issue' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.CountryID1IssueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryID2Issue() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.CountryID2IssueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryID2Issue' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.CountryID2IssueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryID3Issue() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.CountryID3IssueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryID3Issue' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.CountryID3IssueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactType1() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.ContactType1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactType1' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.ContactType1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactType2() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_individual.ContactType2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactType2' in table 'lanlafen_individual' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_individual.ContactType2Column) = value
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
        
    End Class
    
End Class
