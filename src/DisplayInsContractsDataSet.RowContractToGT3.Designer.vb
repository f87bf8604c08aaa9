Partial Public Class DisplayInsContractsDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class lanlafen_inscontractRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutstandingPaymentsNumber() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.OutstandingPaymentsNumberColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutstandingPaymentsNumber' in table 'lanlafen_inscontract' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.OutstandingPaymentsNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutstandingBalance() As String
            Get
                If Me.IsOutstandingBalanceNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.OutstandingBalanceColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.OutstandingBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OverduePaymentsNumber() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.OverduePaymentsNumberColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OverduePaymentsNumber' in table 'lanlafen_inscontract' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.OverduePaymentsNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OverduePaymentsAmount() As String
            Get
                If Me.IsOverduePaymentsAmountNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.OverduePaymentsAmountColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.OverduePaymentsAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idoverduedays() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.idoverduedaysColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idoverduedays' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.idoverduedaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idgoodtype() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.idgoodtypeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idgoodtype' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.idgoodtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoodValue() As String
            Get
                If Me.IsGoodValueNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GoodValueColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GoodValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idnewused() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.idnewusedColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idnewused' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.idnewusedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoodBrand() As String
            Get
                If Me.IsGoodBrandNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GoodBrandColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GoodBrandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ManufacturingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.ManufacturingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManufacturingDate' in table 'lanlafen_inscontract' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.ManufacturingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegistrationNumber() As String
            Get
                If Me.IsRegistrationNumberNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.RegistrationNumberColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.RegistrationNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1ProvGuaranteeNo() As String
            Get
                If Me.IsGT1ProvGuaranteeNoNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT1ProvGuaranteeNoColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1ProvGuaranteeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1ProvSubjectNoGuarantor() As String
            Get
                If Me.IsGT1ProvSubjectNoGuarantorNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT1ProvSubjectNoGuarantorColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1ProvSubjectNoGuarantorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1GuarantorName() As String
            Get
                If Me.IsGT1GuarantorNameNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT1GuarantorNameColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1GuarantorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1GuaranteedAmount() As String
            Get
                If Me.IsGT1GuaranteedAmountNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT1GuaranteedAmountColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1GuaranteedAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1idcurrencyGuarantee() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT1idcurrencyGuaranteeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT1idcurrencyGuarantee' in table 'lanlafen_inscontract' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1idcurrencyGuaranteeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1ValidityStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT1ValidityStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT1ValidityStartDate' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1ValidityStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1ValidityEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT1ValidityEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT1ValidityEndDate' in table 'lanlafen_inscontract' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1ValidityEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1idguaranteestype() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT1idguaranteestypeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT1idguaranteestype' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1idguaranteestypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1AssetCode() As String
            Get
                If Me.IsGT1AssetCodeNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT1AssetCodeColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1AssetCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1AssetDescription() As String
            Get
                If Me.IsGT1AssetDescriptionNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT1AssetDescriptionColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1AssetDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1AssetLocation() As String
            Get
                If Me.IsGT1AssetLocationNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT1AssetLocationColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1AssetLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1AssetAppraisedValue() As String
            Get
                If Me.IsGT1AssetAppraisedValueNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT1AssetAppraisedValueColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1AssetAppraisedValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1AssetRegistryExtLink() As String
            Get
                If Me.IsGT1AssetRegistryExtLinkNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT1AssetRegistryExtLinkColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1AssetRegistryExtLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT1idgteecustomertype() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT1idgteecustomertypeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT1idgteecustomertype' in table 'lanlafen_inscontract' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT1idgteecustomertypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2ProvGuaranteeNo() As String
            Get
                If Me.IsGT2ProvGuaranteeNoNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT2ProvGuaranteeNoColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2ProvGuaranteeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2ProvSubjectNoGuarantor() As String
            Get
                If Me.IsGT2ProvSubjectNoGuarantorNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT2ProvSubjectNoGuarantorColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2ProvSubjectNoGuarantorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2GuarantorName() As String
            Get
                If Me.IsGT2GuarantorNameNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT2GuarantorNameColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2GuarantorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2GuaranteedAmount() As String
            Get
                If Me.IsGT2GuaranteedAmountNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT2GuaranteedAmountColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2GuaranteedAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2idcurrencyGuarantee() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT2idcurrencyGuaranteeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT2idcurrencyGuarantee' in table 'lanlafen_inscontract' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2idcurrencyGuaranteeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2ValidityStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT2ValidityStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT2ValidityStartDate' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2ValidityStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2ValidityEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT2ValidityEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT2ValidityEndDate' in table 'lanlafen_inscontract' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2ValidityEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2idguaranteestype() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT2idguaranteestypeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT2idguaranteestype' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2idguaranteestypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2AssetCode() As String
            Get
                If Me.IsGT2AssetCodeNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT2AssetCodeColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2AssetCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2AssetDescription() As String
            Get
                If Me.IsGT2AssetDescriptionNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT2AssetDescriptionColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2AssetDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2AssetLocation() As String
            Get
                If Me.IsGT2AssetLocationNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT2AssetLocationColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2AssetLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2AssetAppraisedValue() As String
            Get
                If Me.IsGT2AssetAppraisedValueNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT2AssetAppraisedValueColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2AssetAppraisedValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2AssetRegistryExtLink() As String
            Get
                If Me.IsGT2AssetRegistryExtLinkNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT2AssetRegistryExtLinkColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2AssetRegistryExtLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT2idgteecustomertype() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT2idgteecustomertypeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT2idgteecustomertype' in table 'lanlafen_inscontract' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT2idgteecustomertypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3ProvGuaranteeNo() As String
            Get
                If Me.IsGT3ProvGuaranteeNoNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT3ProvGuaranteeNoColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3ProvGuaranteeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3ProvSubjectNoGuarantor() As String
            Get
                If Me.IsGT3ProvSubjectNoGuarantorNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT3ProvSubjectNoGuarantorColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3ProvSubjectNoGuarantorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3GuarantorName() As String
            Get
                If Me.IsGT3GuarantorNameNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT3GuarantorNameColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3GuarantorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3GuaranteedAmount() As String
            Get
                If Me.IsGT3GuaranteedAmountNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT3GuaranteedAmountColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3GuaranteedAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3idcurrencyGuarantee() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT3idcurrencyGuaranteeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT3idcurrencyGuarantee' in table 'lanlafen_inscontract' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3idcurrencyGuaranteeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3ValidityStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT3ValidityStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT3ValidityStartDate' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3ValidityStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3ValidityEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT3ValidityEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT3ValidityEndDate' in table 'lanlafen_inscontract' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3ValidityEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3idguaranteestype() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT3idguaranteestypeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT3idguaranteestype' in table 'lanlafen_inscontract' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3idguaranteestypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3AssetCode() As String
            Get
                If Me.IsGT3AssetCodeNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT3AssetCodeColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3AssetCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3AssetDescription() As String
            Get
                If Me.IsGT3AssetDescriptionNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT3AssetDescriptionColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3AssetDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3AssetLocation() As String
            Get
                If Me.IsGT3AssetLocationNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT3AssetLocationColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3AssetLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3AssetAppraisedValue() As String
            Get
                If Me.IsGT3AssetAppraisedValueNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT3AssetAppraisedValueColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3AssetAppraisedValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3AssetRegistryExtLink() As String
            Get
                If Me.IsGT3AssetRegistryExtLinkNull = true Then Return String.Empty
                Return CType(Me(Me.tablecisa_inscontract.GT3AssetRegistryExtLinkColumn),String)
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3AssetRegistryExtLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GT3idgteecustomertype() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tablecisa_inscontract.GT3idgteecustomertypeColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GT3idgteecustomertype' in table 'lanlafen_inscontract' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablecisa_inscontract.GT3idgteecustomertypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
