Partial Public Class InsContractsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_inscontractRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6GuaranteedAmount() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT6GuaranteedAmountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT6GuaranteedAmount' in table 'lanlafen_inscontract' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6GuaranteedAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6idcurrencyGuarantee() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT6idcurrencyGuaranteeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT6idcurrencyGuarantee' in table 'lanlafen_inscontract' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6idcurrencyGuaranteeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6ValidityStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT6ValidityStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT6ValidityStartDate' in table 'lanlafen_inscontract' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6ValidityStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6ValidityEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT6ValidityEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT6ValidityEndDate' in table 'lanlafen_inscontract' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6ValidityEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6idguaranteestype() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT6idguaranteestypeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT6idguaranteestype' in table 'lanlafen_inscontract' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6idguaranteestypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6AssetCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT6AssetCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT6AssetCode' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6AssetCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6AssetDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT6AssetDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT6AssetDescription' in table 'lanlafen_inscontract' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6AssetDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6AssetLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT6AssetLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT6AssetLocation' in table 'lanlafen_inscontract' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6AssetLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6AssetAppraisedValue() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT6AssetAppraisedValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT6AssetAppraisedValue' in table 'lanlafen_inscontract' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6AssetAppraisedValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6AssetRegistryExtLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT6AssetRegistryExtLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT6AssetRegistryExtLink' in table 'lanlafen_inscontract' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6AssetRegistryExtLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT6idgteecustomertype() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT6idgteecustomertypeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT6idgteecustomertype' in table 'lanlafen_inscontract' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT6idgteecustomertypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS1ProvSubjectNoLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LS1ProvSubjectNoLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS1ProvSubjectNoLink' in table 'lanlafen_inscontract' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS1ProvSubjectNoLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS1idciroleSubject() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LS1idciroleSubjectColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS1idciroleSubject' in table 'lanlafen_inscontract' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS1idciroleSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS1NameLinkSubject() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LS1NameLinkSubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS1NameLinkSubject' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS1NameLinkSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS2ProvSubjectNoLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LS2ProvSubjectNoLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS2ProvSubjectNoLink' in table 'lanlafen_inscontract' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS2ProvSubjectNoLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS2idciroleSubject() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LS2idciroleSubjectColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS2idciroleSubject' in table 'lanlafen_inscontract' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS2idciroleSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS2NameLinkSubject() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LS2NameLinkSubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS2NameLinkSubject' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS2NameLinkSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS3ProvSubjectNoLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LS3ProvSubjectNoLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS3ProvSubjectNoLink' in table 'lanlafen_inscontract' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS3ProvSubjectNoLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS3idciroleSubject() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LS3idciroleSubjectColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS3idciroleSubject' in table 'lanlafen_inscontract' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS3idciroleSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS3NameLinkSubject() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LS3NameLinkSubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS3NameLinkSubject' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS3NameLinkSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS4ProvSubjectNoLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LS4ProvSubjectNoLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS4ProvSubjectNoLink' in table 'lanlafen_inscontract' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS4ProvSubjectNoLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS4idciroleSubject() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LS4idciroleSubjectColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS4idciroleSubject' in table 'lanlafen_inscontract' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS4idciroleSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS4NameLinkSubject() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LS4NameLinkSubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS4NameLinkSubject' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS4NameLinkSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS5ProvSubjectNoLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LS5ProvSubjectNoLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS5ProvSubjectNoLink' in table 'lanlafen_inscontract' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS5ProvSubjectNoLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS5idciroleSubject() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LS5idciroleSubjectColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS5idciroleSubject' in table 'lanlafen_inscontract' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS5idciroleSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS5NameLinkSubject() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LS5NameLinkSubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS5NameLinkSubject' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS5NameLinkSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS6ProvSubjectNoLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LS6ProvSubjectNoLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS6ProvSubjectNoLink' in table 'lanlafen_inscontract' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS6ProvSubjectNoLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS6idciroleSubject() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LS6idciroleSubjectColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS6idciroleSubject' in table 'lanlafen_inscontract' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS6idciroleSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LS6NameLinkSubject() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.LS6NameLinkSubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LS6NameLinkSubject' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.LS6NameLinkSubjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idloan() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.idloanColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idloan' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.idloanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idclient() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.idclientColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idclient' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.idclientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_code() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.client_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_code' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.client_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property client_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.client_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'client_name' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.client_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idgl4() As UShort
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.idgl4Column),UShort)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idgl4' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.idgl4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property loan_gl4_code() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.loan_gl4_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'loan_gl4_code' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.loan_gl4_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property loan_short_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.loan_short_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'loan_short_name' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.loan_short_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRecordTypeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.RecordTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRecordTypeNull()
            Me(Me.tablecisa_inscontract.RecordTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProviderCodeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.ProviderCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProviderCodeNull()
            Me(Me.tablecisa_inscontract.ProviderCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBranchCodeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.BranchCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBranchCodeNull()
            Me(Me.tablecisa_inscontract.BranchCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContractRefDateNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.ContractRefDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContractRefDateNull()
            Me(Me.tablecisa_inscontract.ContractRefDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvSubjectNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.ProvSubjectNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvSubjectNoNull()
            Me(Me.tablecisa_inscontract.ProvSubjectNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidciroleNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idciroleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidciroleNull()
            Me(Me.tablecisa_inscontract.idciroleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProvContractNoNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.ProvContractNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProvContractNoNull()
            Me(Me.tablecisa_inscontract.ProvContractNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidinstallmentcontracttypeNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idinstallmentcontracttypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidinstallmentcontracttypeNull()
            Me(Me.tablecisa_inscontract.idinstallmentcontracttypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcontractphaseNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idcontractphaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcontractphaseNull()
            Me(Me.tablecisa_inscontract.idcontractphaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcicontractstatusNull() As Boolean
            Return Me.IsNull(Me.tablecisa_inscontract.idcicontractstatusColumn)
        End Function
        
    End Class
    
End Class
